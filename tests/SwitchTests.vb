''' <summary>
''' Exercises the two discrepancy switch controls, DescrSwitch and DescrSwitchH, through late-bound
''' Object references so each test body serves both kinds. The tests cover which bar each position
''' shows, the indicator and blinker colours, the blinking while a discrepancy lasts, the
''' discrepancy truth table, and the difference between a plain click and a Ctrl click.
''' </summary>
Public Class SwitchTests
    ' DescrSwitch shows its vertical bar when Position is True, DescrSwitchH when it is False.
    <Theory>
    <InlineData(GetType(DescrSwitch), True)>
    <InlineData(GetType(DescrSwitchH), False)>
    Public Sub ShowsPositionAndBlinksOnDiscrepancy(ByVal kind As Type, ByVal vertical As Boolean)
        Dim s As Object = Activator.CreateInstance(kind)
        Using Place(s)
            s.Position = vertical
            Assert.True(Shape(s, "LnV").Visible)
            Assert.False(Shape(s, "LnH").Visible)
            ' Flipping Position hides LnV and shows LnH, so the two lines are never visible
            ' together in either kind.
            s.Position = Not vertical
            Assert.False(Shape(s, "LnV").Visible)
            Assert.True(Shape(s, "LnH").Visible)
            s.IndicatorColor = Color.Green
            s.BlinkerColor = Color.Orange
            Assert.Equal(Color.Green, CType(Shape(s, "OvalShapeBase"), OvalShape).BackColor)
            Assert.Equal(Color.Orange, CType(Shape(s, "OvalShapeBlink"), OvalShape).BackColor)

            s.Position = True
            ' With Position True, InputOff alone opposes it, which starts the blink.
            s.InputOff = True
            Dim blink As Shape = Shape(s, "OvalShapeBlink")
            Dim shown As Boolean = blink.Visible
            Pump(700)
            ' After 700 ms the blink shape has toggled, and by 1200 ms in total it is back to its
            ' starting state.
            Assert.NotEqual(shown, blink.Visible)
            Pump(500)
            Assert.Equal(shown, blink.Visible)
            ' With both inputs set there is no discrepancy, so the blink stops and the shape stays
            ' visible.
            s.InputOn = True
            Pump(700)
            Assert.True(blink.Visible)
        End Using
    End Sub

    ''' <summary>
    ''' A discrepancy is True only when exactly one input is set and it opposes Position, as in
    ''' (False, True, False) or (True, False, True); both inputs set or neither gives False.
    ''' </summary>
    <Theory>
    <InlineData(True, False, False, False)>
    <InlineData(True, True, True, False)>
    <InlineData(True, False, True, True)>
    <InlineData(False, True, False, True)>
    <InlineData(True, True, False, False)>
    <InlineData(False, False, True, False)>
    Public Sub DiscrepancyOnlyWhenOneInputOpposesThePosition(ByVal position As Boolean, ByVal inputOn As Boolean, ByVal inputOff As Boolean, ByVal expected As Boolean)
        For Each s As Object In {New DescrSwitch, New DescrSwitchH}
            s.Position = position
            s.InputOn = inputOn
            s.InputOff = inputOff
            Assert.Equal(expected, s.Descripency)
        Next
    End Sub

    <Theory>
    <InlineData(GetType(DescrSwitch))>
    <InlineData(GetType(DescrSwitchH))>
    Public Sub ClickTogglesAndCtrlClickCommands(ByVal kind As Type)
        Dim s As Object = Activator.CreateInstance(kind), commanded As Object = Nothing
        Dim record As Action(Of Object, EventArgs) = Sub(sender, e) commanded = sender
        Dim cntrlCmd As Reflection.EventInfo = kind.GetEvent("CntrlCmd")
        ' The handler is bound through reflection because s is an Object, so it can't be attached
        ' with AddHandler.
        cntrlCmd.AddEventHandler(s, [Delegate].CreateDelegate(cntrlCmd.EventHandlerType, record.Target, record.Method))
        Using Place(s)
            Dim base As OvalShape = Shape(s, "OvalShapeBase")
            ' A plain click leaves Position False and doesn't raise CntrlCmd.
            ClickOn(s, base)
            Assert.False(s.Position)
            Assert.Null(commanded)
            ' A Ctrl click raises CntrlCmd with the base oval as sender and leaves Position
            ' unchanged.
            ClickOn(s, base, withCtrl:=True)
            Assert.Same(base, commanded)
            Assert.False(s.Position)
        End Using
    End Sub
End Class
