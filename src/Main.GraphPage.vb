Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds every derived series from the raw runs in Chart1 series 0, 4 and 8 each time the
    ''' tab is entered. For run k (0, 1, 2), Chart1 series 4k+1 gets filtered power, 4k+2 torque and
    ''' 4k+3 the fitted loss curve. Chart2 series 3k to 3k+2 get the extra channels.
    ''' </summary>
    Private Sub TabGraph_Enter(sender As System.Object, e As System.EventArgs) Handles TabGraph.Enter

        Dim SplitData() As String
        Dim NumberOfAverages As Integer
        Dim PeakHP1 As Integer, PeakHP2 As Double
        Dim PeakTq2 As Double
        Dim PeakHPx1 As Integer, PeakHPx2 As Integer
        Dim PeakTqx2 As Integer
        Dim MinimumAxisY As Double
        Dim ReturnValue As Double
        Dim DINPowerFactor As Double
        Dim SmoothingWidth As Integer
        Dim TempTorque As Double
        Dim PowerUnit As String
        Dim conv2 As Double
        Dim TorqueUnit As String
        Dim conv1 As Double

        ' Rounds the top speed to the nearest 500 for the axis. 7300 gives (7300 + 100) / 500 =
        ' 14.8, rounded to 15, so the axis ends at 7500. CInt rounds halves to even.
        NumberOfAverages = CInt((CDbl(TextBoxEngineMaxRPM.Text) + 100) / 500)

        'If the first graph is set to display the hub power, then change
        'the name accordingly, otherwise change the name to the engine power
        If CheckBox1.Checked Then
            LabelPowerSource.Text = "Power and Torque at hubs:"
        Else
            LabelPowerSource.Text = "Power and Torque at engine:"
        End If

        'Replicate the min and max speed as the other tabs
        Chart1.ChartAreas(0).AxisX.Maximum = NumberOfAverages * 500
        Chart2.ChartAreas(0).AxisX.Maximum = NumberOfAverages * 500
        ' The same variable is reused for the lower limit. 1200 gives 2.4, rounded to 2, so the
        ' axis starts at 1000.
        NumberOfAverages = CInt(CDbl(TextBoxRegMin.Text) / 500)
        Chart1.ChartAreas(0).AxisX.Minimum = NumberOfAverages * 500
        Chart2.ChartAreas(0).AxisX.Minimum = NumberOfAverages * 500

        'Set the bottom graph's Y Axes scale limits
        If Len(TextBoxY1Min.Text) = 0 Then
            ' NaN tells the chart to scale this limit automatically, so an empty box leaves the
            ' axis free.
            Chart2.ChartAreas(0).AxisY.Minimum = Double.NaN
        Else
            Chart2.ChartAreas(0).AxisY.Minimum = CcDbl(TextBoxY1Min.Text)
        End If
        If Len(TextBoxY1Max.Text) = 0 Then
            Chart2.ChartAreas(0).AxisY.Maximum = Double.NaN
        Else
            Chart2.ChartAreas(0).AxisY.Maximum = CcDbl(TextBoxY1Max.Text)
        End If
        If Len(TextBoxY2Min.Text) = 0 Then
            Chart2.ChartAreas(0).AxisY2.Minimum = Double.NaN
        Else
            Chart2.ChartAreas(0).AxisY2.Minimum = CcDbl(TextBoxY2Min.Text)
        End If
        If Len(TextBoxY2Max.Text) = 0 Then
            Chart2.ChartAreas(0).AxisY2.Maximum = Double.NaN
        Else
            Chart2.ChartAreas(0).AxisY2.Maximum = CcDbl(TextBoxY2Max.Text)
        End If

        'Replicate the max power scale use if the other charts to keep everything consistent
        If CcDbl(TextBoxEngineMaxPower.Text) = 0 Then
            Chart1.ChartAreas(0).AxisY.Maximum = Double.NaN
        Else
            Chart1.ChartAreas(0).AxisY.Maximum = CcDbl(TextBoxEngineMaxPower.Text)
        End If

        ' The raw series 0, 4 and 8 are the inputs and are not cleared. Every derived series is
        ' cleared because each entry to the tab appends a full new set.
        Chart1.Series(1).Points.Clear()
        Chart1.Series(2).Points.Clear()
        Chart1.Series(3).Points.Clear()

        Chart1.Series(5).Points.Clear()
        Chart1.Series(6).Points.Clear()
        Chart1.Series(7).Points.Clear()

        Chart1.Series(9).Points.Clear()
        Chart1.Series(10).Points.Clear()
        Chart1.Series(11).Points.Clear()

        Chart2.Series(0).Points.Clear()
        Chart2.Series(1).Points.Clear()
        Chart2.Series(2).Points.Clear()

        Chart2.Series(3).Points.Clear()
        Chart2.Series(4).Points.Clear()
        Chart2.Series(5).Points.Clear()

        Chart2.Series(6).Points.Clear()
        Chart2.Series(7).Points.Clear()
        Chart2.Series(8).Points.Clear()

        PeakHP1 = 0 : PeakHPx1 = 0
        PeakHP2 = 0 : PeakHPx2 = 0
        PeakTq2 = 0 : PeakTqx2 = 0

        Dim power As Double
        Dim m1 As Double
        Dim m2 As Double
        Dim sumx As UInt32
        Dim sumx2 As Double = 0
        Dim sumy As Double
        Dim sumxy As Double = 0
        Dim sumRpm As Double = 0
        Dim sumHp As Double = 0
        Dim yAppr As Double
        Dim xMax As Double
        Dim bCopying As Boolean

        bCopying = False

        'If the power lines are hidden, ensure the graph still automatically scales.
        If Chart1.Series(3).Color = Color.Transparent And Chart1.Series(7).Color = Color.Transparent And Chart1.Series(11).Color = Color.Transparent Then
            Chart1.ChartAreas(0).Axes(1).Minimum = 0
        Else
            Chart1.ChartAreas(0).Axes(1).Minimum = Double.NaN
        End If

        ' conv2 and conv1 stay 0 if the selection matches none of the items below. The KW factor
        ' equals 1 / 1.34.
        PowerUnit = ComboBoxPowerUnit.Text
        If ComboBoxPowerUnit.SelectedItem = "HP" Then
            conv2 = 1.0#
        End If
        If ComboBoxPowerUnit.SelectedItem = "KW" Then
            conv2 = 0.746268656716418#
        End If
        If ComboBoxPowerUnit.SelectedItem = "CV" Then
            conv2 = 1.0# / 0.986
        End If

        TorqueUnit = ComboBoxTorqueUnit.Text
        If ComboBoxTorqueUnit.SelectedItem = "NM" Then
            conv1 = 1.0#
        End If
        If ComboBoxTorqueUnit.SelectedItem = "FT/LB" Then
            ' 0.7376 is the pound-foot value of one newton-metre.
            conv1 = 0.7376
        End If

        'Calculate the Hp lines for the first graph.
        Select Case ComboBoxLossMode.Text
            Case "Sophisticated"

                'just a "buffer for storing the data
                yAppr = 0

                'Find the approximate curve for the road load
                sumx = 0
                power = 0
                A1 = 1.0#
                ' Searches for the quadratic coefficient by trial. Every whole value of A1 from 1
                ' to 100 gets a full pass over the series, and B1 keeps the one with the smallest
                ' sum of squares. At 10000 RPM the curve equals the coefficient itself, since
                ' 10000^2 / 100000000 = 1, so the search covers 1 to 100 power units there in
                ' steps of one.
                Do

                    sumy = 0
                    ' sumx restarts on each pass, so every trial coefficient starts its fit at the
                    ' same point.
                    sumx = 0

                    'Summation for the least square fit, ignore data over the actual time
                    For i = 0 To Chart1.Series(0).Points.Count - 1

                        'Set automatic charting limits
                        If Chart1.Series(0).Points(i).XValue > xMax Then
                            xMax = Chart1.Series(0).Points(i).XValue
                        End If

                        'Only look at data from "real" streams of data
                        If Chart1.Series(0).Points(i).YValues(0) < 0 Then

                            SplitData = Split(Chart1.Series(0).Points(i).Tag, ";")
                            If sumx = 10 Then

                                MinimumAxisY = CcDbl(SplitData(0))
                            End If

                            sumx += 1
                        End If

                        'Ignore the the acceleration over the measured time==> No friction or drag
                        If sumx > 10 AndAlso Chart1.Series(0).Points(i).XValue < (CcDbl(TextBoxWaitingTime.Text) / Convert.ToDouble(NumericUpDownRatio.Value)) Then
                            ' Squared residual of a pure quadratic loss model. The fit is exact
                            ' when the power times conv2 equals -(X × ratio)^2 × A1 / 100000000.
                            ' At 5000 RPM after the ratio with A1 = 40 the model gives 10, so a
                            ' reading of -10 leaves no residual.
                            yAppr = ((Chart1.Series(0).Points(i).YValues(0) * conv2) + ((Chart1.Series(0).Points(i).XValue * Convert.ToDouble(NumericUpDownRatio.Value)) ^ 2 * A1 / 100000000)) ^ 2
                            sumy += yAppr

                            'Remember PeakHP and RPM for Automatic and manual Charting limits  
                            If Chart1.Series(0).Points(i).XValue > PeakHP1 Then
                                PeakHP1 = Chart1.Series(0).Points(i).XValue
                            End If


                            If ((PeakHPx1 = 0) Or (Chart1.Series(0).Points(i).XValue < PeakHPx1)) Then
                                PeakHPx1 = Chart1.Series(0).Points(i).XValue
                            End If
                        End If
                    Next


                    ' power holds the best sum so far, and 0 means none yet. Only a strictly
                    ' smaller sum replaces it, so a tie keeps the smaller coefficient.
                    If ((power > sumy) Or (power = 0)) Then
                        power = sumy
                        B1 = A1
                    End If

                    A1 += 1.0#
                Loop While A1 <= 100.0#

                'Now draw the fitted second grade polynomial on the HP graph
                For sumy = 0 To (xMax * Convert.ToDouble(NumericUpDownRatio.Value)) + 100.0# Step 100
                    ' There is one point per 100 RPM from zero, and series 3 was cleared above. So
                    ' the point just added always sits at index sumy / 100, as used below.
                    Chart1.Series(3).Points.AddXY(sumy, -Math.Pow(sumy, 2) * B1 / 100000000)

                    'manipulate the marker point on the ideal HP line
                    If CcDbl(TextBoxWaitingTime.Text) + 50 >= sumy And CcDbl(TextBoxWaitingTime.Text) - 50 < sumy Then
                        Chart1.Series(3).Points(CInt(sumy / 100)).MarkerStyle = MarkerStyle.Star10
                        Chart1.Series(3).Points(CInt(sumy / 100)).MarkerSize = 20
                    Else
                        Chart1.Series(3).Points(CInt(sumy / 100)).MarkerStyle = MarkerStyle.None
                    End If
                Next

                sumy = 0
                ' B1 keeps the fitted coefficient. A1 becomes the constant term of the loss added
                ' back in the smoothing step, which is zero in this mode.
                A1 = 0.0#
                sumx = 0

                'If the data is being displayed at the hubs for the first graph, set the ideal HP curve to hide.
                If CheckBox1.Checked Then
                    A1 = 0.0#
                    B1 = 0.0#
                End If

            Case "Basic"

                'just a "buffer for storing the data
                sumy = 0 : sumRpm = 0 : sumx2 = 0 : sumHp = 0 : sumxy = 0 : xMax = 0
                sumx = 0
                For i = 0 To Chart1.Series(0).Points.Count - 1

                    'Set automatic charting limits
                    If Chart1.Series(0).Points(i).XValue > xMax Then
                        xMax = Chart1.Series(0).Points(i).XValue
                    End If

                    'Only look at data from "real" streams of data
                    If Chart1.Series(0).Points(i).YValues(0) < 0 Or sumx > 10 Then

                        SplitData = Split(Chart1.Series(0).Points(i).Tag, ";")
                        If sumx = 10 Then

                            MinimumAxisY = CcDbl(SplitData(0))
                        End If

                        sumx += 1

                        'Ignore the the acceleration over the measured time==> No friction or drag
                        If Chart1.Series(0).Points(i).XValue < (CcDbl(TextBoxWaitingTime.Text) / Convert.ToDouble(NumericUpDownRatio.Value)) Then

                            'SumY = number of points for the least square fit
                            sumy += 1.0#

                            'sum(x) is for the least squares fit
                            sumRpm += Chart1.Series(0).Points(i).XValue

                            'sum(x^2) is for the least squares fit
                            sumx2 += Chart1.Series(0).Points(i).XValue ^ 2

                            'sum(y) is for the least squares fit
                            sumHp += Chart1.Series(0).Points(i).YValues(0) * conv2

                            'sum(xy) is for the least squares fit
                            sumxy += Chart1.Series(0).Points(i).YValues(0) * Chart1.Series(0).Points(i).XValue * conv2

                            'Remember PeakHP and RPM for Automatic and manual Charting limits
                            If Chart1.Series(0).Points(i).XValue > PeakHP1 Then
                                PeakHP1 = Chart1.Series(0).Points(i).XValue
                            End If

                            If ((PeakHPx1 = 0) Or (Chart1.Series(0).Points(i).XValue < PeakHPx1)) Then
                                PeakHPx1 = Chart1.Series(0).Points(i).XValue
                            End If
                        End If
                    End If
                Next

                'First try a line fit to see what happens
                power = sumRpm / sumy
                yAppr = sumHp / sumy
                A1 = (sumxy - (power * sumHp)) / (sumx2 - (power * sumRpm))
                B1 = yAppr - (A1 * power)

                'This calculates the points for a smooth second degree polynomial to represent the engine)s road friction and drag on the, HP graph
                For sumy = 0 To (xMax * Convert.ToDouble(NumericUpDownRatio.Value)) + 100.0# Step 100
                    ' Draws (A1 × s + B1 × s / PeakHP1) / ratio at engine speed s. Because the
                    ' intercept is scaled by X / PeakHP1, the curve starts at zero and meets the
                    ' fitted line A1 × X + B1 only at X = PeakHP1, the highest fitted X.
                    Chart1.Series(3).Points.AddXY(sumy, (((A1 * sumy) + (B1 * sumy / PeakHP1)) / Convert.ToDouble(NumericUpDownRatio.Value)))

                    'manipulate the marker point on the ideal HP line
                    If CcDbl(TextBoxWaitingTime.Text) + 50 >= sumy And CcDbl(TextBoxWaitingTime.Text) - 50 < sumy Then
                        Chart1.Series(3).Points(CInt(sumy / 100)).MarkerStyle = MarkerStyle.Star10
                        Chart1.Series(3).Points(CInt(sumy / 100)).MarkerSize = 20
                    Else
                        Chart1.Series(3).Points(CInt(sumy / 100)).MarkerStyle = MarkerStyle.None
                    End If
                Next

                'If the data is being displayed at the hubs for the first graph, set the ideal HP curve to hide.
                If CheckBox1.Checked Then
                    A1 = 0.0#
                    B1 = 0.0#
                End If
        End Select

        'Filter the data streams
        SmoothingWidth = CInt(1 + (5 * NumericUpDownFiltering.Value))
        ' With too few points for one full window nothing is filtered, the labels are cleared and
        ' no channel goes to Chart2.
        If Chart1.Series(0).Points.Count > (SmoothingWidth * 2) Then
            For i = 0 To Chart1.Series(0).Points.Count - 1 - (2 * SmoothingWidth)
                power = 0.0#
                SplitData = Split(Chart1.Series(0).Points(i).Tag, ";")

                'Apply the DIN correction factor to the data
                If RadioButtonDIN.Checked = False Then
                    ' The factor comes from fields 12 and 13 of the tag on the window's first
                    ' point and applies to every point in the window. With the weather option on,
                    ' each tag needs at least 14 fields.
                    DINPowerFactor = CcDbl(TextBoxDINCorrectionFactor.Text)
                Else
                    DINPowerFactor = PowerCorrection(CcDbl(SplitData(12)), CcDbl(SplitData(13)))
                End If

                For n = -SmoothingWidth To SmoothingWidth
                    ' Indices run from i to i + 2 × SmoothingWidth, which the loop bound keeps
                    ' inside the series.
                    power += (Chart1.Series(0).Points(SmoothingWidth + i + n).YValues(0) * DINPowerFactor * conv2)
                Next

                Select Case ComboBoxLossMode.Text
                    Case "Basic"
                        ' The loss line was fitted against raw X, so it is evaluated at raw X
                        ' here. Subtracting a negative loss raises the power: with A1 = -0.002, B1
                        ' = -1 and X = 3000 the average gains 7.
                        ReturnValue = (power / (2 * SmoothingWidth + 1)) - ((A1 * Chart1.Series(0).Points(i + SmoothingWidth).XValue) + B1)

                    Case "Sophisticated"
                        ' Adds back the size of the fitted quadratic at the engine-side speed.
                        ' With B1 = 20 at 6000 RPM that is 36000000 × 20 / 100000000 = 7.2.
                        ReturnValue = (power / (2 * SmoothingWidth + 1)) + ((Chart1.Series(0).Points(i + SmoothingWidth).XValue * Convert.ToDouble(NumericUpDownRatio.Value)) ^ 2 * B1 / 100000000 + A1)

                End Select

                ' power switches here from the window sum to the engine-side speed. The torque
                ' below depends on this order.
                power = Chart1.Series(0).Points(i + SmoothingWidth).XValue * Convert.ToDouble(NumericUpDownRatio.Value)
                'Add the filtered data to the charts
                Chart1.Series(1).Points.AddXY(power, ReturnValue)

                'Calculate power in units of Torque (lb/ft or Nm) at Hubs
                TempTorque = ReturnValue / conv2 * conv1 / (0.000140304 * power)
                Chart1.Series(2).Points.AddXY(power, TempTorque)

                'Automatic charting limit
                If ReturnValue > PeakHP2 Then
                    PeakHP2 = ReturnValue
                    PeakHPx2 = power
                End If

                'Get the max torque for automatic charting
                If Chart1.Series(2).Points(i).YValues(0) > PeakTq2 Then
                    PeakTq2 = Chart1.Series(2).Points(i).YValues(0)
                    PeakTqx2 = power
                End If

                ' Rewritten on every pass; the text left after the loop shows the overall peak.
                LabelP1.Text = Format(PeakHP2, "#0") & " " & PowerUnit & " @ " & Int(PeakHPx2) & " RPM "
                LabelT1.Text = Format(PeakTq2, "#0") & " " & TorqueUnit & " @ " & Int(PeakTqx2) & " RPM"
            Next

            'Now update the second graph with the filtered curves if shown
            For i = 0 To Chart1.Series(0).Points.Count - 1
                SplitData = Split(Chart1.Series(0).Points(i).Tag, ";")
                power = Chart1.Series(0).Points(i).XValue * Convert.ToDouble(NumericUpDownRatio.Value)
                ' Latches once a point reaches the largest X, and the test runs before the add. So
                ' Chart2 gets only the points before the first arrival at top speed, not that
                ' point or any after it.
                If Chart1.Series(0).Points(i).XValue * Convert.ToDouble(NumericUpDownRatio.Value) >= (xMax * Convert.ToDouble(NumericUpDownRatio.Value)) - 1 Then
                    bCopying = True
                End If
                ' If "none" then clean chart "buffer"
                If SecondGraph = "None" Then Chart2.Series(1).Points.Clear()
                If ThirdGraph = "None" Then Chart2.Series(2).Points.Clear()

                If Not bCopying Then
                    ' An empty selection is stored as "None", and the first channel then gets a
                    ' (0, 0) point on every pass instead of data.
                    If Len(FirstGraph) < 1 Then
                        FirstGraph = "None"
                        ' The index suffix keeps the same channel's name distinct across the three
                        ' runs, since a chart's series names must be unique.
                        Chart2.Series(0).Name = FirstGraph & " (0)"
                        Chart2.Series(0).Points.AddXY(0, 0)
                    Else
                        Chart2.Series(0).Name = FirstGraph & " (0)"
                        Chart2.Series(0).Points.AddXY(power, GetData(FirstGraph, SplitData, power))
                    End If

                    If Len(SecondGraph) < 1 Then
                        SecondGraph = "None"
                        Chart2.Series(1).Color = Color.Transparent
                    Else
                        Chart2.Series(1).Name = SecondGraph & " (1)"
                        Chart2.Series(1).Points.AddXY(power, GetData(SecondGraph, SplitData, power))
                    End If

                    If Len(ThirdGraph) < 1 Then
                        ThirdGraph = "None"
                    Else
                        Chart2.Series(2).Name = ThirdGraph & " (2)"
                        Chart2.Series(2).Points.AddXY(power, GetData(ThirdGraph, SplitData, power))
                    End If
                End If
            Next

            ' Keeps the factor from the last window, and changes only when smoothing ran.
            LastDINTest1 = DINPowerFactor
        Else
            LabelT1.Text = ""
            LabelP1.Text = ""
        End If

        'Calculate the theoretical HP at the wheels

        Select Case ComboBoxLossMode.Text
            ' Same line fit as for the first run, with RatioDatafile2 as the speed ratio. m1 is
            ' the slope and m2 the intercept.
            Case ("Basic")


                'just a "buffer for storing the data
                sumy = 0 : sumRpm = 0 : sumx2 = 0 : sumHp = 0 : sumxy = 0
                xMax = 0

                sumx = 0

                For i = 0 To Chart1.Series(4).Points.Count - 1

                    'Set automatic charting limits
                    If Chart1.Series(4).Points(i).XValue > xMax Then
                        xMax = Chart1.Series(4).Points(i).XValue
                    End If

                    'Only look at data from "real" streams of data
                    If Chart1.Series(4).Points(i).YValues(0) < 0 Or sumx > 10 Then

                        SplitData = Split(Chart1.Series(4).Points(i).Tag, ";")
                        If sumx = 10 Then

                            MinimumAxisY = CcDbl(SplitData(0))
                        End If

                        sumx += 1

                        'Ignore the the acceleration over the measured time==> No friction or drag
                        If Chart1.Series(4).Points(i).XValue < (CcDbl(TextBoxWaitingTime.Text) / RatioDatafile2) Then

                            'SumY = number of points for the least square fit
                            sumy += 1.0#

                            'sum(x) is for the least squares fit
                            sumRpm += Chart1.Series(4).Points(i).XValue

                            'sum(x^2) is for the least squares fit
                            sumx2 += Chart1.Series(4).Points(i).XValue ^ 2

                            'sum(y) is for the least squares fit
                            sumHp += Chart1.Series(4).Points(i).YValues(0) * conv2

                            'sum(xy) is for the least squares fit
                            sumxy += (Chart1.Series(4).Points(i).YValues(0) * Chart1.Series(4).Points(i).XValue * conv2)

                            'Remember PeakHP and RPM for Automatic and manual Charting limits
                            If Chart1.Series(4).Points(i).XValue > PeakHP1 Then
                                PeakHP1 = Chart1.Series(4).Points(i).XValue
                            End If

                            If (PeakHPx1 = 0) Or (Chart1.Series(4).Points(i).XValue < PeakHPx1) Then
                                PeakHPx1 = Chart1.Series(4).Points(i).XValue
                            End If
                        End If

                    End If
                Next

                'First try a line fit to see what happens
                power = sumRpm / sumy
                yAppr = sumHp / sumy
                m1 = (sumxy - (power * sumHp)) / (sumx2 - (power * sumRpm))
                m2 = yAppr - (m1 * power)


                'The purpose of the follwing is to draw the ideal power curve on gear 1 and 2 of graph #2 because they are unknown in practice

                'This calculates the points for a smooth second degree polynomial to represent the engine)s road friction and drag on the, HP graph
                For sumy = 0 To (xMax * RatioDatafile2) + 100.0# Step 100

                    'Second degree polynomial
                    Chart1.Series(7).Points.AddXY(sumy, (((m1 * sumy) + (m2 * sumy / PeakHP1)) / RatioDatafile2))

                    'manipulate the marker point on the ideal HP line
                    If CcDbl(TextBoxWaitingTime.Text) + 50 >= sumy And CcDbl(TextBoxWaitingTime.Text) - 50 < sumy Then
                        Chart1.Series(7).Points(CInt(sumy / 100)).MarkerStyle = MarkerStyle.Star10
                        Chart1.Series(7).Points(CInt(sumy / 100)).MarkerSize = 20
                    Else
                        Chart1.Series(7).Points(CInt(sumy / 100)).MarkerStyle = MarkerStyle.None
                    End If
                Next

                'If the second graph set to hubs load, hide the ideal HP curve.
                If CheckBox1.Checked = True Then
                    m1 = 0.0#
                    m2 = 0.0#
                End If

            Case ("Sophisticated")

                'just a "buffer for storing the data
                yAppr = 0
                sumx = 0
                xMax = 0
                power = 0
                m1 = 1.0#
                ' Same coefficient search as for the first run. Here m1 is the trial value and m2
                ' keeps the best; m1 is set to 0 afterwards so it acts as the constant term.
                Do
                    sumy = 0

                    'Summation for the least square fit, ignore data over the actual time
                    sumx = 0
                    For i = 0 To Chart1.Series(4).Points.Count - 1

                        'Set automatic charting limits
                        If Chart1.Series(4).Points(i).XValue > xMax Then
                            xMax = Chart1.Series(4).Points(i).XValue
                        End If

                        'Only look at "data strens"
                        If Chart1.Series(4).Points(i).YValues(0) < 0 Then

                            SplitData = Split(Chart1.Series(4).Points(i).Tag, ";")
                            If sumx = 10 Then

                                MinimumAxisY = CcDbl(SplitData(0))
                            End If

                            sumx += 1
                        End If

                        'Ignore the the acceleration over the measured time==> No friction or drag
                        If sumx > 10 AndAlso Chart1.Series(4).Points(i).XValue < (CcDbl(TextBoxWaitingTime.Text) / RatioDatafile2) Then

                            'Sumy is the height for the increment of a rectangle under the curve, point x  multiplied by the width of the rectangle to get the area
                            yAppr = ((Chart1.Series(4).Points(i).YValues(0) * conv2) + ((Chart1.Series(4).Points(i).XValue * RatioDatafile2) ^ 2 * m1 / 100000000)) ^ 2
                            sumy += yAppr

                            'remember PeakHP and RPM for Automatic and manual Charting limits    
                            If Chart1.Series(4).Points(i).XValue > PeakHP1 Then
                                PeakHP1 = Chart1.Series(4).Points(i).XValue
                            End If

                            If ((PeakHPx1 = 0) Or (Chart1.Series(4).Points(i).XValue < PeakHPx1)) Then
                                PeakHPx1 = Chart1.Series(4).Points(i).XValue
                            End If

                        End If
                    Next

                    'Save the most "square"  quadratic fit if more than 1 gear 
                    If power > sumy Or power = 0 Then
                        power = sumy
                        m2 = m1
                    End If

                    m1 += 1.0#

                Loop While m1 <= 100.0#

                'This calculates the points for a smooth second degree polynomial to represent the engine)s road friction and drag on the, HP graph
                For sumy = 0 To (xMax * RatioDatafile2) + 100.0# Step 100

                    'Second degree polynomial
                    Chart1.Series(7).Points.AddXY(sumy, -Math.Pow(sumy, 2) * m2 / 100000000)

                    'manipulate the marker point on the ideal HP line
                    If CcDbl(TextBoxWaitingTime.Text) + 50 >= sumy And CcDbl(TextBoxWaitingTime.Text) - 50 < sumy Then
                        Chart1.Series(7).Points(CInt(sumy / 100)).MarkerStyle = MarkerStyle.Star10
                        Chart1.Series(7).Points(CInt(sumy / 100)).MarkerSize = 20
                    Else
                        Chart1.Series(7).Points(CInt(sumy / 100)).MarkerStyle = MarkerStyle.None
                    End If
                Next

                sumy = 0
                m1 = 0.0#
                sumx = 0

                'If the second graph is set to the hubs, set the ideal HP curve to hide.
                If CheckBox1.Checked Then
                    m1 = 0.0#
                    m2 = 0.0#
                End If

        End Select

        ' Only the power and torque peaks restart here. PeakHPx2 and PeakTqx2 keep the previous
        ' run's speeds until a positive peak is found.
        PeakHP2 = 0 : PeakTq2 = 0 : bCopying = False

        ' Uses the window width computed for the first run.
        If Chart1.Series(4).Points.Count > (SmoothingWidth * 2) Then
            For i = 0 To Chart1.Series(4).Points.Count - 1 - (2 * SmoothingWidth)

                power = 0.0#
                SplitData = Split(Chart1.Series(4).Points(i).Tag, ";")

                'Get DIN correction factor if needed/enabled
                If RadioButtonDIN.Checked = False Then
                    DINPowerFactor = CcDbl(TextBoxDINCorrectionFactor.Text)
                Else
                    DINPowerFactor = PowerCorrection(CcDbl(SplitData(12)), CcDbl(SplitData(13)))
                End If

                'Calculate the filtered HP
                For n = -SmoothingWidth To SmoothingWidth
                    power += (Chart1.Series(4).Points(SmoothingWidth + i + n).YValues(0) * DINPowerFactor * conv2)
                Next

                Select Case ComboBoxLossMode.Text
                    Case "Basic"
                        ' In Basic mode m1 and m2 are slope and intercept. In Sophisticated mode
                        ' they are the zeroed constant and the quadratic coefficient.
                        ReturnValue = (power / (2 * SmoothingWidth + 1)) - ((m1 * Chart1.Series(4).Points(i + SmoothingWidth).XValue) + m2)

                    Case "Sophisticated"
                        ReturnValue = (power / (2 * SmoothingWidth + 1)) + ((Chart1.Series(4).Points(i + SmoothingWidth).XValue * RatioDatafile2) ^ 2 * m2 / 100000000 + m1)

                End Select

                power = Chart1.Series(4).Points(i + SmoothingWidth).XValue * RatioDatafile2
                'Add the filtered data to the chart
                Chart1.Series(5).Points.AddXY(power, ReturnValue)

                'Calculate HP to torque (lb/ft or Nm) at hubs
                TempTorque = ((ReturnValue / conv2 * conv1 / (0.000140304 * power)))
                Chart1.Series(6).Points.AddXY(power, TempTorque)

                'Get the max power and "speed" for automatic charting
                If ReturnValue > PeakHP2 Then

                    PeakHP2 = ReturnValue
                    PeakHPx2 = power
                End If

                'Get the max torque for automatic charting
                If Chart1.Series(6).Points(i).YValues(0) > PeakTq2 Then

                    PeakTq2 = Chart1.Series(6).Points(i).YValues(0)
                    PeakTqx2 = power
                End If

                LabelP2.Text = Format(PeakHP2, "#0") & " " & PowerUnit & " @ " & Int(PeakHPx2) & " RPM"
                LabelT2.Text = Format(PeakTq2, "#0") & " " & TorqueUnit & " @ " & Int(PeakTqx2) & " RPM"
            Next

            'Now display the filtered data if shown on the second graph if needed
            For i = 0 To Chart1.Series(4).Points.Count - 1
                SplitData = Split(Chart1.Series(4).Points(i).Tag, ";")
                power = Chart1.Series(4).Points(i).XValue * RatioDatafile2
                'If the rear wheel simulated power curve is on, only plot the graphs while one gear is used to the end
                If Chart1.Series(4).Points(i).XValue * RatioDatafile2 >= (xMax * RatioDatafile2) - 1 Then
                    bCopying = True
                End If

                If Not bCopying Then
                    If Len(FirstGraph) < 1 Then
                        FirstGraph = "None"
                    End If
                    ' This run has no "None" branch for the first channel. An empty selection is
                    ' renamed "None (3)" and GetData is called with "None".
                    Chart2.Series(3).Name = FirstGraph & " (3)"
                    Chart2.Series(3).Points.AddXY(power, GetData(FirstGraph, SplitData, power))

                    If Len(SecondGraph) < 1 Then
                        SecondGraph = "None"
                    Else
                        Chart2.Series(4).Name = SecondGraph & " (4)"
                        Chart2.Series(4).Points.AddXY(power, GetData(SecondGraph, SplitData, power))
                    End If

                    If Len(ThirdGraph) < 1 Then
                        ThirdGraph = "None"
                    Else
                        Chart2.Series(5).Name = ThirdGraph & " (5)"
                        Chart2.Series(5).Points.AddXY(power, GetData(ThirdGraph, SplitData, power))
                    End If
                End If
            Next
            ' Keeps the factor from the last window of the second run.
            LastDINTest2 = DINPowerFactor
        Else
            LabelT2.Text = ""
            LabelP2.Text = ""
        End If

        '-----------------------


        '"Legal Speed"
        'just a "buffer for storing the data
        Select Case ComboBoxLossMode.Text
            ' Same line fit as for the first run, with RatioDatafile3 as the speed ratio, and
            ' PeakHP1 still carries the largest X from all three runs.
            Case ("Basic")

                sumy = 0 : sumRpm = 0 : sumx2 = 0 : sumHp = 0 : sumxy = 0
                xMax = 0

                sumx = 0

                For i = 0 To Chart1.Series(8).Points.Count - 1

                    'Set automatic charting limits
                    If Chart1.Series(8).Points(i).XValue > xMax Then
                        xMax = Chart1.Series(8).Points(i).XValue
                    End If

                    'Only look at data from "real" streams of data
                    If Chart1.Series(8).Points(i).YValues(0) < 0 Or sumx > 10 Then

                        SplitData = Split(Chart1.Series(8).Points(i).Tag, ";")
                        If sumx = 10 Then

                            MinimumAxisY = CcDbl(SplitData(0))
                        End If

                        sumx += 1

                        'Ignore the the acceleration over the measured time==> No friction or drag
                        If Chart1.Series(8).Points(i).XValue < (CcDbl(TextBoxWaitingTime.Text) / RatioDatafile3) Then

                            'SumY = number of points fot the least square fit
                            sumy += 1.0#

                            'sum(x) is for the least squares fit
                            sumRpm += Chart1.Series(8).Points(i).XValue

                            'sum(X^2) is for the least squares fit
                            sumx2 += Chart1.Series(8).Points(i).XValue ^ 2

                            'sum(y) is for the least squares fit
                            sumHp += Chart1.Series(8).Points(i).YValues(0) * conv2

                            'sum(xy) is for the least squares fit
                            sumxy += (Chart1.Series(8).Points(i).YValues(0) * Chart1.Series(8).Points(i).XValue * conv2)

                            'Remember PeakHP and RPM for Automatic and manual Charting limits
                            If Chart1.Series(8).Points(i).XValue > PeakHP1 Then
                                PeakHP1 = Chart1.Series(8).Points(i).XValue
                            End If

                            If (PeakHPx1 = 0) Or (Chart1.Series(8).Points(i).XValue < PeakHPx1) Then
                                PeakHPx1 = Chart1.Series(8).Points(i).XValue
                            End If

                        End If
                    End If
                Next

                'First try a line fit to see what happens
                power = sumRpm / sumy
                yAppr = sumHp / sumy
                m1 = (sumxy - (power * sumHp)) / (sumx2 - (power * sumRpm))
                m2 = yAppr - (m1 * power)


                'The purpose of the follwing is to draw the ideal power curve on gear 1 and 2 of graph #2 because they are unknown in practice

                'This calculates the points for a smooth second degree polynomial to represent the engine's road friction and drag on the, HP graph
                For sumy = 0 To (xMax * RatioDatafile3) + 100.0# Step 100
                    Chart1.Series(11).Points.AddXY(sumy, (((m1 * sumy) + (m2 * sumy / PeakHP1)) / RatioDatafile3))

                    'manipulate the marker point on the ideal HP line
                    If CcDbl(TextBoxWaitingTime.Text) + 50 >= sumy And CcDbl(TextBoxWaitingTime.Text) - 50 < sumy Then
                        Chart1.Series(11).Points(CInt(sumy / 100)).MarkerStyle = MarkerStyle.Star10
                        Chart1.Series(11).Points(CInt(sumy / 100)).MarkerSize = 20
                    Else
                        Chart1.Series(11).Points(CInt(sumy / 100)).MarkerStyle = MarkerStyle.None
                    End If
                Next


                'If the third graph is set to the hubs, set the ideal HP curve to hide.
                If CheckBox1.Checked Then
                    m1 = 0.0#
                    m2 = 0.0#
                End If

            Case ("Sophisticated")

                yAppr = 0.0#
                sumx = 0
                power = 0.0#
                xMax = 0
                ' Same coefficient search as for the second run, with m2 keeping the best value.
                m1 = 1.0#
                Do

                    sumy = 0
                    sumx = 0

                    'Summation for the least square fit, ignore data over the actual time
                    For i = 0 To Chart1.Series(8).Points.Count - 1

                        'Set automatic charting limits
                        If Chart1.Series(8).Points(i).XValue > xMax Then
                            xMax = Chart1.Series(8).Points(i).XValue
                        End If

                        'Only look at "data strens"
                        If Chart1.Series(8).Points(i).YValues(0) < 0 Then

                            SplitData = Split(Chart1.Series(8).Points(i).Tag, ";")
                            If sumx = 10 Then
                                MinimumAxisY = CcDbl(SplitData(0))
                            End If

                            sumx += 1
                        End If

                        'Ignore the the acceleration over the measured time==> No friction or drag
                        If sumx > 10 AndAlso Chart1.Series(8).Points(i).XValue < (CcDbl(TextBoxWaitingTime.Text) / RatioDatafile3) Then

                            'Sumy is the height for the increment of a rectangle under the curve, point x  multiplied by the width of the rectangle to get the area
                            yAppr = ((Chart1.Series(8).Points(i).YValues(0) * conv2) + ((Chart1.Series(8).Points(i).XValue * RatioDatafile3) ^ 2 * m1 / 100000000)) ^ 2
                            sumy += yAppr

                            'Remember PeakHP and RPM for Automatic and manual Charting limits    
                            If Chart1.Series(8).Points(i).XValue > PeakHP1 Then
                                PeakHP1 = Chart1.Series(8).Points(i).XValue
                            End If

                            If ((PeakHPx1 = 0) Or (Chart1.Series(8).Points(i).XValue < PeakHPx1)) Then
                                PeakHPx1 = Chart1.Series(8).Points(i).XValue
                            End If
                        End If
                    Next

                    'Save the most "square"  quadratic fit if more than 1 gear 
                    If power > sumy Or power = 0 Then
                        power = sumy
                        m2 = m1
                    End If

                    m1 += 1.0#
                Loop While m1 <= 100.0#

                'This calculates the points for a smooth second degree polynomial to represent the engine's road friction and drag on the, HP graph
                For sumy = 0 To (xMax * RatioDatafile3) + 100.0# Step 100

                    Chart1.Series(11).Points.AddXY(sumy, -Math.Pow(sumy, 2) * m2 / 100000000)

                    'manipulate the marker point on the ideal HP line
                    If CcDbl(TextBoxWaitingTime.Text) + 50 >= sumy And CcDbl(TextBoxWaitingTime.Text) - 50 < sumy Then
                        Chart1.Series(11).Points(CInt(sumy / 100)).MarkerStyle = MarkerStyle.Star10
                        Chart1.Series(11).Points(CInt(sumy / 100)).MarkerSize = 20
                    Else
                        Chart1.Series(11).Points(CInt(sumy / 100)).MarkerStyle = MarkerStyle.None
                    End If
                Next

                sumy = 0
                m1 = 0.0#
                sumx = 0

                'If the third graph is set to "rear wheel" data then hide the ideal HP line.
                If CheckBox1.Checked Then
                    m1 = 0.0#
                    m2 = 0.0#
                End If
        End Select

        PeakHP2 = 0 : PeakTq2 = 0 : bCopying = False

        'Drop the first and last few points
        If Chart1.Series(8).Points.Count > (SmoothingWidth * 2) Then
            For i = 0 To Chart1.Series(8).Points.Count - 1 - (2 * SmoothingWidth)
                power = 0.0#
                SplitData = Split(Chart1.Series(8).Points(i).Tag, ";")

                'Apply DIN correction factor if needed
                If RadioButtonDIN.Checked = False Then
                    DINPowerFactor = CcDbl(TextBoxDINCorrectionFactor.Text)
                Else
                    DINPowerFactor = PowerCorrection(CcDbl(SplitData(12)), CcDbl(SplitData(13)))
                End If

                'Calculate the filtered HP
                For n = -SmoothingWidth To SmoothingWidth
                    power += Chart1.Series(8).Points(SmoothingWidth + i + n).YValues(0) * DINPowerFactor * conv2
                Next

                Select Case ComboBoxLossMode.Text
                    Case "Basic"
                        'The data is the average over the filtering length minus the approximate frictional losses at this speed
                        ReturnValue = (power / (2 * SmoothingWidth + 1)) - ((m1 * Chart1.Series(8).Points(i + SmoothingWidth).XValue) + m2)

                    Case "Sophisticated"
                        'The data is the average over the filtering length plus the approximate drag and frictional losses at this speed
                        ReturnValue = (power / (2 * SmoothingWidth + 1)) + ((Chart1.Series(8).Points(i + SmoothingWidth).XValue * RatioDatafile3) ^ 2 * m2 / 100000000 + m1)

                End Select

                'Add to the chart
                power = Chart1.Series(8).Points(i + SmoothingWidth).XValue * RatioDatafile3
                Chart1.Series(9).Points.AddXY(power, ReturnValue)

                'Calculate the "legal" torque (in the original measured units, either lb/ft or Nm).
                TempTorque = ReturnValue / conv2 * conv1 / (0.000140304 * power)
                Chart1.Series(10).Points.AddXY(power, TempTorque)

                'identify power and speed for automatic charting
                If ReturnValue > PeakHP2 Then

                    PeakHP2 = ReturnValue
                    PeakHPx2 = power
                End If

                'Get the max torque for automatic charting
                If Chart1.Series(10).Points(i).YValues(0) > PeakTq2 Then

                    PeakTq2 = Chart1.Series(10).Points(i).YValues(0)
                    PeakTqx2 = power
                End If

                LabelP3.Text = Format(PeakHP2, "#0") & " " & PowerUnit & " @ " & Int(PeakHPx2) & " RPM"
                LabelT3.Text = Format(PeakTq2, "#0") & " " & TorqueUnit & " @ " & Int(PeakTqx2) & " RPM"
            Next

            'If the rear wheel data is displayed, add the filtered "legal" data to the second graph
            For i = 0 To Chart1.Series(8).Points.Count - 1
                SplitData = Split(Chart1.Series(8).Points(i).Tag, ";")
                power = Chart1.Series(8).Points(i).XValue * RatioDatafile3
                'If the rear wheel simulated power curve is on, only plot the graphs while one gear is used to the end
                If Chart1.Series(8).Points(i).XValue * RatioDatafile3 >= (xMax * RatioDatafile3) - 1 Then
                    bCopying = True
                End If

                If Not bCopying Then
                    ' Unlike the first run, an empty first channel adds no points to series 6.
                    If Len(FirstGraph) < 1 Then
                        FirstGraph = "None"
                    Else
                        Chart2.Series(6).Name = FirstGraph & " (6)"
                        Chart2.Series(6).Points.AddXY(power, GetData(FirstGraph, SplitData, power))
                    End If

                    If Len(SecondGraph) < 1 Then
                        SecondGraph = "None"
                    Else
                        Chart2.Series(7).Name = SecondGraph & " (7)"
                        Chart2.Series(7).Points.AddXY(power, GetData(SecondGraph, SplitData, power))
                    End If

                    If Len(ThirdGraph) < 1 Then
                        ThirdGraph = "None"
                    Else
                        Chart2.Series(8).Name = ThirdGraph & " (8)"
                        Chart2.Series(8).Points.AddXY(power, GetData(ThirdGraph, SplitData, power))
                    End If
                End If
            Next
            ' Keeps the factor from the last window of the third run.
            LastDINTest3 = DINPowerFactor
        Else
            LabelT3.Text = ""
            LabelP3.Text = ""
        End If

        'Set the Y axis limits
        VisualizeScaling()

    End Sub
End Class
