' A relay-status control with two views, compact and expanded, driven by a 32-slot flag array set
' through SetLed and cleared by Button2. The compact 52x52 view shows one colour: red if any flag
' 0 to 15 is set, gold if only flags 16 to 31 are set, light grey if State is False. The expanded
' 450x515 view fills every OvalShape whose Tag indexes a flag. Sz picks the view and State
' repaints it, so both setters share the same colour rules and read each other's current value.
' Phase readings and distance are plain strings mirrored into labels.
Imports Microsoft.VisualBasic.PowerPacks

Public Class RlyDist
    Private mSz As Boolean
    Private mState As Boolean
    ''' <summary>
    ''' Declared with upper bound 32, so indices 0 to 32 are valid, but every loop here covers only
    ''' 0 to 31.
    ''' </summary>
    Private mLed(32) As Boolean
    Private mRc As String
    Private mYc As String
    Private mBc As String
    Private mRv As String
    Private mYv As String
    Private mBv As String
    Private mKm As String

    ''' <summary>
    ''' Toggles the view: from compact it expands through Panel1_Click; from expanded it shrinks and
    ''' shows Panel1 again so the compact view can be clicked.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Sz = False Then
            Panel1_Click(sender, e)
        Else
            Sz = False
            Panel1.Visible = True
        End If
    End Sub
    Property Sz() As Boolean
        Get
            Return mSz
        End Get
        Set(ByVal value As Boolean)
            Dim c As Object
            mSz = value
            Dim i As Integer
            ' In the compact branch, the button is pinned 8 pixels from the right edge, and the
            ' colour comes from the first set flag found.
            If value = False Then ' small window my bay name and pb
                Me.Width = 52
                Me.Height = 52
                Button1.Left = Me.Width - Button1.Width - 8
                Button1.Top = 1

                ' When State is True but no flag is set, neither loop returns and the previous
                ' background colour stays.
                If State = True Then 'if bay on no trip else only bay number
                    i = 0
                    While i <= 15 '0-15 R trip
                        If mLed(i) = True Then
                            Me.BackColor = Color.Red
                            Panel1.BackColor = Color.Red

                            Return
                        End If
                        i += 1
                    End While

                    ' i carries over from the first loop, so this scan starts at 16. Example: only
                    ' flag 20 set; indices 0 to 15 all fail, index 20 matches, and the colour
                    ' becomes Gold.
                    While i <= 31 'yph
                        If mLed(i) = True Then
                            Me.BackColor = Color.Gold
                            Panel1.BackColor = Color.Gold

                            Return
                        End If
                        i += 1
                    End While
                Else 'no current no active protection
                    Me.BackColor = Color.LightGray
                    Panel1.BackColor = Color.LightGray

                End If

            Else 'large window show all the  things
                Me.Width = 450
                Me.Height = 515
                Button1.Left = Me.Width - Button1.Width - 8
                Button1.Top = 1

                Me.BackColor = Color.LightGray
                For Each c In ShapeContainer1.Shapes
                    If TypeOf c Is OvalShape Then
                        ' Tag is converted implicitly to an index, so every OvalShape needs a
                        ' numeric Tag from 0 to 32, or this throws. Tags below 16 fill red, 16 and
                        ' up fill gold.
                        If mLed(CType(c, Shape).Tag) = True Then
                            If CType(c, Shape).Tag < 16 Then
                                CType(c, OvalShape).FillColor = Color.Red
                                CType(c, OvalShape).FillStyle = FillStyle.Solid
                            Else
                                CType(c, OvalShape).FillColor = Color.Gold
                                CType(c, OvalShape).FillStyle = FillStyle.Solid

                            End If
                        Else
                            CType(c, OvalShape).FillColor = Color.LightGray
                            CType(c, OvalShape).FillStyle = FillStyle.Solid
                        End If
                    End If
                Next
            End If
        End Set

    End Property

    'this property is true means if show the relay or not
    'to show the relay pop active protection relay on events on same voltage bay on nc end false
    Public Property State() As Boolean
        Get
            Return mState
        End Get
        Set(ByVal value As Boolean)
            ' The setter repaints whichever view Sz currently selects. It does not resize, so Sz
            ' must already be set.
            Dim cc As Shape
            mState = value
            If Sz = False Then
                If value = True Then
                    Dim i As Integer
                    i = 0
                    Do While i <= 15
                        If mLed(i) = True Then

                            Me.BackColor = Color.Red
                            Panel1.BackColor = Color.Red
                            Return
                        End If
                        i += 1
                    Loop

                    Do While i <= 31
                        If mLed(i) = True Then

                            Me.BackColor = Color.Gold
                            Panel1.BackColor = Color.Gold
                            Return
                        End If
                        i += 1
                    Loop
                Else
                    Me.BackColor = Color.LightGray
                    Panel1.BackColor = Color.LightGray


                End If
            Else

                For Each cc In ShapeContainer1.Shapes
                    If TypeOf cc Is OvalShape Then
                        If mLed(cc.Tag) = True Then
                            If cc.Tag < 16 Then
                                CType(cc, OvalShape).FillColor = Color.Red
                                CType(cc, OvalShape).FillStyle = FillStyle.Solid

                            Else
                                CType(cc, OvalShape).FillColor = Color.Gold
                                CType(cc, OvalShape).FillStyle = FillStyle.Solid

                            End If
                        Else
                            CType(cc, OvalShape).FillColor = Color.LightGray
                            CType(cc, OvalShape).FillStyle = FillStyle.Solid

                            ' In the expanded view, any unlit oval also resets Panel1 to light
                            ' grey, even though Panel1 is hidden in that view.
                            Panel1.BackColor = Color.LightGray


                        End If
                    End If
                Next

            End If

        End Set
    End Property
    ''' <summary>
    ''' Raising a flag also sets State to True, so the control repaints at once. An index outside 0
    ''' to 32 throws IndexOutOfRangeException.
    ''' </summary>
    Public Sub SetLed(ByVal value As Integer)
        mLed(value) = True
        State = True

    End Sub
    Public Function GetLed(ByVal value As Integer) As Boolean
        Return mLed(value)
    End Function

    ''' <summary>
    ''' Clears flags 0 to 31, then sets State to False so the current view repaints grey. The form
    ''' background is forced grey as well.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        For i = 0 To 31
            mLed(i) = False
        Next
        State = False 'remove acitve back
        Me.BackColor = Color.LightGray
    End Sub
    ''' <summary>
    ''' This and the following reading properties keep the raw string and copy it to their label
    ''' without parsing or checking it.
    ''' </summary>
    Property CurrentR() As String
        Get
            Return mRc
        End Get
        Set(ByVal value As String)
            mRc = value
            LblCurrentR.Text = value
        End Set
    End Property
    Property CurrentY() As String
        Get
            Return mYc
        End Get
        Set(ByVal value As String)
            mYc = value
            LblCurrentY.Text = value
        End Set
    End Property
    Property CurrentB() As String
        Get
            Return mBc
        End Get
        Set(ByVal value As String)
            mBc = value
            LblCurrentB.Text = value
        End Set
    End Property
    Property VoltageR() As String
        Get
            Return mRv
        End Get
        Set(ByVal value As String)
            mRv = value
            LblVoltageR.Text = value
        End Set
    End Property
    Property VoltageB() As String
        Get
            Return mBv
        End Get
        Set(ByVal value As String)
            mBv = value
            LblVoltageB.Text = value
        End Set
    End Property
    Property VoltageY() As String
        Get
            Return mYv
        End Get
        Set(ByVal value As String)
            mYv = value
            LblVoltageY.Text = value
        End Set
    End Property

    Property Distance() As String
        Get
            Return mKm
        End Get
        Set(ByVal value As String)
            mKm = value
            LblDistance.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Label4 is wired to this handler too, so clicking the compact label also expands. Setting Sz
    ''' to True resizes and paints the ovals before Panel1 is hidden. BringToFront keeps the larger
    ''' control above its neighbours.
    ''' </summary>
    Private Sub Panel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.Click, Label4.Click ' for small widow
        Sz = True
        Panel1.Visible = False
        Me.BringToFront()
    End Sub

    ''' <summary>
    ''' Setting Sz after InitializeComponent starts the control compact, with State still False.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Sz = False
    End Sub
End Class
