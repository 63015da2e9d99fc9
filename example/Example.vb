' MyCntrlLib35's example: one form holding each of the ten controls, fed a little plant data as a
' station program would. Click them as an operator would.
Module Example
    ''' <summary>
    ''' Sub Main builds every control at a fixed location in one 1000 x 680 form, sets a sample
    ''' state on each, then hands the form to the message loop; the meter keeps changing through a
    ''' one-second timer.
    ''' </summary>
    Sub Main()
        Dim form As New Form With {.Text = "MyCntrlLib35", .ClientSize = New Size(1000, 680)}
        Dim ann As New AnnunciatorG With {.Location = New Point(10, 10)}
        Dim switch As New DescrSwitch With {.Location = New Point(110, 10)}
        Dim switchH As New DescrSwitchH With {.Location = New Point(220, 10)}
        Dim disc As New Semaphore With {.Location = New Point(330, 10)}
        Dim discH As New SemaphoreH With {.Location = New Point(410, 10)}
        Dim lockout As New Indication With {.Location = New Point(490, 10)}
        Dim meter As New Mfm With {.Location = New Point(600, 10)}
        Dim breaker As New RlyAuxBkr With {.Location = New Point(10, 150)}
        Dim transformer As New RlyAuxTf With {.Location = New Point(80, 150)}
        Dim distance As New RlyDist With {.Location = New Point(150, 150)}
        form.Controls.AddRange(New Control() {ann, switch, switchH, disc, discH, lockout, meter, breaker, transformer, distance})

        ' Window 3 is raised as a trip, shown red, and window 14 as a non-trip alarm, shown gold,
        ' as AnnunciatorGTests expects for these two numbers.
        ann.SetFreshAnnWin(3)
        ann.SetFreshAnnWin(14)
        switch.InputOff = True
        switchH.InputOn = True
        switchH.IndicatorColor = Color.LightGreen
        disc.InputOn = True
        discH.InputOff = True
        discH.IndicatorColor = Color.LightGreen
        lockout.SetInd()
        breaker.SetLed(2)
        transformer.SetLed(9)
        distance.SetLed(20)
        ' The relay's measurements are strings, and the relay shows them exactly as set.
        distance.CurrentR = "412" : distance.CurrentY = "405" : distance.CurrentB = "398"
        distance.VoltageR = "63.5" : distance.VoltageY = "63.4" : distance.VoltageB = "63.6"
        distance.Distance = "12.4"
        meter.CTR = 400

        ' The lambda captures this local, so the count carries over from one tick to the next.
        Dim second As Integer
        Dim clock As New Timer With {.Interval = 1000, .Enabled = True}
        AddHandler clock.Tick, Sub()
                                   second += 1
                                   ' The swing stays within ±40 and repeats about every 31.4 s. At
                                   ' second 5, sin(1) ≈ 0.841 and swing ≈ 33.7, giving R ≈ 333.7,
                                   ' Y ≈ 246.3 and B ≈ 276.8.
                                   Dim swing As Double = 40 * Math.Sin(second / 5)
                                   meter.RefreshData(300 + swing, 280 - swing, 260 + swing / 2, 31.5, 28.2, 14.1)
                               End Sub
        ' Run blocks until the form closes, and the timer ticks on this same UI thread.
        Application.Run(form)
    End Sub
End Module
