''' <summary>
''' Drives recording runs from queued bus frames. Ready lays out a data root, queues the bursts and
''' ticks the timers until the form reports ready, and after that each read tick takes one burst.
''' The tests start and stop runs through F8's menu item, then check the points drawn, the rows
''' saved in LastTest and the ratio worked out from the hub speeds.
''' </summary>
Public Class RunTests

    ''' <summary>
    ''' One burst a tick: a keep-alive, the four hubs at the given rpm, and the load cells. The
    ''' hubs speed up by 10 rpm a burst from 500 rpm, then fall to 40 rpm.
    ''' </summary>
    Private Shared Function RunFrames() As String()
        Dim frames As New List(Of String)
        Dim speeds = Enumerable.Range(0, 20).Select(Function(n) 500 + 10 * n).Concat({40})
        Dim k = 0
        For Each rpm In speeds
            k += 1
            ' The keep-alive carries a counter that grows by 420000 a burst, sent as four bytes
            ' with the highest first.
            Dim time = k * 420000
            ' Hub speed is sent as rpm × 10 in two bytes, high then low: 500 rpm becomes 5000,
            ' which is bytes 13 88.
            Dim hub = String.Format("{0:X2} {1:X2}", (rpm * 10) \ 256, (rpm * 10) Mod 256)
            frames.Add(String.Format("6FE {0:X2} {1:X2} {2:X2} {3:X2} 00 00 00 00", time >> 24, (time >> 16) And 255, (time >> 8) And 255, time And 255))
            frames.Add("700 " & String.Join(" ", Enumerable.Repeat(hub, 4)))
            frames.Add("701 02 D3 02 D3 02 D3 02 D3")
            ' An empty line ends a burst, so each read tick takes one burst.
            frames.Add("")
        Next
        Return frames.ToArray()
    End Function

    Private Shared Function Ready() As Main
        NewDataRoot()
        Bus(RunFrames())
        Dim form = StartMain()
        Tick(form.ConnectTimer)
        ' These two read ticks use the bursts at 500 and 510 rpm, so recording starts at 520.
        Tick(form.readTimer)
        Tick(form.readTimer)
        Assert.Equal("READY FOR TEST - PRESS F8 TO START", form.ButtonRealTime.Text)
        Return form
    End Function

    Private Shared Function SavedRows() As String()
        Dim lines = IO.File.ReadAllLines(Path.Combine(Root, "UnnammedTests", "LastTest.SelviliaDatafile"))
        ' The saved rows are the lines after #DATAS up to the next line that starts with #.
        Return lines.SkipWhile(Function(l) l <> "#DATAS").Skip(1).TakeWhile(Function(l) Not l.StartsWith("#")).ToArray()
    End Function

    <Fact>
    Public Sub F8RecordsARunUntilF8AndValidateComputesTheRatio()
        Dim form = Ready()
        Try
            ' A leftover point shows that starting a run clears the previous one.
            form.Chart1.Series(0).Points.AddXY(1, 1)
            form.ToolStripMenuItem5.PerformClick()
            Assert.Equal("ONGOING TEST - PRESS F8 TO STOP", form.ButtonRealTime.Text)
            Assert.Equal(0, form.Chart1.Series(0).Points.Count)
            For i = 1 To 5
                Tick(form.readTimer)
            Next
            Assert.Equal(5, form.Chart1.Series(0).Points.Count)
            ' The five ticks record 520 to 560 rpm, so point 3 is 550.
            Assert.Equal(550.0, form.Chart1.Series(0).Points(3).XValue)

            form.ToolStripMenuItem5.PerformClick()
            Assert.Equal("READY FOR TEST - PRESS F8 TO START", form.ButtonRealTime.Text)
            Assert.Equal(7, form.TabControl1.SelectedIndex)
            Dim rows = SavedRows()
            Assert.Equal(5, rows.Length)
            Assert.StartsWith("550;", rows(3))
            ' Each saved row has 72 fields, the same shape as the rows WriteDatafile builds: two
            ' values followed by 70 tag fields.
            Assert.Equal(72, rows(3).Split(";"c).Length)

            ' Validate, on the RPM and brake page: the target rpm over the mean hub speed.
            form.RPMBrakeToolStripMenuItem.PerformClick()
            form.ValidateToolStripMenuItem.PerformClick()
            ' The hubs were last read at 560 rpm, so 5000 / 560 = 8.928… is rounded to 8.93.
            Assert.Equal(CDec(Math.Round(5000 / 560, 2)), form.NumericUpDownRatio.Value)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RunStopsWhenTheHubsSlowDown()
        Dim form = Ready()
        Try
            form.ToolStripMenuItem5.PerformClick()
            For i = 1 To 30
                Tick(form.readTimer)
            Next
            Assert.Equal("READY FOR TEST - PRESS F8 TO START", form.ButtonRealTime.Text)
            Assert.Equal(7, form.TabControl1.SelectedIndex)
            ' After Ready, the 18 bursts from 520 to 690 rpm are recorded, and the burst at 40 rpm
            ' stops the run without adding a row.
            Assert.Equal(18, SavedRows().Length)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MenusOpenTheirPagesAndExitCloses()
        NewDataRoot()
        Dim form = StartMain()
        form.RealTimeToolStripMenuItem.PerformClick()
        Assert.Equal(2, form.TabControl1.SelectedIndex)
        Assert.Equal(Keys.F2, form.RealTimeToolStripMenuItem.ShortcutKeys)
        ' Debug must enable the math channels item again, so the test disables it first.
        form.MathChannelsToolStripMenuItem.Enabled = False
        form.DebugToolStripMenuItem.PerformClick()
        Assert.Equal(15, form.TabControl1.SelectedIndex)
        Assert.True(form.MathChannelsToolStripMenuItem.Enabled)

        ' Hidden items: Mixture, EGT, the version item and Graphs settings.
        Dim first = FirstGraph, second = SecondGraph
        Raise(form.MixtureToolStripMenuItem, "OnClick", EventArgs.Empty)
        Assert.Equal(11, form.TabControl1.SelectedIndex)
        Raise(form.EGTToolStripMenuItem, "OnClick", EventArgs.Empty)
        Assert.Equal(12, form.TabControl1.SelectedIndex)
        Raise(form.SelviliaMonitorToolStripMenuItem, "OnClick", EventArgs.Empty)
        Assert.Equal(0, form.TabControl1.SelectedIndex)
        Assert.Equal(first, FirstGraph)
        Assert.Equal(second, SecondGraph)
        form.TextBoxAnalogName1.Text = "Oil temp"
        Raise(form.ToolStripMenuItem36, "OnClick", EventArgs.Empty)
        ' The channel menu item takes its text from the analog name box.
        Assert.Equal("Oil temp (Analog 1)", form.ToolStripMenuItem43.Text)

        form.ExitToolStripMenuItem.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
