''' <summary>
''' Tests the annunciator end to end on a shown form: raising alarm windows, the blink timer, Accept
''' (Button1), Reset (Button2) and opening the expanded panel. The constructor empties the shared
''' alarm list and stack and zeroes the panel count. xUnit builds a new instance for each test, so
''' every test starts from this state. Parallel runs are off, which keeps the statics from being
''' shared across running tests. Most steps press buttons with PerformClick. The icon test clicks at
''' real screen coordinates through the Host helpers.
''' </summary>
Public Class AnnunciatorGTests
    ' The alarm list, the stack and the panel count are shared by every panel.
    Public Sub New()
        AnnunciatorG.MyAlarmsList.Clear()
        AnnunciatorG.MyAlarmsStack.Clear()
        AnnunciatorG.NDX = 0
    End Sub

    Private Shared Function Win(ByVal a As AnnunciatorG, ByVal i As Integer) As Control
        Return a.Controls("AnnWin" & i)
    End Function

    <Fact>
    Public Sub RaisedAlarmsBlinkInTheirOwnColoursAndQueueTripsLast()
        Dim a As New AnnunciatorG
        Using Place(a)
            a.SetFreshAnnWin(3)
            a.SetFreshAnnWin(14)
            Assert.Equal(Color.Red, Win(a, 3).BackColor)
            Assert.Equal(Color.Gold, Win(a, 14).BackColor)
            Assert.Equal(Color.Gold, Part(a, "Panel1").BackColor)
            ' Window 3 was raised first, yet it comes last in the list: trip alarms are queued
            ' behind non-trip ones.
            Assert.Equal({14, 3}, AnnunciatorG.MyAlarmsList.Select(Function(x) x.WndNdx))
            Assert.Equal({a.NonTripAlarm, a.TripAlarm}, AnnunciatorG.MyAlarmsList.Select(Function(x) x.SoundFlNm))
            Assert.All(AnnunciatorG.MyAlarmsList, Sub(x) Assert.Equal(a.MyNdx, x.AnnNdx))
            ' The 700 ms wait must fall in the dark half of the blink, and the further 500 ms in
            ' the lit half. Changing the blink interval breaks these asserts.
            Pump(700)
            Assert.Equal(SystemColors.AppWorkspace, Win(a, 3).BackColor)
            Assert.Equal(SystemColors.AppWorkspace, Win(a, 14).BackColor)
            Assert.Equal(Color.LightGray, Part(a, "Panel1").BackColor)
            Pump(500)
            Assert.Equal(Color.Red, Win(a, 3).BackColor)
            Assert.Equal(Color.Gold, Win(a, 14).BackColor)
            Assert.Equal(Color.Gold, Part(a, "Panel1").BackColor)
            ' Window 1 was never raised, so it stays at the workspace colour through the blink.
            Assert.Equal(SystemColors.AppWorkspace, Win(a, 1).BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub AcceptStopsBlinkingAndRemovesOnlyItsOwnAlarms()
        Dim a As New AnnunciatorG, b As New AnnunciatorG
        Using Place(a, b)
            a.SetFreshAnnWin(2)
            b.SetFreshAnnWin(15)
            ' Whatever this entry holds, Accept must leave the stack empty.
            AnnunciatorG.MyAlarmsStack.Push("alarm")
            Press(a, "Button1")
            Assert.Equal(Color.Red, Win(a, 2).BackColor)
            Assert.True(Part(a, "Button2").Enabled)
            Assert.Empty(AnnunciatorG.MyAlarmsStack)
            ' Only b's alarm remains, so Accept removes just the entries whose AnnNdx matches the
            ' pressed panel.
            Assert.Equal({b.MyNdx}, AnnunciatorG.MyAlarmsList.Select(Function(x) x.AnnNdx))
            Pump(700)
            ' An accepted window stops blinking and stays steady red through a full blink
            ' interval.
            Assert.Equal(Color.Red, Win(a, 2).BackColor)
            ' A second Accept with no alarms left must not throw or refill the stack.
            Press(a, "Button1")
            Assert.Empty(AnnunciatorG.MyAlarmsStack)
        End Using
    End Sub

    <Fact>
    Public Sub ResetClearsTheWindowsAndTellsTheHost()
        Dim a As New AnnunciatorG, told As Integer
        AddHandler a.DoOtherEvents, Sub() told += 1
        Using Place(a)
            a.SetFreshAnnWin(7)
            ' Accept comes first, so the reset below starts from an accepted window.
            Press(a, "Button1")
            AnnunciatorG.MyAlarmsStack.Push("first")
            AnnunciatorG.MyAlarmsStack.Push("second")
            Press(a, "Button2")
            Assert.Equal(SystemColors.AppWorkspace, Win(a, 7).BackColor)
            Assert.Equal(Color.LightGray, Part(a, "Panel1").BackColor)
            Assert.False(Part(a, "Button2").Enabled)
            ' Reset pops exactly one entry: "second" is gone and "first" stays.
            Assert.Equal({"first"}, AnnunciatorG.MyAlarmsStack)
            Assert.Equal(1, told)
        End Using
    End Sub

    <Fact>
    Public Sub IconClickOpensThePanelAndDotsButtonClosesIt()
        ' The label is added before the annunciator, so the annunciator starts behind it. Child
        ' index 0 afterwards shows that opening the panel brought it to the front.
        Dim a As New AnnunciatorG, neighbour As New Label With {.Location = New Point(200, 100)}
        Using f As Form = Place(neighbour, a)
            Dim line As LineShape = Shape(a, "LineShape1")
            ' The line's coordinates are used as Panel1 coordinates. The click lands on the line
            ' only while the shape container lies at Panel1's origin.
            ClickAt(Part(a, "Panel1"), New Point((line.X1 + line.X2) \ 2, line.Y1))
            Assert.True(a.AnnState)
            Assert.Equal(New Size(535, 335), a.Size)
            Assert.Equal(0, f.Controls.GetChildIndex(a))
            Press(a, "Button3")
            Assert.False(a.AnnState)
            Assert.Equal(New Size(87, 72), a.Size)
        End Using
    End Sub
End Class
