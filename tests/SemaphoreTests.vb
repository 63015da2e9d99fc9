''' <summary>
''' Tests the vertical and horizontal disconnector discs. It checks which bars (LnV, LnH) or slash
''' (LnO) each pair of inputs shows, and the lamp test that a click on the base oval starts. The
''' lamp test needs a shown form and a real mouse click through the Host helpers. The test picture
''' lasts until the disc's next timer tick, which each 700 ms wait expects to have passed; after
''' that the inputs' own picture returns.
''' </summary>
Public Class SemaphoreTests
    ' Places a disc with neither input set, clicks it and waits for the test picture: the vertical bar.
    Private Shared Function StartLampTest(ByVal s As Object) As Form
        Dim f As Form = Place(s)
        ClickOn(s, Shape(s, "OvalShapeBase"))
        ' PumpUntil gives False after one second if the bar never appears, so the test fails
        ' rather than hangs.
        Assert.True(PumpUntil(Function() Shape(s, "LnV").Visible, 1000))
        Return f
    End Function

    ' The inputs and the bars they show; neither input shows the slash alone.
    <Theory>
    <InlineData(GetType(Semaphore), True, False, True, False)>
    <InlineData(GetType(Semaphore), False, True, False, True)>
    <InlineData(GetType(SemaphoreH), True, False, False, True)>
    <InlineData(GetType(SemaphoreH), False, True, True, False)>
    <InlineData(GetType(Semaphore), True, True, True, True)>
    <InlineData(GetType(SemaphoreH), True, True, True, True)>
    <InlineData(GetType(Semaphore), False, False, False, False)>
    <InlineData(GetType(SemaphoreH), False, False, False, False)>
    Public Sub ShowsTheInputs(ByVal kind As Type, ByVal inputOn As Boolean, ByVal inputOff As Boolean, ByVal vertical As Boolean, ByVal horizontal As Boolean)
        ' SemaphoreH swaps the mapping: InputOn shows the horizontal bar and InputOff the vertical
        ' one.
        Dim s As Object = Activator.CreateInstance(kind)
        s.InputOn = inputOn
        s.InputOff = inputOff
        s.IndicatorColor = Color.Green
        Assert.Equal(vertical, Shape(s, "LnV").Visible)
        Assert.Equal(horizontal, Shape(s, "LnH").Visible)
        Assert.Equal(Not (vertical Or horizontal), Shape(s, "LnO").Visible)
        ' IndicatorColor becomes the base oval's BackColor.
        Assert.Equal(Color.Green, CType(Shape(s, "OvalShapeBase"), OvalShape).BackColor)
    End Sub

    <Theory>
    <InlineData(GetType(Semaphore))>
    <InlineData(GetType(SemaphoreH))>
    Public Sub DiscClickShowsTheTestPictureForOneTick(ByVal kind As Type)
        Dim s As Object = Activator.CreateInstance(kind)
        Using StartLampTest(s)
            ' With neither input set, the test picture hides the slash; it comes back after the
            ' tick.
            Assert.False(Shape(s, "LnO").Visible)
            Pump(700)
            Assert.True(Shape(s, "LnO").Visible)
            Assert.False(Shape(s, "LnV").Visible)
        End Using
    End Sub

    <Theory>
    <InlineData(GetType(Semaphore))>
    <InlineData(GetType(SemaphoreH))>
    Public Sub InputSetDuringTheLampTestIsKept(ByVal kind As Type)
        Dim s As Object = Activator.CreateInstance(kind)
        Using StartLampTest(s)
            ' An input set mid-test must survive the restore at the end of the test, leaving its
            ' bar shown and the slash hidden.
            s.InputOn = True
            Pump(700)
            Assert.True(s.InputOn)
            Assert.False(Shape(s, "LnO").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LampTestRestoresBothInputs()
        Dim s As New Semaphore With {.InputOn = True, .InputOff = True}
        Using Place(s)
            ClickOn(s, Shape(s, "OvalShapeBase"))
            ' With both inputs set, the test picture is the slash alone; the tick then restores
            ' both bars.
            Assert.True(PumpUntil(Function() Shape(s, "LnO").Visible, 1000))
            Assert.False(Shape(s, "LnV").Visible Or Shape(s, "LnH").Visible)
            Pump(700)
            Assert.True(Shape(s, "LnV").Visible And Shape(s, "LnH").Visible)
            Assert.False(Shape(s, "LnO").Visible)
        End Using
    End Sub
End Class
