''' <summary>
''' Drives one alarm annunciator of twenty windows. Each window is a TextBox whose Tag indexes the
''' fresh and accepted flag arrays; tags below 12 are trip alarms shown red, and the rest are
''' non-trip alarms shown gold. SetFreshAnnWin flags a window, colours it and Panel1, starts Timer1
''' blinking and queues a MyAlarmItem tagged with this instance's MyNdx in a list shared by all
''' instances. Button1 accepts: it makes colours steady and takes this instance's items out of the
''' shared list. Button2, which Button1 enables, greys everything and raises DoOtherEvents, while
''' AnnState switches between the small panel view and the large window view.
''' </summary>
Public Class AnnunciatorG

    ''' <summary>
    ''' Shared by every instance; Button1 and Button2 each pop at most one entry, and the Count
    ''' check keeps an empty stack from throwing.
    ''' </summary>
    Public Shared MyAlarmsStack As New Stack(Of String)
    ''' <summary>
    ''' Non-trip items go to the front and trip items to the end; AnnNdx lets RemoveAlarms take out
    ''' only this instance's entries.
    ''' </summary>
    Public Shared MyAlarmsList As New List(Of MyAlarmItem)
    ''' <summary>
    ''' Shared counter bumped in each constructor, so the first instance gets MyNdx 1, the second 2,
    ''' and so on.
    ''' </summary>
    Public Shared NDX As Integer = 0
    ''' <summary>
    ''' Window number of the most recent alarm; Timer1_Tick and Button1 pick the Panel1 colour from
    ''' it, so the panel follows the last alarm received.
    ''' </summary>
    Private AlarmI As Integer
    ''' <summary>
    ''' Left equal to the shared list count once RemoveAlarms finishes.
    ''' </summary>
    Public Cx As Integer  'Alarm List Count

    Private MyWndAlarm As MyAlarmItem

    Public Event DoOtherEvents()

    ''' <summary>
    ''' The window number must lie within the 0 to 20 array bounds. Every window still fresh is
    ''' recoloured, not only window i, so older unaccepted alarms blink in step with the new one.
    ''' </summary>
    Public Sub SetFreshAnnWin(ByVal i As Integer)
        AlarmI = i 'Obtain Alarm No
        mAlarmFresh(i) = True 'New Alarm Received
        AlarmAccepted = False
        ' Set before any message is pumped below, so an Accept that runs there is not undone.
        Timer1.Enabled = True          'Мигтактвай и Пусни Звука
        AnnReseted = False

        'Now For Both Annw ins in Case Multiple Alarms Wave
        For Each C As Control In Me.Controls
            If TypeOf C Is TextBox Then
                If mAlarmFresh(C.Tag) Then
                    'А мигтактвай всички Аларми със съответните Цветове
                    If C.Tag < 12 Then 'Trip Alarm
                        C.BackColor = Drawing.Color.Red
                    Else           'NonTrip Alarm
                        C.BackColor = Drawing.Color.Gold
                    End If
                End If

            End If
        Next

        'Сега пусни звук за Аларма
        If AlarmI < 12 Then
            AlarmTrip(i)
            Panel1.BackColor = Drawing.Color.Red
        Else                                'Не Авария
            AlarmNonTrip(i)
            Panel1.BackColor = Drawing.Color.Gold
        End If

        ' Pumps pending messages so the new colours paint before the first blink. Queued ticks or
        ' clicks can run here too.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Inserting at index 0 keeps non-trip entries newest first, ahead of all trip entries.
    ''' </summary>
    Private Sub AlarmNonTrip(ByVal WndNo As Integer)
        ' Messages are pumped before the item exists, so a tick or click handled here sees the
        ' list without it.
        Application.DoEvents()
        MyWndAlarm = New MyAlarmItem
        MyWndAlarm.AnnNdx = MyNdx
        MyWndAlarm.WndNdx = WndNo
        MyWndAlarm.SoundFlNm = NonTripAlarm

        If MyAlarmsList.Count = 0 Then
            MyAlarmsList.Add(MyWndAlarm)
        Else
            MyAlarmsList.Insert(0, MyWndAlarm)
        End If

    End Sub

    Private Sub AlarmTrip(ByVal WndNo As Integer)
        Application.DoEvents()
        MyWndAlarm = New MyAlarmItem
        MyWndAlarm.AnnNdx = MyNdx
        MyWndAlarm.WndNdx = WndNo
        MyWndAlarm.SoundFlNm = TripAlarm

        ' Trip entries collect at the end in arrival order. Example: non-trip 14, then trip 3,
        ' then non-trip 15 gives [15, 14, 3].
        MyAlarmsList.Add(MyWndAlarm)
    End Sub

    ''' <summary>
    ''' Each tick flips every fresh window between its alarm colour and AppWorkspace; accepted
    ''' windows are no longer fresh and stay steady. And binds tighter than Or, so the test reads
    ''' (fresh and red) or (fresh and gold).
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Application.DoEvents()

        For Each C As Control In Me.Controls
            If TypeOf C Is TextBox Then
                If mAlarmFresh(C.Tag) And C.BackColor = Drawing.Color.Red Or _
                    mAlarmFresh(C.Tag) And C.BackColor = Drawing.Color.Gold Then
                    C.BackColor = Drawing.SystemColors.AppWorkspace
                ElseIf mAlarmFresh(C.Tag) And C.BackColor = Drawing.SystemColors.AppWorkspace Then
                    If C.Tag < 12 Then
                        C.BackColor = Drawing.Color.Red
                    Else
                        C.BackColor = Drawing.Color.Gold
                    End If
                End If

            End If
        Next

        'Blink with Big Panel
        If Panel1.BackColor = Drawing.Color.LightGray Then
            ' Panel1 alternates between LightGray and the colour chosen by AlarmI; SetFreshAnnWin
            ' leaves it coloured, so the first tick greys it.
            If AlarmI < 12 Then
                Panel1.BackColor = Drawing.Color.Red
            Else
                Panel1.BackColor = Drawing.Color.Gold
            End If
        Else
            Panel1.BackColor = Drawing.Color.LightGray
        End If
    End Sub

    Private Sub AnnWin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
       AnnWin1.Click, AnnWin2.Click, AnnWin3.Click, AnnWin4.Click, _
       AnnWin5.Click, AnnWin6.Click, AnnWin7.Click, AnnWin8.Click, _
       AnnWin9.Click, AnnWin10.Click, _
       AnnWin11.Click, AnnWin12.Click, AnnWin13.Click, AnnWin14.Click, _
       AnnWin15.Click, AnnWin16.Click, AnnWin17.Click, _
       AnnWin18.Click, AnnWin19.Click, AnnWin20.Click
    End Sub

    ''' <summary>
    ''' Accepted flags are overwritten, not merged: a window accepted earlier but not fresh now
    ''' loses its flag, and only windows still accepted get their colour rewritten.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        For I = 1 To 20
            mAlarmAccepted(I) = mAlarmFresh(I)
            mAlarmFresh(I) = False
        Next
        Timer1.Enabled = False

        For Each C As Control In Me.Controls
            If TypeOf C Is TextBox Then
                If mAlarmAccepted(C.Tag) Then
                    If C.Tag < 12 Then
                        C.BackColor = Drawing.Color.Red
                    Else
                        C.BackColor = Drawing.Color.Gold
                    End If
                End If
            End If
        Next


        ' AlarmI 1 to 11 gives red, 12 or more gives gold, and 0, its value before any alarm,
        ' gives LightGray.
        If AlarmI < 12 And AlarmI > 0 Then          'Моят PIR Алармира
            Panel1.BackColor = Drawing.Color.Red
        ElseIf AlarmI >= 12 Then     'Моят SF6 Алармира
            Panel1.BackColor = Drawing.Color.Gold
        Else
            Panel1.BackColor = Drawing.Color.LightGray
        End If

        AlarmAccepted = True
        Button2.Enabled = True

        If MyAlarmsStack.Count > 0 Then MyAlarmsStack.Pop()
        ' Only entries carrying this instance's MyNdx leave the shared list; other annunciators'
        ' items stay.
        RemoveAlarms()
    End Sub

    ''' <summary>
    ''' Indexed 0 to 20 by TextBox Tag; the accept and reset loops touch only 1 to 20.
    ''' </summary>
    Private mAlarmFresh(20) As Boolean
    Private mAlarmAccepted(20) As Boolean
    Public AlarmAccepted As Boolean
    Public AnnReseted As Boolean 'Поставям го за отмятане на Alarm List

    Public MyNdx As Integer

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Button1.Select() 'Focus it
        NDX = NDX + 1
        MyNdx = NDX

        ' Goes through the AnnState setter, so every new instance starts in the small view.
        AnnState = False

        ' No alarm is pending yet; SetFreshAnnWin clears these flags.
        AlarmAccepted = True  'Set all Alarms Как Отмети Аварията
        AnnReseted = True
        ' These replace the field defaults. AlarmTrip and AlarmNonTrip copy whichever name is
        ' current into each queued item.
        TripAlarm = "WarningSiren.wav"
        NonTripAlarm = "Buzzer.wav"

    End Sub

    ''' <summary>
    ''' Unlike Accept, this clears both flag sets and greys every window.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For I = 1 To 20
            mAlarmAccepted(I) = False
            mAlarmFresh(I) = False
        Next
        Timer1.Enabled = False

        For Each C As Control In Me.Controls
            If TypeOf C Is TextBox Then
                C.BackColor = Drawing.SystemColors.AppWorkspace
            End If
        Next

        Panel1.Visible = True           'Смени Цвета на Панелите
        Panel1.BackColor = Drawing.Color.LightGray
        Panel1.Visible = False
        AlarmAccepted = True
        AnnReseted = True

        Button2.Enabled = False
        Button1.Select() 'Focus it

        If MyAlarmsStack.Count > 0 Then MyAlarmsStack.Pop()

        ' Raised last, after all state is cleared, so handlers see a fully reset annunciator.
        RaiseEvent DoOtherEvents()
    End Sub

    Private Sub RemoveAlarms()
        Cx = MyAlarmsList.Count  'Get Cx....otherwise we shall j=get errors in loop
        Dim I As Integer = 0
        Do While I <= Cx - 1
            If MyAlarmsList(I).AnnNdx = MyNdx Then
                MyAlarmsList.RemoveAt(I)
                Cx = Cx - 1
            Else
                I = I + 1
            End If
        Loop
    End Sub

    Private mAnnState As Boolean
    ''' <summary>
    ''' False gives the 87 by 72 view showing only Panel1; True gives the 535 by 335 view with the
    ''' windows. The setter resizes even when the value is unchanged.
    ''' </summary>
    Public Property AnnState() As Boolean
        Get
            Return mAnnState
        End Get
        Set(ByVal value As Boolean)
            mAnnState = value

            If value = False Then 'SmallState
                Me.Width = 87
                Me.Height = 72

                AnnWin1.Visible = False
                Panel1.Visible = True
            Else                'LargeState
                Me.Width = 535
                Me.Height = 335

                Panel1.Visible = False
                AnnWin1.Visible = True
            End If

        End Set
    End Property

    ''' <summary>
    ''' A click on the panel or any line shape expands the annunciator and raises it above its
    ''' sibling controls.
    ''' </summary>
    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click, LineShape1.Click, LineShape2.Click, LineShape3.Click, LineShape4.Click, LineShape5.Click, LineShape6.Click, LineShape7.Click, LineShape8.Click, LineShape9.Click, LineShape10.Click, LineShape11.Click, LineShape12.Click, LineShape13.Click, LineShape14.Click, LineShape15.Click, LineShape16.Click, LineShape17.Click, LineShape18.Click, LineShape19.Click
        AnnState = True
        Me.BringToFront() 'Bring it up
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        AnnState = False
    End Sub

    'МОИ СВОЙСТВА, ОТДЕЛНО ЗА ВСЯКА КЛОНИРАНА КОПИЕ
    Private mTripAlarm As String = "TripAlarm.wav"
    ''' <summary>
    ''' Read only when an alarm is queued, so a change affects later items only.
    ''' </summary>
    Public Property TripAlarm() As String
        Get
            Return mTripAlarm
        End Get
        Set(ByVal value As String)
            mTripAlarm = value
        End Set
    End Property

    Private mNonTripAlarm As String = "NonTripAlarm.wav"
    Public Property NonTripAlarm() As String
        Get
            Return mNonTripAlarm
        End Get
        Set(ByVal value As String)
            mNonTripAlarm = value
        End Set
    End Property

End Class
