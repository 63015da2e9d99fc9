Public Class DescrSwitchH

    ''' <summary>
    ''' Raised only on a click with Ctrl as the sole modifier. The sender is the oval shape that was
    ''' clicked.
    ''' </summary>
    Public Event CntrlCmd(ByVal sender As Object, ByVal e As System.EventArgs)

    'description of events
    '------------------------------
    'Descripency:   OvalShapeBlink.visible = True
    'InputOn        OvalShapeBlink.backColor = green?
    'InputOff       OvalShapeBlink.backColor = red?
    'open:          LnV.Visible = true; LnH.visible = false
    'closed         LnH.Visible = true; Lnv.visible = false
    'open--------InpOff:=false:  InpOn :=true
    'closed------InpOff:=true:   inpOn :=false


    'private variables
    '------------------------
    Private mDescripency As Boolean = False
    Private mPosition As Boolean = True
    Private mIndicatorColor As Color
    Private mBlinkerColor As Color
    Private mInputOn As Boolean = False
    Private mInputOff As Boolean = False



    Public Property Descripency() As Boolean
        Get
            Return mDescripency
        End Get
        Set(ByVal value As Boolean)
            mDescripency = value
            ' The timer blinks the lamp only while a discrepancy is set.
            Timer1.Enabled = value 'sets blink up
            'turn off blinking if mode is on opon and off input off
            If value = False Then
                ' With both inputs set the lamp stays lit without blinking. In any other case,
                ' clearing the discrepancy hides it.
                If InputOn = True And InputOff = True Then  'test position
                    OvalShapeBlink.Visible = True
                Else
                    OvalShapeBlink.Visible = False
                End If
            End If

        End Set
    End Property


    Public Property Position() As Boolean
        Get
            Return mPosition
        End Get
        Set(ByVal value As Boolean)
            ' False shows the vertical bar (open) and True the horizontal bar (closed). Every
            ' change recomputes the discrepancy, so a click can start or stop the blinking.
            mPosition = value
            If value = False Then
                LnV.Visible = True
                LnH.Visible = False
            Else
                LnV.Visible = False
                LnH.Visible = True
            End If
            Descripency = DecideDescripency(value, InputOn, InputOff)
        End Set
    End Property


    Public Property InputOn()
        Get
            Return mInputOn
        End Get
        Set(ByVal value)
            ' This is passed to a Boolean parameter, so the value must convert to Boolean at run
            ' time.
            mInputOn = value
            Descripency = DecideDescripency(Position, value, InputOff)
        End Set
    End Property


    Public Property InputOff()
        Get
            Return mInputOff
        End Get
        Set(ByVal value)
            mInputOff = value
            Descripency = DecideDescripency(Position, InputOn, value)
        End Set
    End Property


    ''' <summary>
    ''' Toggles every 500 ms, so one on-and-off blink takes 1 s.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If OvalShapeBlink.Visible = True Then
            OvalShapeBlink.Hide()
        Else
            OvalShapeBlink.Show()
        End If
    End Sub


    Public Property IndicatorColor()
        Get
            Return mIndicatorColor
        End Get
        Set(ByVal value)
            mIndicatorColor = value
            OvalShapeBase.BackColor = value
        End Set
    End Property


    Public Property BlinkerColor()
        Get
            Return mBlinkerColor
        End Get
        Set(ByVal value)
            mBlinkerColor = value
            OvalShapeBlink.BackColor = value
        End Set
    End Property


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'patch to get refresh of view of control on startup
        OvalShapeBase.SendToBack()
        OvalShapeBase.SendToBack()
        OvalShapeBase.SendToBack()
        ' The bars must end up in front of both ovals or the position is hidden.
        LnV.BringToFront()
        LnH.BringToFront()
        LnV.BringToFront()
        LnH.BringToFront()
        LnV.BringToFront()
        LnH.BringToFront()

        'config elements
        Timer1.Enabled = False
        ' The inputs are still False here, so setting Position raises no discrepancy. The last
        ' line forces the timer off and hides the lamp.
        Position = True
        InputOn = False
        InputOff = False
        Descripency = False

    End Sub

    ''' <summary>
    ''' Both ovals are wired because the blink oval covers the base when shown. ModifierKeys must
    ''' equal Ctrl exactly, so Ctrl+Shift toggles the position instead.
    ''' </summary>
    Private Sub OvalShapeBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShapeBase.Click, OvalShapeBlink.Click
        ' Check lifter needs configuring
        If ModifierKeys = Keys.Control Then
            'send event control panel
            RaiseEvent CntrlCmd(sender, e)

        Else    ' toggle posisition switch selcetor
            If Position = True Then
                Position = False
            Else
                Position = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' A discrepancy exists only when exactly one input is set and it disagrees with Pos. Pos True,
    ''' IndOn False, IndOff True gives True. Pos True, IndOn True, IndOff False gives False. Neither
    ''' or both inputs always give False.
    ''' </summary>
    Private Function DecideDescripency(ByVal Pos As Boolean, _
                                       ByVal IndOn As Boolean, _
                                       ByVal IndOff As Boolean) As Boolean
        'decission table for descripency
        'TRUE ANY
        'FALSE =  NOT InputOn AND NOT InputOff
        'OR = InputON AND InputOff
        'FALSE ANY
        'TRUE = position=true AND InputOn=false and inputoff=true
        'OR = position=false AND InputOff=fals and InputOn=true

        If (Not IndOn And Not IndOff) Or (IndOn And IndOff) Then
            Return False
        End If
        If (Pos And Not IndOn And IndOff) Or (Not Pos And Not IndOff And IndOn) Then
            Return True
        End If
        Return False

    End Function


End Class
