''' <summary>
''' Shows a two-position switch: a vertical or horizontal line marks Position, and a blink oval over
''' a base oval flashes while Descripency is True. Setting Position, InputOn or InputOff reruns
''' DecideDescripency and assigns its result to Descripency. The Descripency setter starts or stops
''' Timer1, and when it stops the timer it leaves the blink oval steadily shown only if both inputs
''' are on. A plain click toggles Position, while a Control-click raises CntrlCmd instead. The
''' constructor layers the shapes, then sets the properties so the display starts consistent.
''' </summary>
Public Class DescrSwitch
    ' Control input properties section
    Public Event CntrlCmd(ByVal sender As Object, ByVal e As EventArgs)
    Private mDescripency As Boolean = False
    Private mPosition As Boolean = True
    Private mInputOn As Boolean = False
    Private mInputOff As Boolean = False
    ' Control Eval section
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick flips the blink oval, so it flashes over the base oval for as long as
        ' Descripency keeps Timer1 enabled.
        If OvalShapeBlink.Visible = True Then
            OvalShapeBlink.Hide()
        Else
            OvalShapeBlink.Show()
        End If
    End Sub
    ' period control routines section
    Public Property Descripency() As Boolean
        Get
            Return mDescripency
        End Get
        Set(ByVal value As Boolean)
            mDescripency = value
            Timer1.Enabled = value
            ' Stopping the timer can leave the blink oval in either state, so its visibility is
            ' fixed here: shown steadily when both inputs are on, hidden otherwise.
            If value = False Then
                If InputOn = True And InputOff = True Then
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
            mPosition = value
            'Turn on Position indicator
            If value = True Then
                LnV.Visible = True
                LnH.Visible = False
            Else
                LnV.Visible = False
                LnH.Visible = True
            End If
            'Detect descripency
            Descripency = DecideDescripency(value, InputOn, InputOff)
        End Set
    End Property
    Public Property InputOn() As Object
        Get
            Return mInputOn
        End Get
        Set(ByVal value As Object)
            ' The Object value is converted at run time to fit the Boolean field, and a value that
            ' can't convert throws.
            mInputOn = value
            'Detect descripency
            Descripency = DecideDescripency(Position, value, InputOff)
        End Set
    End Property
    Public Property InputOff() As Object
        Get
            Return mInputOff
        End Get
        Set(ByVal value As Object)
            mInputOff = value
            'Detect descripency
            Descripency = DecideDescripency(Position, InputOn, value)
        End Set
    End Property
    Public Property IndicatorColor() As Object
        Get
            Return mIndicatorColor
        End Get
        Set(ByVal value As Object)
            mIndicatorColor = value
            ' The Object value must convert to Color for this assignment.
            OvalShapeBase.BackColor = value
        End Set
    End Property
    Public Property BlinkerColor() As Object
        Get
            Return mBlinkerColor
        End Get
        Set(ByVal value As Object)
            mBlinkerColor = value
            OvalShapeBlink.BackColor = value
        End Set
    End Property
    Private mIndicatorColor As Color
    Private mBlinkerColor As Color
    ' Control local routines section
    Public Sub New()
        ' Initialize the inherited controls
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.OvalShapeBase.SendToBack()
        Me.OvalShapeBase.SendToBack()
        Me.OvalShapeBase.SendToBack()
        Me.LnV.BringToFront()
        Me.LnH.BringToFront()
        Me.LnV.BringToFront()
        Me.LnH.BringToFront()
        Me.LnV.BringToFront()
        Me.LnH.BringToFront()
        ' Initialize DescrSwitch states / properties
        Timer1.Enabled = False
        ' Position is set while both inputs are still False, so DecideDescripency returns False
        ' and the blink starts off; the later assignments give the same result.
        Position = True
        InputOn = False
        InputOff = False
        Descripency = False
    End Sub
    Private Sub OvalShapeBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OvalShapeBase.Click, OvalShapeBlink.Click
        ' Equality means Control must be the only modifier held, so a Ctrl+Shift-click toggles
        ' Position instead.
        If Control.ModifierKeys = Keys.Control Then
            RaiseEvent CntrlCmd(sender, e)
        Else
            If Position = True Then
                Position = False
            Else
                Position = True
            End If
        End If
    End Sub
    Private Function DecideDescripency(ByVal Pos As Boolean, ByVal IndOn As Boolean, ByVal IndOff As Boolean) As Boolean
        ' Example: Position True, InputOn False and InputOff True returns True, so the oval
        ' flashes; Position True with InputOn True and InputOff False reaches the last branch and
        ' returns False.
        If (Not IndOn And Not IndOff) Or (IndOn And IndOff) Then
            ' Invalid (Equipment Fault)
            Return False
        ElseIf (Pos And (Not IndOn And IndOff)) Or (Not Pos And (Not IndOff And IndOn)) Then
            ' Valid (Normal Operation)
            Return True
        Else
            ' Not(Valid + Invalid) = In transition...  wait for transition
            Return False
        End If
    End Function
End Class
''' <summary>
''' Groups two integer index fields and the string SoundFlNm in one object with no behavior.
''' </summary>
Public Class MyAlarmItem
    Public AnnNdx As Integer
    Public WndNdx As Integer
    Public SoundFlNm As String
End Class
