' Handles mouse interaction with two charts and keeps a few user settings. A left press inside a
' chart area converts the cursor's pixel X into an rpm value, calls GetPower with it and draws a
' yellow vertical line at that rpm on both charts. Dragging moves the line, and releasing the
' button removes it. The shared MousePressed flag links the three stages: MouseDown sets it,
' MouseMove and LineTimer act only while it is True, and MouseUp clears it; all mouse work is
' skipped while Ongoing is True. Clicking a legend item toggles that series between Transparent
' and its own colour. The rest of the file sets manual Y and Y2 limits on Chart2 and saves
' calibration values under HKCU\SOFTWARE\Selvilia.
Imports System.Deployment.Application
Imports System.IO.Ports
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The readout labels are shown before the hit test, so they stay visible after a legend click
    ''' or right click until MouseUp hides them.
    ''' </summary>
    Private Sub Chart1_MouseDown(sender As Object, e As MouseEventArgs) Handles Chart1.MouseDown

        If Ongoing Then
            Exit Sub
        End If


        MousePressed = True
        MouseNumbersVisible(True)
        ' Call the HitTest method.
        Dim result As HitTestResult = Chart1.HitTest(e.X, e.Y)
        ' A Transparent series counts as hidden, so clicking it restores the fixed colour chosen
        ' by its name, and clicking it again makes it Transparent. A series whose name is not
        ' listed stays Transparent once hidden.
        If result.ChartElementType = ChartElementType.LegendItem Then
            If result.Series.Color = Color.Transparent Then
                Select Case result.Series.Name
                    Case "Torque 1"
                        result.Series.Color = Color.Orange
                    Case "Power 1", "Raw Power 1", "Losses 1"
                        result.Series.Color = Color.DeepSkyBlue
                    Case "Torque 2"
                        result.Series.Color = Color.OrangeRed
                    Case "Power 2", "Raw Power 2", "Losses 2"
                        result.Series.Color = Color.MediumOrchid
                    Case "Torque 3"
                        result.Series.Color = Color.Khaki
                    Case "Power 3", "Raw Power 3", "Losses 3"
                        result.Series.Color = Color.SeaGreen
                End Select
            Else
                result.Series.Color = Color.Transparent
            End If
            TabGraph_Enter(sender, e)


        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then

            ' Cycles the selection 1, 2, 3, 1: for example 3 becomes 1 and 2 becomes 3.
            ' MousePressed is cleared so that MouseMove and LineTimer ignore this press.
            If DataSelection = 3 Then
                DataSelection = 1
            Else
                DataSelection += 1
            End If
            LabelSeries.Text = "Pull: " & DataSelection
            MousePressed = False
        Else

            ' The hit test gives no chart area when the click falls outside every plot area, and
            ' then nothing is updated.
            If Not IsNothing(result.ChartArea) Then

                ' Will be OK now, u r inside the chartarea.

                Dim x As Integer
                ' PixelPositionToValue returns a Double, and assigning it to an Integer rounds it
                ' to the nearest even value on a tie, so 2500.5 becomes 2500 and 2501.5 becomes
                ' 2502.
                x = result.ChartArea.AxisX.PixelPositionToValue(e.X)

                LabelTemprpm.Text = x & " rpm"
                GetPower(x)
                ' The vertical lines are rebuilt here; MouseMove only moves them afterwards.
                InitLines(x)
            End If
        End If

        Chart1.Update()
    End Sub

    ''' <summary>
    ''' Works like the Chart1 handler, but a legend item is identified only by the last three
    ''' characters of its series name, "(0)" to "(8)". Any series name must therefore be at least
    ''' three characters long for Substring to succeed.
    ''' </summary>
    Private Sub Chart2_MouseDown(sender As Object, e As MouseEventArgs) Handles Chart2.MouseDown

        If Ongoing Then
            Exit Sub
        End If

        MousePressed = True
        MouseNumbersVisible(True)
        ' Call the HitTest method.
        Dim result As HitTestResult = Chart2.HitTest(e.X, e.Y)


        If result.ChartElementType = ChartElementType.LegendItem Then
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ' A right click on a legend item opens SelectionForm. For a series named "Power
                ' (4)", Source becomes "Chart(4)".
                SelectionForm.Source = "Chart" + result.Series.Name.Substring(result.Series.Name.Length - 3, 3)
                SelectionForm.Show()
            Else
                If result.Series.Color = Color.Transparent Then

                    Select Case result.Series.Name.Substring(result.Series.Name.Length - 3, 3)
                        Case "(0)"
                            result.Series.Color = Color.DeepSkyBlue

                        Case "(1)"
                            result.Series.Color = Color.Orange

                        Case "(2)"
                            result.Series.Color = Color.PowderBlue

                        Case "(3)"
                            result.Series.Color = Color.DarkOrchid

                        Case "(4)"
                            result.Series.Color = Color.OrangeRed

                        Case "(5)"
                            result.Series.Color = Color.Orchid

                        Case "(6)"
                            result.Series.Color = Color.SeaGreen


                        Case "(7)"
                            result.Series.Color = Color.Khaki

                        Case "(8)"
                            result.Series.Color = Color.SpringGreen


                    End Select
                Else
                    result.Series.Color = Color.Transparent
                End If
                TabGraph_Enter(sender, e)
            End If

        ElseIf e.Button = Windows.Forms.MouseButtons.Right Then

            If DataSelection = 3 Then
                DataSelection = 1
            Else
                DataSelection += 1
            End If
            LabelSeries.Text = "Pull: " & DataSelection
            MousePressed = False
        Else


            ' rpmTemp is not declared here, so the rpm under the cursor is kept after the handler
            ' returns. The Chart1 handler uses a local variable instead.
            If Not IsNothing(result.ChartArea) Then
                ' Will be OK now, u r inside the chartarea.
                rpmTemp = result.ChartArea.AxisX.PixelPositionToValue(e.X)
                LabelTemprpm.Text = rpmTemp & " rpm"
                InitLines(rpmTemp)
                GetPower(rpmTemp)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Removes every annotation from both charts and then adds back only VerticalLine1 and
    ''' VerticalLine2. Each line is bound to the X axis of the chart's first chart area, clipped to
    ''' that area and placed at the given rpm. After this call each chart holds exactly one
    ''' annotation.
    ''' </summary>
    Private Sub InitLines(rpm As Integer)

        Chart1.Annotations.Clear()
        VerticalLine1.AxisX = Chart1.ChartAreas(0).AxisX
        VerticalLine1.IsInfinitive = True
        VerticalLine1.ClipToChartArea = Chart1.ChartAreas(0).Name
        VerticalLine1.LineColor = Color.Yellow
        VerticalLine1.LineWidth = 2
        VerticalLine1.X = rpm

        Chart1.Annotations.Add(VerticalLine1)

        Chart2.Annotations.Clear()
        VerticalLine2.AxisX = Chart2.ChartAreas(0).AxisX
        VerticalLine2.IsInfinitive = True
        VerticalLine2.ClipToChartArea = Chart2.ChartAreas(0).Name
        VerticalLine2.LineColor = Color.Yellow
        VerticalLine2.LineWidth = 2
        VerticalLine2.X = rpm
        Chart2.Annotations.Add(VerticalLine2)
    End Sub

    ''' <summary>
    ''' Shared by both charts. It removes the lines and hides the readouts, and clearing
    ''' MousePressed stops MouseMove and LineTimer from tracking until the next press.
    ''' </summary>
    Private Sub Chart1_MouseUp(sender As Object, e As MouseEventArgs) Handles Chart1.MouseUp, Chart2.MouseUp
        Chart1.Annotations.Clear()
        Chart2.Annotations.Clear()
        MouseNumbersVisible(False)
        MousePressed = False
    End Sub


    ''' <summary>
    ''' Dragging works only while a press is active and only when the pixel X has changed since the
    ''' last move, because the vertical line depends only on X. A purely vertical movement does
    ''' nothing.
    ''' </summary>
    Private Sub Chart1_MouseMove(sender As Object, e As MouseEventArgs) Handles Chart1.MouseMove, Chart2.MouseMove
        Dim result As HitTestResult
        Dim rpm As Integer
        If Ongoing Then
            Exit Sub
        End If


        If Not (MousePressed) Then
            Exit Sub
        End If

        If e.X <> exX Then

            ' sender is typed as Object, so Name is resolved at run time. Any sender not named
            ' "Chart1" is hit-tested on Chart2.
            If sender.name = "Chart1" Then
                result = Chart1.HitTest(e.X, e.Y)
            Else
                result = Chart2.HitTest(e.X, e.Y)
            End If

            If Not IsNothing(result.ChartArea) Then

                ' Will be OK now, u r inside the chartarea.

                rpm = result.ChartArea.AxisX.PixelPositionToValue(e.X)


                LabelTemprpm.Text = rpm & " rpm"

                GetPower(rpm)
                ' The lines are moved by setting X on the annotations that InitLines added at
                ' mouse down, not by rebuilding them.
                VerticalLine2.X = rpm
                VerticalLine1.X = rpm
                exRpmTemp = rpm
            End If
            ' exX is updated even when the cursor is outside the chart area, so the same pixel is
            ' not tested again.
            exX = e.X
        End If

    End Sub


    ''' <summary>
    ''' Shows or hides all the manual scaling controls together, following ScaleVisible.
    ''' </summary>
    Private Sub VisualizeScaling()
        Label30.Visible = ScaleVisible
        Label31.Visible = ScaleVisible
        Label34.Visible = ScaleVisible
        Label35.Visible = ScaleVisible
        Label41.Visible = ScaleVisible
        Label42.Visible = ScaleVisible
        TextBoxY1Min.Visible = ScaleVisible
        TextBoxY1Max.Visible = ScaleVisible
        TextBoxY2Min.Visible = ScaleVisible
        TextBoxY2Max.Visible = ScaleVisible
        ButtonAuto1.Visible = ScaleVisible
        ButtonAuto2.Visible = ScaleVisible
    End Sub

    Private Sub ButtonScale_Click(sender As Object, e As EventArgs) Handles ButtonScale.Click

        ScaleVisible = Not (ScaleVisible)
        VisualizeScaling()

    End Sub


    ''' <summary>
    ''' The primary Y axis of Chart2 is checked against Series(0). Val reads only the leading number
    ''' and gives 0 for empty text. A value below the series maximum becomes the axis minimum, and a
    ''' conversion failure is swallowed, so the previous minimum stays. A value at or above the
    ''' maximum sets NaN, which returns the axis to automatic scaling. For example, if the series
    ''' maximum is 120, typing 150 gives automatic scaling. An empty series has a maximum of
    ''' Double.MinValue, so any value gives automatic scaling.
    ''' </summary>
    Private Sub TextBoxY1Min_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY1Min.TextChanged
        If Val(TextBoxY1Min.Text) < MaxSeries(Chart2.Series(0)) Then
            Try
                Chart2.ChartAreas(0).AxisY.Minimum = CcDbl(TextBoxY1Min.Text)
            Catch
            End Try
        Else
            Chart2.ChartAreas(0).AxisY.Minimum = Double.NaN
        End If
    End Sub

    Private Sub TextBoxY1Max_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY1Max.TextChanged
        If Val(TextBoxY1Max.Text) > MinSeries(Chart2.Series(0)) Then

            Try
                ' Comparing text with a Double converts the text at run time, and text that cannot
                ' convert throws into the empty Catch. While the minimum is NaN the comparison is
                ' False, so no maximum is set.
                If TextBoxY1Max.Text > Chart2.ChartAreas(0).AxisY.Minimum Then
                    Chart2.ChartAreas(0).AxisY.Maximum = CcDbl(TextBoxY1Max.Text)
                End If
            Catch
            End Try
        Else
            Chart2.ChartAreas(0).AxisY.Maximum = Double.NaN
        End If

    End Sub

    ''' <summary>
    ''' Same rules as the primary axis, but for AxisY2 and Series(1). A minimum is applied only
    ''' while it is below the current AxisY2 maximum.
    ''' </summary>
    Private Sub TextBoxY2Min_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY2Min.TextChanged

        If Val(TextBoxY2Min.Text) < MaxSeries(Chart2.Series(1)) Then
            Try
                If TextBoxY2Min.Text < Chart2.ChartAreas(0).AxisY2.Maximum Then
                    Chart2.ChartAreas(0).AxisY2.Minimum = CcDbl(TextBoxY2Min.Text)
                End If
            Catch
            End Try
        Else
            Chart2.ChartAreas(0).AxisY2.Minimum = Double.NaN
        End If

    End Sub

    Private Sub TextBoxY2Max_TextChanged(sender As Object, e As EventArgs) Handles TextBoxY2Max.TextChanged


        If Val(TextBoxY2Max.Text) > MinSeries(Chart2.Series(1)) Then

            Try
                If TextBoxY2Max.Text > Chart2.ChartAreas(0).AxisY2.Minimum Then
                    Chart2.ChartAreas(0).AxisY2.Maximum = CcDbl(TextBoxY2Max.Text)
                End If
            Catch
            End Try
        Else
            Chart2.ChartAreas(0).AxisY2.Maximum = Double.NaN
        End If
    End Sub

    ''' <summary>
    ''' Scans the first Y value of every point. An empty series returns Double.MinValue.
    ''' </summary>
    Private Function MaxSeries(Mseries As System.Windows.Forms.DataVisualization.Charting.Series) As Double
        Dim dp As DataPoint
        Dim maxval As Double = Double.MinValue
        Dim dblValue As Double
        For Each dp In Mseries.Points
            dblValue = dp.YValues(0)
            If dblValue > maxval Then
                maxval = dblValue
            End If
        Next

        Return maxval
    End Function

    ''' <summary>
    ''' Returns Double.MaxValue for an empty series, so no typed maximum can exceed it and the
    ''' callers fall back to automatic scaling.
    ''' </summary>
    Private Function MinSeries(Mseries As System.Windows.Forms.DataVisualization.Charting.Series) As Double
        Dim minval As Double = Double.MaxValue
        For Each dp As DataPoint In Mseries.Points
            Dim dblValue As Double = dp.YValues(0)
            If dblValue < minval Then
                minval = dblValue
            End If
        Next

        Return minval
    End Function

    ''' <summary>
    ''' Mouse down shows the cursor readout labels, and mouse up hides them.
    ''' </summary>
    Private Sub MouseNumbersVisible(Vis As Boolean)

        LabelTemprpm.Visible = Vis
        LabelP1T.Visible = Vis
        LabelT1T.Visible = Vis
        LabelS0.Visible = Vis
        LabelS1.Visible = Vis
        LabelS2.Visible = Vis
        LabelLosses.Visible = Vis


    End Sub

    ''' <summary>
    ''' Setting NaN restores automatic scaling of the primary axis. Clearing the text boxes raises
    ''' their TextChanged handlers again after the reset.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles ButtonAuto1.Click
        Chart2.ChartAreas(0).AxisY.Minimum = Double.NaN
        Chart2.ChartAreas(0).AxisY.Maximum = Double.NaN
        TextBoxY1Min.Text = ""
        TextBoxY1Max.Text = ""
    End Sub

    Private Sub ButtonScaleOK_Click(sender As Object, e As EventArgs) Handles ButtonAuto2.Click

        Chart2.ChartAreas(0).AxisY2.Minimum = Double.NaN
        Chart2.ChartAreas(0).AxisY2.Maximum = Double.NaN
        TextBoxY2Min.Text = ""
        TextBoxY2Max.Text = ""
    End Sub

    ''' <summary>
    ''' Runs only during an active press while Ongoing is False.
    ''' </summary>
    Private Sub LineTimer_Tick(sender As Object, e As EventArgs) Handles LineTimer.Tick

        If Ongoing Then
            Exit Sub
        End If

        If Not (MousePressed) Then
            Exit Sub
        End If

        Chart1.UpdateCursor()
    End Sub

    ''' <summary>
    ''' Opens the key read-only only to test whether it exists, and closes it again.
    ''' </summary>
    Private Function SelviliaKeyExists() As Boolean
        Dim existKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", False)
        If existKey Is Nothing Then
            Return False
        End If
        existKey.Close()
        Return True
    End Function

    ''' <summary>
    ''' Every settings handler follows the same pattern: it creates the key if it is missing, then
    ''' opens it for writing and stores the value. Both branches do the same write. A NumericUpDown
    ''' value is a Decimal, which SetValue stores in its string form.
    ''' </summary>
    Private Sub FrictioncoeffNumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles FrictioncoeffNumericUpDown1.ValueChanged

        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim rKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)

            rKey.SetValue("FrictioncoeffCorrection", FrictioncoeffNumericUpDown1.Value)
            rKey.Close()
        Else
            Dim rKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)

            rKey.SetValue("FrictioncoeffCorrection", FrictioncoeffNumericUpDown1.Value)
            rKey.Close()
        End If

    End Sub

    ''' <summary>
    ''' Stores the pressure correction under BaroPressureCorrectionFactor, using the same
    ''' create-then-write pattern.
    ''' </summary>
    Private Sub BarocorrNumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles BarocorrNumericUpDown1.ValueChanged

        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim rKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)

            rKey.SetValue("BaroPressureCorrectionFactor", BarocorrNumericUpDown1.Value)
            rKey.Close()
        Else
            Dim rKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)

            rKey.SetValue("BaroPressureCorrectionFactor", BarocorrNumericUpDown1.Value)
            rKey.Close()
        End If


    End Sub

    ''' <summary>
    ''' Stores the temperature correction under WeatherTempCorrectionFactor.
    ''' </summary>
    Private Sub TempCorrNumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles TempCorrNumericUpDown1.ValueChanged

        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim rKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)

            rKey.SetValue("WeatherTempCorrectionFactor", TempCorrNumericUpDown1.Value)
            rKey.Close()
        Else
            Dim rKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)

            rKey.SetValue("WeatherTempCorrectionFactor", TempCorrNumericUpDown1.Value)
            rKey.Close()
        End If

    End Sub

    ''' <summary>
    ''' Stores the analog voltage correction under AnalogVoltageCorrection.
    ''' </summary>
    Private Sub AnalogVoltCorrNumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles AnalogVoltCorrNumericUpDown1.ValueChanged
        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
            Dim rKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)

            rKey.SetValue("AnalogVoltageCorrection", AnalogVoltCorrNumericUpDown1.Value)
            rKey.Close()
        Else
            Dim rKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)

            rKey.SetValue("AnalogVoltageCorrection", AnalogVoltCorrNumericUpDown1.Value)
            rKey.Close()
        End If

    End Sub

    ''' <summary>
    ''' Saves the displayed text of the chosen calibration under Analog1CalibrationSelection, then
    ''' shows or hides the two-point inputs to match.
    ''' </summary>
    Private Sub ComboBoxAnalog1CalibSel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAnalog1CalibSel.SelectedIndexChanged

        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()

            Dim rKey As Microsoft.Win32.RegistryKey =
                Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)

            rKey.SetValue("Analog1CalibrationSelection", ComboBoxAnalog1CalibSel.Text)
            rKey.Close()

        Else
            Dim rKey As Microsoft.Win32.RegistryKey =
                Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)

            rKey.SetValue("Analog1CalibrationSelection", ComboBoxAnalog1CalibSel.Text)
            rKey.Close()
        End If

        ' Only these two exact texts change visibility. Any other text leaves the inputs as they
        ' were.
        If ComboBoxAnalog1CalibSel.Text = "Manual 2 point calibration" Then

            Label80.Visible = True
            Label81.Visible = True

            TextBoxAnalog1V1.Visible = True
            TextBoxAnalog1V2.Visible = True
            TextBoxAnalog1C1.Visible = True
            TextBoxAnalog1C2.Visible = True
        ElseIf ComboBoxAnalog1CalibSel.Text = "Bosch Temp sensor" Then
            Label80.Visible = False
            Label81.Visible = False

            TextBoxAnalog1V1.Visible = False
            TextBoxAnalog1V2.Visible = False
            TextBoxAnalog1C1.Visible = False
            TextBoxAnalog1C2.Visible = False


        End If

    End Sub

    ''' <summary>
    ''' Same as the Analog1 handler, but for the second input and the value name
    ''' Analog2CalibrationSelection.
    ''' </summary>
    Private Sub ComboBoxAnalog2CalibSel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxAnalog2CalibSel.SelectedIndexChanged

        If Not SelviliaKeyExists() Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()

            Dim rKey As Microsoft.Win32.RegistryKey =
                Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)

            rKey.SetValue("Analog2CalibrationSelection", ComboBoxAnalog2CalibSel.Text)
            rKey.Close()

        Else
            Dim rKey As Microsoft.Win32.RegistryKey =
                Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Selvilia", True)

            rKey.SetValue("Analog2CalibrationSelection", ComboBoxAnalog2CalibSel.Text)
            rKey.Close()
        End If


        If ComboBoxAnalog2CalibSel.Text = "Manual 2 point calibration" Then

            Label82.Visible = True
            Label168.Visible = True

            TextBoxAnalog2V1.Visible = True
            TextBoxAnalog2V2.Visible = True
            TextBoxAnalog2C1.Visible = True
            TextBoxAnalog2C2.Visible = True

        ElseIf ComboBoxAnalog2CalibSel.Text = "Bosch Temp sensor" Then
            Label82.Visible = False
            Label168.Visible = False

            TextBoxAnalog2V1.Visible = False
            TextBoxAnalog2V2.Visible = False
            TextBoxAnalog2C1.Visible = False
            TextBoxAnalog2C2.Visible = False


        End If


    End Sub


End Class
