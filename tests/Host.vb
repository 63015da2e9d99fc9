' Test helpers. Each control stands on a form of its own at the screen's top left, as a station
' program places it, and is clicked with the X server's own mouse and keyboard (xdotool).
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Host
    Function Place(ByVal ParamArray controls As Control()) As Form
        Dim f As New Form With {.StartPosition = FormStartPosition.Manual, .Location = Point.Empty, .ClientSize = New Size(640, 560)}
        f.Controls.AddRange(controls)
        f.Show()
        Pump(100)
        Return f
    End Function

    ''' <summary>Runs the message loop, timers included, for ms milliseconds.</summary>
    Sub Pump(ByVal ms As Integer)
        PumpUntil(Function() False, ms)
    End Sub

    Function PumpUntil(ByVal done As Func(Of Boolean), ByVal ms As Integer) As Boolean
        Dim deadline As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            If done() Then Return True
            Threading.Thread.Sleep(10)
        Loop While Now < deadline
        Return False
    End Function

    Sub ClickAt(ByVal c As Control, ByVal p As Point, Optional ByVal withCtrl As Boolean = False)
        Dim s As Point = c.PointToScreen(p)
        Dim click As String = If(withCtrl, "keydown ctrl sleep 0.1 click 1 sleep 0.1 keyup ctrl", "click 1")
        ' The form takes each event as it comes, as it would from an operator.
        Dim xdotool As Process = Process.Start(New ProcessStartInfo("xdotool", $"mousemove {s.X} {s.Y} {click}") With {.UseShellExecute = False})
        PumpUntil(Function() xdotool.HasExited, 5000)
        ' Waiting out the double-click time keeps the next click a click of its own.
        Pump(SystemInformation.DoubleClickTime + 50)
    End Sub

    ''' <summary>Clicks inside an oval, away from its middle where the bars lie.</summary>
    Sub ClickOn(ByVal c As Control, ByVal oval As OvalShape, Optional ByVal withCtrl As Boolean = False)
        Dim container As Control = Shapes(c)
        ClickAt(container.Parent, container.Location + New Size(oval.Location.X + oval.Size.Width * 3 \ 10, oval.Location.Y + oval.Size.Height * 3 \ 10), withCtrl)
    End Sub

    Function Shapes(ByVal c As Control) As ShapeContainer
        Return CType(c.Controls.Find("ShapeContainer1", True)(0), ShapeContainer)
    End Function

    Function Shape(ByVal c As Control, ByVal name As String) As Shape
        Return Shapes(c).Shapes.First(Function(s) s.Name = name)
    End Function

    Function Part(ByVal c As Control, ByVal name As String) As Control
        Return c.Controls.Find(name, True)(0)
    End Function

    Sub Press(ByVal c As Control, ByVal button As String)
        CType(Part(c, button), Button).PerformClick()
    End Sub

    Function ScreenColor(ByVal c As Control, ByVal p As Point) As Color
        Using b As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(b)
            g.CopyFromScreen(c.PointToScreen(p), Point.Empty, New Size(1, 1))
            Return b.GetPixel(0, 0)
        End Using
    End Function
End Module
