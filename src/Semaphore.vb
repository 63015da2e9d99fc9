''' <summary>
''' Draws a two-input indicator from three lines over an oval: LnV alone means only InputOn is true,
''' LnH alone means only InputOff is true, both show when both are true, and LnO alone shows when
''' neither is. Each input setter reads the other input's stored value to choose the lines, so the
''' display follows the pair, not just the value being set. Clicking the oval arms a test: the next
''' Timer1 tick draws a different pattern, and the tick after restores the display by running both
''' setters again. The constructor runs both setters once, so the control starts with LnO showing.
''' </summary>
Public Class Semaphore

#Region "Members"
    Private mInputOn As Boolean
    Private mInputOff As Boolean
    Private mIndicatorColor As Color
    Private TestStart As Boolean
    Private Tick As Integer
    Private tmpOn As Boolean
    Private tmpOff As Boolean
#End Region

#Region "Properties"
    ''' <summary>
    ''' Example: with InputOff already True, setting True shows LnH and LnV. Setting False skips the
    ''' middle branch, which needs InputOff False, and shows LnH only.
    ''' </summary>
    Public Property InputOn
        Set(value)
            If value = True And InputOff = True Then
                LnH.Visible = True
                LnV.Visible = True
                LnO.Visible = False
                mInputOn = value
            ElseIf value = False And Not mInputOff Then
                LnH.Visible = False
                LnV.Visible = False
                LnO.Visible = True
                mInputOn = value
            Else
                If value = True Then
                    LnV.Visible = True
                    LnH.Visible = False
                Else
                    LnV.Visible = False
                    LnH.Visible = True
                End If
                LnO.Visible = False
                mInputOn = value
            End If
        End Set
        Get
            Return mInputOn
        End Get
    End Property

    ''' <summary>
    ''' This follows InputOn's rules, but a lone True here shows LnH instead of LnV. Every branch
    ''' stores the value, so the getters match the display.
    ''' </summary>
    Public Property InputOff
        Set(value)
            If InputOn = True And value = True Then
                LnH.Visible = True
                LnV.Visible = True
                LnO.Visible = False
                mInputOff = value
            ElseIf InputOn = False And value = False Then
                LnH.Visible = False
                LnV.Visible = False
                LnO.Visible = True
                mInputOff = value
            Else
                If value = True Then
                    LnH.Visible = True
                    LnV.Visible = False
                Else
                    LnH.Visible = False
                    LnV.Visible = True
                End If
                LnO.Visible = False
                mInputOff = value
            End If
        End Set
        Get
            Return mInputOff
        End Get
    End Property

    ''' <summary>
    ''' The colour is read from and written to the oval directly, so no separate field has to be
    ''' kept in step.
    ''' </summary>
    Public Property IndicatorColor
        Set(value)
            OvalShapeBase.BackColor = value
        End Set
        Get
            Return OvalShapeBase.BackColor
        End Get
    End Property
#End Region

#Region "Events"
    Private Sub OvalShapeBase_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OvalShapeBase.Click
        ' Resetting Tick means a click during a running test starts it over from the test picture
        ' instead of ending it.
        TestStart = True
        Tick = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Ticks with no armed test do nothing, so the timer can keep running between tests.
        If TestStart = True Then
            ' The first tick after a click saves the inputs and draws the test picture, and the
            ' next tick, 500 ms later, redraws the inputs.
            If Tick = 0 Then
                tmpOff = InputOff
                tmpOn = InputOn
                ' Each case gets a picture unlike its normal one: neither shows LnV, both shows
                ' LnO, and a single true input shows the other input's line.
                If (tmpOn = False And tmpOff = False) Or (tmpOn = True And tmpOff = True) Then 'neither or both
                    If tmpOn = False And tmpOff = False Then 'neither
                        LnO.Visible = False
                        LnH.Visible = False
                        LnV.Visible = True
                    Else
                        LnO.Visible = True
                        LnH.Visible = False
                        LnV.Visible = False
                    End If
                Else
                    If tmpOn = True Then
                        LnH.Visible = True
                        LnV.Visible = False
                    Else
                        LnH.Visible = False
                        LnV.Visible = True
                    End If
                    LnO.Visible = False
                End If
                Tick += 1
            Else
                ' The bars are redrawn from the inputs as they are now, so one set during the test
                ' is kept. InputOn goes first because the InputOff setter reads InputOn to choose
                ' the final bars.
                InputOn = mInputOn
                InputOff = mInputOff
                TestStart = False
                Tick = 0
            End If
        End If
    End Sub
#End Region

    Public Sub New()

        InitializeComponent()

        ' Sending the oval to the back keeps the lines drawn on top of it.
        OvalShapeBase.SendToBack()
        OvalShapeBase.SendToBack()
        LnH.Visible = False
        LnV.Visible = False
        ' InputOff is still False here, so this takes the neither branch and shows LnO. The next
        ' line leaves that state unchanged.
        InputOn = False
        InputOff = False

    End Sub

End Class
