''' <summary>
''' Tests the meter's three views, which Button1 cycles through MfmState 0, 1 and 2, and the trend
''' plot. Readings and Trace read the meter back through its labels and through screen pixels. The
''' trend tests therefore need the meter placed on a shown form, while the first test shows no form
''' at all. ShowTrend sets CTR before switching to the trend view. Sample pumps messages after each
''' reading so the plot repaints before its pixels are read.
''' </summary>
Public Class MfmTests
    Private Shared Function Readings(ByVal m As Mfm) As String()
        Return {Part(m, "LblVal1").Text, Part(m, "LblVal2").Text, Part(m, "LblVal3").Text}
    End Function

    ' The trend's pixel for a sample column and a height in pixels over the plot's bottom row. The
    ' plot, 118 rows high in the 330 x 150 view, is drawn at (22, 29).
    Private Shared Function Trace(ByVal m As Mfm, ByVal column As Integer, ByVal height As Integer) As Color
        ' For example, column 299 at height 50 reads the pixel at (22 + 299, 29 + 117 − 50) =
        ' (321, 96) in the meter.
        Return ScreenColor(m, New Point(22 + column, 29 + 117 - height))
    End Function

    Private Shared Sub ShowTrend(ByVal m As Mfm)
        ' CTR first, as a station program sets it once at start-up.
        m.CTR = 400
        m.MfmState = 2
        Pump(100)
    End Sub

    Private Shared Sub Sample(ByVal m As Mfm, ByVal r As Double, Optional ByVal y As Double = 0, Optional ByVal b As Double = 0)
        m.RefreshData(r, y, b, 0, 0, 0)
        Pump(100)
    End Sub

    <Fact>
    Public Sub ShowsAmpsThenPowerReadings()
        Dim m As New Mfm
        m.RefreshData(310, 320, 330, 41, 42, 43)
        Assert.Equal({"310", "320", "330"}, Readings(m))
        m.MfmState = 1
        m.RefreshData(311, 321, 331, 44, 45, 46)
        Assert.Equal({"44", "45", "46"}, Readings(m))
    End Sub

    <Fact>
    Public Sub HashButtonCyclesTheViews()
        Dim m As New Mfm
        Using Place(m)
            Press(m, "Button1")
            Assert.Equal(1, m.MfmState)
            Assert.Equal("MW and MVAR", Part(m, "LblHeading").Text)
            Assert.Equal("MVA", Part(m, "LblNm1").Text)
            Assert.Equal(New Size(145, 125), m.Size)
            Press(m, "Button1")
            Assert.Equal("Ampere Trend", Part(m, "LblHeading").Text)
            Assert.False(Part(m, "LblVal1").Visible)
            Assert.Equal(New Size(330, 150), m.Size)
            Assert.Equal(330 - 5, Part(m, "Button1").Right)
            Press(m, "Button1")
            Assert.Equal(0, m.MfmState)
            Assert.Equal("Ampere", Part(m, "LblHeading").Text)
            Assert.Equal("R-Ph", Part(m, "LblNm1").Text)
            Assert.True(Part(m, "LblVal1").Visible)
            Assert.Equal(New Size(145, 125), m.Size)
        End Using
    End Sub

    <Fact>
    Public Sub TrendDrawsThePhasesScaledByCtr()
        Dim m As New Mfm
        Using Place(m)
            ShowTrend(m)
            Sample(m, 250, 400, 100)
            ' Together the three asserts give 5 A per pixel at CTR 400: 250 A maps to 50, 400 A to
            ' 80 and 100 A to 20.
            Assert.Equal(Color.Red.ToArgb(), Trace(m, 299, 50).ToArgb())
            Assert.Equal(Color.Orange.ToArgb(), Trace(m, 299, 80).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), Trace(m, 299, 20).ToArgb())
            ' MaxA is a private instance field read through reflection, so renaming it breaks this
            ' test.
            Assert.Equal(570.0, GetType(Mfm).GetField("MaxA", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(m))
        End Using
    End Sub

    <Fact>
    Public Sub KeepsTheLast300SamplesInEveryState()
        Dim m As New Mfm
        Using Place(m)
            m.RefreshData(300, 0, 0, 0, 0, 0)
            ' Most samples arrive while the MW view is up, which shows that the trend keeps
            ' recording in every state.
            m.MfmState = 1
            For i As Integer = 1 To 298
                m.RefreshData(200, 0, 0, 0, 0, 0)
            Next
            ShowTrend(m)
            Sample(m, 200)
            ' After 1 + 298 + 1 = 300 samples, column 0 still holds the first one, 300 A, drawn
            ' about 60 px up.
            Assert.Equal(Color.Red.ToArgb(), Trace(m, 0, 59).ToArgb())
            Sample(m, 200)
            ' The 301st sample pushes the 300 A sample out. Column 0 drops to the 200 A level at
            ' 40 px, and the old spot shows the AliceBlue background.
            Assert.Equal(Color.AliceBlue.ToArgb(), Trace(m, 0, 59).ToArgb())
            Assert.Equal(Color.Red.ToArgb(), Trace(m, 0, 40).ToArgb())
        End Using
    End Sub
End Class
