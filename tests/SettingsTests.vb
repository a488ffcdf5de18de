''' <summary>
''' Checks settings kept in the registry across starts, the channel picker used by the tiles and by
''' the Graph page legend, a math channel fed by the weather factor, and the torque average over an
''' rpm band. Choose answers a picker that a click has already opened: it selects a second-level
''' node by its text and presses OK or Cancel, and the picker must be disposed either way.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SettingsAreWrittenToTheRegistryAndReadAtTheNextStart()
        NewDataRoot()
        Dim form = StartMain()
        ' Each is changed on its page, as a person does.
        For Each change In New Dictionary(Of Control, Action) From {
                {form.ComboBoxLossMode, Sub() form.ComboBoxLossMode.SelectedItem = "Sophisticated"},
                {form.NumericUpDownCANPlexBaseID, Sub() form.NumericUpDownCANPlexBaseID.Value = 1700},
                {form.ComboBoxStandardSel, Sub() form.ComboBoxStandardSel.SelectedItem = "EWG 80/1269 - Turbo charged"}}
            Dim page = change.Key
            ' Climbing the parents from the control finds its tab page, which is selected and
            ' shown before the change so the change arrives as it would from a person.
            While Not TypeOf page Is TabPage
                page = page.Parent
            End While
            form.TabControl1.SelectedTab = DirectCast(page, TabPage)
            Application.DoEvents()
            change.Value.Invoke()
        Next
        form.Close()
        ' The registry is read only after the form has closed.
        Dim key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia")
        Assert.Equal("Sophisticated", key.GetValue("LossMode"))

        Dim again = StartMain()
        Try
            Assert.Equal("Sophisticated", again.ComboBoxLossMode.SelectedItem)
            Assert.Equal(1700D, again.NumericUpDownCANPlexBaseID.Value)
            Assert.Equal("EWG 80/1269 - Turbo charged", again.ComboBoxStandardSel.SelectedItem)
        Finally
            again.Close()
            ' The other tests run with the default settings.
            Using defaults = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)
                defaults.SetValue("LossMode", "Basic")
                defaults.SetValue("NumericUpDownCANPlexBaseID", 1680)
                defaults.SetValue("ComboBoxStandardSel", "DIN 70020")
            End Using
        End Try
    End Sub

    Private Shared Function Choose(channel As String, ok As Boolean) As SelectionForm
        Dim choice = My.MyProject.Forms.SelectionForm
        Assert.True(choice.Visible)
        ' Channels are nodes one level below the group nodes, and the first one with the wanted
        ' text is taken.
        choice.TreeView1.SelectedNode = choice.TreeView1.Nodes.Cast(Of TreeNode)().SelectMany(Function(n) n.Nodes.Cast(Of TreeNode)()).First(Function(n) n.Text = channel)
        ' Button1 accepts the choice and Button2 cancels it.
        Raise(If(ok, choice.Button1, choice.Button2), "OnClick", EventArgs.Empty)
        Assert.True(choice.IsDisposed)
        Return choice
    End Function

    <Fact>
    Public Sub ChannelsAreChosenForTilesAndGraphTraces()
        NewDataRoot()
        WriteDatafile("UnnammedTests/LastTest.SelviliaDatafile")
        Bus("6FE 00 06 68 A0 00 06 68 A0", "700 03 E8 07 D0 00 00 00 00", "701 02 D3 02 D3 02 D3 02 D3", "",
            "700 03 E8 07 D0 00 00 00 00", "701 02 D3 02 D3 02 D3 02 D3")
        Dim form = StartMain()
        Try
            Tick(form.ConnectTimer)
            ' Clicking a tile opens the picker, which records the name of the label that opened it
            ' as its Source.
            Raise(form.LabelTopLeft, "OnClick", EventArgs.Empty)
            Assert.Equal("LabelTopLeft", My.MyProject.Forms.SelectionForm.Source)
            Choose("Hub 1R RPM", True)
            ' A read tick follows so that the tile shows a value of the newly chosen channel.
            Tick(form.readTimer)
            Assert.Equal("Hub 1R RPM", form.GroupBoxTopLeft.Text)
            Assert.Equal("200", form.LabelTopLeft.Text)

            ' Cancel changes nothing.
            Raise(form.LabelTopLeft, "OnClick", EventArgs.Empty)
            Choose("Hub 1L RPM", False)
            Tick(form.readTimer)
            Assert.Equal("Hub 1R RPM", form.GroupBoxTopLeft.Text)

            ' A right-click on a Chart2 legend entry picks that trace's channel, and the Graph
            ' page redraws with it.
            Raise(form.TabGraph, "OnEnter", EventArgs.Empty)
            Dim chart = form.Chart2
            Dim x = chart.Width * 95 \ 100
            ' HitTest gives no series on rows outside the legend entries, and If turns that
            ' Nothing into False so that First can test each row.
            Dim y = Enumerable.Range(0, chart.Height).First(Function(i) If(chart.HitTest(x, i).Series?.Name.EndsWith("(0)"), False))
            Raise(chart, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, x, y, 0))
            ' The picker's Source names the chart trace, here series 0.
            Assert.Equal("Chart(0)", My.MyProject.Forms.SelectionForm.Source)
            Choose("Hub 1L RPM", True)
            ' The choice is kept in the Graph2Info setting, and the series is renamed and filled
            ' again from LastTest's rows.
            Assert.Equal("Hub 1L RPM", My.MySettings.Default.Graph2Info)
            Assert.Equal("Hub 1L RPM (0)", chart.Series(0).Name)
            Assert.True(chart.Series(0).Points.Count > 200)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MathChannelReadsTheWeatherFactor()
        NewDataRoot()
        ' 990 mbar and 30 °C, then a run with two load-cell frames: the second one's math uses the
        ' factor that the first one worked out.
        Bus("6FE 00 06 68 A0 00 06 68 A0", "704 0B B8 26 AC 11 94 00 00", "700 03 E8 03 E8 03 E8 03 E8", "",
            "701 02 D3 02 D3 02 D3 02 D3", "", "701 02 D3 02 D3 02 D3 02 D3")
        Dim form = StartMain()
        Try
            ' The formula set up here is weather factor × 100.
            form.ComboBoxA1.SelectedItem = "Din Weather Factor"
            form.ComboBoxO1.SelectedItem = "x"
            form.ComboBoxB1.SelectedItem = "Constant"
            form.TextDecimal1.Text = "100"
            Tick(form.ConnectTimer)
            Tick(form.readTimer)
            form.ToolStripMenuItem5.PerformClick()
            ' The two read ticks after F8 each take one load-cell frame, and the result is read
            ' after the second one.
            Tick(form.readTimer)
            Tick(form.readTimer)
            Dim result = CDbl(form.LabelMathResult1.Text.Replace("Math Value After Formula = ", ""))
            ' Expected value: 100 × (1013/990) × √(303/293) ≈ 104.05, compared to six decimals.
            Assert.Equal(100 * (1013 / 990) * Math.Sqrt(303 / 293), result, 6)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AverageTorqueBetweenTwoSpeedsAndOutsideTheRun()
        Dim form = GraphPage()
        Try
            form.NumericUpDownAnalyzeRPM1.Value = 2000
            form.NumericUpDownAnalyzeRPM2.Value = 3000
            Raise(form.Button1, "OnClick", EventArgs.Empty)
            ' The average is taken over the torque points between the two speeds, both ends
            ' included, and shown with no decimals.
            Dim inRange = form.Chart1.Series(2).Points.Where(Function(p) p.XValue >= 2000 AndAlso p.XValue <= 3000).Select(Function(p) p.YValues(0))
            Assert.Equal(FormatNumber(inRange.Average(), 0), form.LabelAnalyzeTorque1.Text)

            ' The run ends before 7000 rpm.
            form.NumericUpDownAnalyzeRPM2.Value = 7000
            ' The warning box is modal, so its answer is queued before the click.
            Dim message = DismissMessageBox()
            Raise(form.Button1, "OnClick", EventArgs.Empty)
            Assert.Contains("not in the limit", message())
            ' A band outside the run leaves the result as ---.
            Assert.Equal("---", form.LabelAnalyzeTorque1.Text)
        Finally
            form.Close()
        End Try
    End Sub
End Class
