''' <summary>
''' Checks the Graph page drawn from the run that GraphPage generates: the power and torque peaks
''' with their labels, the switch to CV, the readout under a mouse press, and legend clicks that
''' hide and show a series. Each test closes its form in Finally, so a failed assertion still leaves
''' no window open.
''' </summary>
Public Class ChartTests

    <Fact>
    Public Sub GraphPageDrawsTheCorrectedRunAndItsPeaks()
        Dim form = GraphPage()
        Try
            Dim power = form.Chart1.Series(1).Points
            Assert.True(power.Count > 200)
            ' Series 1 is power against engine rpm, and its largest point is the peak that the
            ' labels must report.
            Dim peak = power.OrderByDescending(Function(p) p.YValues(0)).First()
            ' The hump written at 950 hub rpm peaks near 3800 engine rpm, about 100 HP after the
            ' smoothing and the loss line.
            Assert.InRange(peak.XValue, 3600, 4000)
            Assert.InRange(peak.YValues(0), 80, 100)
            Dim label = Text.RegularExpressions.Regex.Match(form.LabelP1.Text, "^(\d+) HP @ (\d+) RPM $")
            Assert.True(label.Success, form.LabelP1.Text)
            ' The label shows a whole number, so a one-unit band allows for rounding either way.
            Assert.InRange(CDbl(label.Groups(1).Value), peak.YValues(0) - 1, peak.YValues(0) + 1)
            Assert.Equal(Int(peak.XValue).ToString(), label.Groups(2).Value)
            Dim torque = form.Chart1.Series(2).Points.OrderByDescending(Function(p) p.YValues(0)).First()
            Assert.Matches("^\d+ NM @ " & Int(torque.XValue) & " RPM$", form.LabelT1.Text)

            ' One HP is 1 / 0.986 CV.
            Dim hp = peak.YValues(0)
            form.ComboBoxPowerUnit.SelectedItem = "CV"
            ' Entering the Graph page again redraws it in the unit just chosen.
            Raise(form.TabGraph, "OnEnter", EventArgs.Empty)
            Assert.Equal(hp / 0.986, form.Chart1.Series(1).Points.Max(Function(p) p.YValues(0)), 6)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MousePressShowsTheValuesUnderTheCursorAndLegendTogglesASeries()
        Dim form = GraphPage()
        Try
            Dim chart = form.Chart1
            Raise(chart, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, chart.Width \ 2, chart.Height \ 2, 0))
            ' Engine rpm spans 250 × 4 = 1000 to 1500 × 4 = 6000, so a press at the centre of the
            ' chart lands inside the run.
            Dim rpm = CInt(form.LabelTemprpm.Text.Replace(" rpm", ""))
            Assert.InRange(rpm, 1000, 6000)
            Dim underCursor = form.Chart1.Series(1).Points.First(Function(p) p.XValue >= rpm)
            Assert.Equal(CInt(underCursor.YValues(0)) & " HP", form.LabelP1T.Text)
            Assert.Equal(CDbl(rpm), DirectCast(chart.Annotations(0), Object).X)
            Raise(chart, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))

            ' A click on the legend entry of "Power 1" hides it; a second click shows it again.
            Dim x = chart.Width * 95 \ 100
            ' The legend sits at the right edge, and scanning down the column at 95% of the width
            ' finds a row whose hit test reports the Power 1 entry.
            Dim y = Enumerable.Range(0, chart.Height).First(Function(i) chart.HitTest(x, i).Series?.Name = "Power 1")
            Raise(chart, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
            Assert.Equal(Color.Transparent, form.Chart1.Series(1).Color)
            Raise(chart, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
            Assert.Equal(Color.DeepSkyBlue, form.Chart1.Series(1).Color)
        Finally
            form.Close()
        End Try
    End Sub
End Class
