''' <summary>
''' Runs the same checks over the three relay panels. Each panel is built through reflection and
''' held as an Object, so SetLed, GetLed, State, Sz and Size are bound late, by name, at run time.
''' Panels gives each type its trip lamp number, its alarm lamp number and its expanded height. The
''' tests read the folded tile's colour with Sz off and the lamp ovals with Sz on. Button1 toggles
''' the expanded view and Button2 resets all lamps.
''' </summary>
Public Class RelayTests
    ' Each panel with its last trip lamp, its first alarm lamp and its expanded height.
    Public Shared ReadOnly Panels As New TheoryData(Of Type, Integer, Integer, Integer) From {
        {GetType(RlyAuxBkr), 7, 8, 245},
        {GetType(RlyAuxTf), 7, 8, 245},
        {GetType(RlyDist), 15, 16, 515}}

    Private Shared Function Lamp(ByVal r As Control, ByVal n As Integer) As OvalShape
        ' Lamps are found by their Tag text. First throws if no oval carries that number.
        Return Shapes(r).Shapes.OfType(Of OvalShape).First(Function(o) CStr(o.Tag) = CStr(n))
    End Function

    <Theory, MemberData(NameOf(Panels))>
    Public Sub LampsColourTheTileAndTheirOvals(ByVal kind As Type, ByVal trip As Integer, ByVal alarm As Integer, ByVal height As Integer)
        Dim r As Object = Activator.CreateInstance(kind)
        Using Place(r)
            Dim tile As Control = Part(r, "Panel1")
            r.SetLed(alarm)
            Assert.True(r.GetLed(alarm))
            Assert.Equal(Color.Gold, tile.BackColor)
            r.SetLed(trip)
            Assert.Equal(Color.Red, tile.BackColor)
            ' State False only greys the tile. The lamps set earlier survive and show again on the
            ' ovals once State is True.
            r.State = False
            Assert.Equal(Color.LightGray, tile.BackColor)
            r.Sz = True
            r.State = True
            Assert.Equal(Color.Red, Lamp(r, trip).FillColor)
            Assert.Equal(Color.Gold, Lamp(r, alarm).FillColor)
            ' Lamp 1 was never set, so it is grey, yet like the others it is solid-filled.
            Assert.Equal(Color.LightGray, Lamp(r, 1).FillColor)
            Assert.All({trip, alarm, 1}, Sub(n) Assert.Equal(FillStyle.Solid, Lamp(r, n).FillStyle))
        End Using
    End Sub

    <Theory, MemberData(NameOf(Panels))>
    Public Sub FoldingShowsATripBeforeAnAlarm(ByVal kind As Type, ByVal trip As Integer, ByVal alarm As Integer, ByVal height As Integer)
        Dim r As Object = Activator.CreateInstance(kind)
        ' Lamps set in the expanded view must reach the folded tile, and a trip outranks an alarm
        ' already set.
        r.Sz = True
        r.SetLed(alarm)
        r.Sz = False
        Assert.Equal(Color.Gold, Part(r, "Panel1").BackColor)
        r.Sz = True
        r.SetLed(trip)
        r.Sz = False
        Assert.Equal(Color.Red, Part(r, "Panel1").BackColor)
    End Sub

    <Theory, MemberData(NameOf(Panels))>
    Public Sub TileClickExpandsAndHashButtonFolds(ByVal kind As Type, ByVal trip As Integer, ByVal alarm As Integer, ByVal height As Integer)
        Dim r As Object = Activator.CreateInstance(kind), neighbour As New Label With {.Location = New Point(100, 100)}
        Using f As Form = Place(neighbour, r)
            ' The point (4, 4) is in the tile's corner, away from any lamp.
            ClickAt(Part(r, "Panel1"), New Point(4, 4))
            Assert.Equal(New Size(450, height), r.Size)
            Assert.Equal(0, f.Controls.GetChildIndex(r))
            Press(r, "Button1")
            Assert.Equal(New Size(52, 52), r.Size)
            ' The neighbour is brought forward again, so reopening through Button1 must also bring
            ' the panel back to the front and hide the tile.
            neighbour.BringToFront()
            Press(r, "Button1")
            Assert.Equal(New Size(450, height), r.Size)
            Assert.False(Part(r, "Panel1").Visible)
            Assert.Equal(0, f.Controls.GetChildIndex(r))
        End Using
    End Sub

    <Theory, MemberData(NameOf(Panels))>
    Public Sub ResetClearsEveryLampInEitherView(ByVal kind As Type, ByVal trip As Integer, ByVal alarm As Integer, ByVal height As Integer)
        Dim r As Object = Activator.CreateInstance(kind)
        Using Place(r)
            r.Sz = True
            r.SetLed(trip)
            r.Sz = False
            ' Reset is pressed once from the folded view and once from the expanded view, and both
            ' views end grey.
            Press(r, "Button2")
            Assert.False(r.GetLed(trip))
            Assert.Equal(Color.LightGray, Part(r, "Panel1").BackColor)
            r.Sz = True
            Assert.Equal(Color.LightGray, Lamp(r, trip).FillColor)
            r.SetLed(trip)
            r.SetLed(alarm)
            Press(r, "Button2")
            Assert.False(r.GetLed(trip))
            Assert.False(r.GetLed(alarm))
            Assert.Equal(Color.LightGray, Lamp(r, trip).FillColor)
            Assert.Equal(Color.LightGray, Lamp(r, alarm).FillColor)
            r.Sz = False
            Assert.Equal(Color.LightGray, Part(r, "Panel1").BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub DistanceRelayShowsItsMeasurements()
        ' The setters alone fill the labels, so no form is needed, and the strings appear
        ' unchanged.
        Dim r As New RlyDist With {.CurrentR = "412", .CurrentY = "405", .CurrentB = "398", .VoltageR = "63.5", .VoltageY = "63.4", .VoltageB = "63.6", .Distance = "12.4"}
        Assert.Equal({"412", "405", "398", "63.5", "63.4", "63.6", "12.4"},
                     {"LblCurrentR", "LblCurrentY", "LblCurrentB", "LblVoltageR", "LblVoltageY", "LblVoltageB", "LblDistance"}.Select(Function(n) Part(r, n).Text))
    End Sub
End Class
