' Averages recorded torque over an RPM window for up to three test runs plotted on Chart1. It also
' computes an air-pressure and temperature correction factor for the selected standard, and opens
' and closes the PCAN CAN channel. ConnectTimer and the connect button both call
' PCANBasic.Initialize with the shared m_PcanHandle, m_Baudrate and m_HwType; on success they
' enable readTimer. Across these handlers, readTimer.Enabled serves as the connected flag. The
' disconnect handler resets every live-data display, uninitializes the channel and clears
' readTimer, which lets ConnectTimer's retry condition pass again.
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports Peak.Can.Basic
Imports System.Runtime.InteropServices
Imports TPCANHandle = System.UInt16
Imports System.Deployment.Application
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Results go to LabelAnalyzeTorque1 to 3, one per test. Each test is gated on the point count
    ''' of series 0, 4 or 8, but its RPM and torque points are read from series 2, 6 or 10. A failed
    ''' range check clears all three labels and shows a message.
    ''' </summary>
    Public Function CalcAVGTorgue(ByVal fromRPM As Integer, toRPM As Integer) As Decimal
        Dim SumOfPointsY As Double
        Dim SumOfPointsY2 As Double
        Dim SumOfPointsY3 As Double
        Dim HighestPoint1 As Double = 0
        Dim HighestPoint2 As Double = 0
        Dim HighestPoint3 As Double = 0
        Dim Position1 As Integer
        Dim Position2 As Integer
        Dim FromPos1 As Integer
        Dim ToPos1 As Integer
        Dim FromPos2 As Integer
        Dim ToPos2 As Integer
        Dim FromPos3 As Integer
        Dim ToPos3 As Integer
        Dim I As Integer
        Dim e As Integer
        Dim e2 As Integer
        Dim e3 As Integer


        ' Fewer than three points in series 0 leaves only test 1 at "---" and moves on to test 2.
        If Chart1.Series.Item(0).Points.Count > 2 Then 'Check for have to be graphed more than two data points
            ' Scans every point for the largest X (RPM), starting from 0, because the upper bound
            ' is checked against the maximum rather than the last point.
            For I = 0 To Chart1.Series.Item(2).Points.Count - 1
                If Chart1.Series.Item(2).Points(I).XValue > HighestPoint1 Then
                    HighestPoint1 = Chart1.Series.Item(2).Points(I).XValue
                End If
            Next

            ' Exit Function here also skips tests 2 and 3, so no label keeps a partial result.
            If HighestPoint1 < toRPM Then
                LabelAnalyzeTorque1.Text = "---"
                LabelAnalyzeTorque2.Text = "---"
                LabelAnalyzeTorque3.Text = "---"
                MsgBox("To RPM value is not in the limit for test 1", 0 + 64 + 0, "Cynotra Monitor Information")
                Exit Function
            Else
                'Do nothing
            End If

            ' Only the first point is compared with fromRPM, so the lower bound assumes the series
            ' starts at its lowest RPM.
            If Chart1.Series.Item(2).Points(0).XValue > fromRPM Then
                LabelAnalyzeTorque1.Text = "---"
                LabelAnalyzeTorque2.Text = "---"
                LabelAnalyzeTorque3.Text = "---"
                MsgBox("From RPM value is not in the limit for test 1", 0 + 64 + 0, "Cynotra Monitor Information")
                Exit Function
            Else
                'Do nothing
            End If

            ' Linear search that stops at the first index whose RPM is at least fromRPM. Example:
            ' RPMs 1000, 1500, 2000, 2500, 3000 with fromRPM 1500 gives Position1 = 1.
            For Position1 = 0 To Chart1.Series.Item(2).Points.Count - 1
                If Chart1.Series.Item(2).Points(Position1).XValue < fromRPM Then
                    'Do nothing
                Else
                    Exit For
                End If
            Next

            ' Same search for toRPM. With toRPM 2600 in the example it stops at index 4 (3000), so
            ' the window ends at the first point at or above toRPM and can overshoot it.
            For Position2 = 0 To Chart1.Series.Item(2).Points.Count - 1
                If Chart1.Series.Item(2).Points(Position2).XValue < toRPM Then
                    'Do nothing
                Else
                    Exit For
                End If
            Next

            FromPos1 = Position1
            ToPos1 = Position2

            ' The window is inclusive at both ends. In the example it sums the torque values of
            ' indexes 1 to 4.
            For e = FromPos1 To ToPos1
                SumOfPointsY = SumOfPointsY + Chart1.Series.Item(2).Points(e).YValues(0)
            Next

            ' Divides by the inclusive point count, 4 in the example, turning the sum into a mean.
            SumOfPointsY = SumOfPointsY / ((ToPos1 - FromPos1) + 1)

            ' Shows the mean rounded to no decimal places.
            LabelAnalyzeTorque1.Text = FormatNumber(CcDbl(SumOfPointsY), 0)
        Else
            LabelAnalyzeTorque1.Text = "---"
        End If

        ' Test 2 repeats test 1's steps, gated on series 4 and reading series 6.
        If Chart1.Series.Item(4).Points.Count > 2 Then 'Check for have to be graphed more than two data points
            For I = 0 To Chart1.Series.Item(6).Points.Count - 1
                If Chart1.Series.Item(6).Points(I).XValue > HighestPoint2 Then
                    HighestPoint2 = Chart1.Series.Item(6).Points(I).XValue
                End If
            Next

            ' Aborting here also overwrites the test 1 result already shown.
            If HighestPoint2 < toRPM Then
                LabelAnalyzeTorque1.Text = "---"
                LabelAnalyzeTorque2.Text = "---"
                LabelAnalyzeTorque3.Text = "---"
                MsgBox("To RPM value is not in the limit for test 2", 0 + 64 + 0, "Cynotra Monitor Information")
                Exit Function
            Else
                'Do nothing
            End If

            If Chart1.Series.Item(6).Points(0).XValue > fromRPM Then
                LabelAnalyzeTorque1.Text = "---"
                LabelAnalyzeTorque2.Text = "---"
                LabelAnalyzeTorque3.Text = "---"
                MsgBox("From RPM value is not in the limit for test 2", 0 + 64 + 0, "Cynotra Monitor Information")
                Exit Function
            Else
                'Do nothing
            End If

            For Position1 = 0 To Chart1.Series.Item(6).Points.Count - 1
                If Chart1.Series.Item(6).Points(Position1).XValue < fromRPM Then
                    'Do nothing
                Else
                    Exit For
                End If
            Next

            For Position2 = 0 To Chart1.Series.Item(6).Points.Count - 1
                If Chart1.Series.Item(6).Points(Position2).XValue < toRPM Then
                    'Do nothing
                Else
                    Exit For
                End If
            Next

            FromPos2 = Position1
            ToPos2 = Position2

            For e2 = FromPos2 To ToPos2
                SumOfPointsY2 = SumOfPointsY2 + Chart1.Series.Item(6).Points(e2).YValues(0)
            Next

            SumOfPointsY2 = SumOfPointsY2 / ((ToPos2 - FromPos2) + 1)

            LabelAnalyzeTorque2.Text = FormatNumber(CcDbl(SumOfPointsY2), 0)
        Else
            LabelAnalyzeTorque2.Text = "---"
        End If

        ' Test 3 is gated on series 8 and reads series 10. It uses an ElseIf chain instead of Exit
        ' Function, which has the same effect because nothing follows it.
        If Chart1.Series.Item(8).Points.Count > 2 Then 'Check for have to be graphed more than two data points
            For I = 0 To Chart1.Series.Item(10).Points.Count - 1
                If Chart1.Series.Item(10).Points(I).XValue > HighestPoint3 Then
                    HighestPoint3 = Chart1.Series.Item(10).Points(I).XValue
                End If
            Next

            ' As with tests 1 and 2, a failure clears all three labels, including results written
            ' for earlier tests.
            If HighestPoint3 < toRPM Then
                LabelAnalyzeTorque1.Text = "---"
                LabelAnalyzeTorque2.Text = "---"
                LabelAnalyzeTorque3.Text = "---"
                MsgBox("To RPM value is not in the limit for test 3", 0 + 64 + 0, "Cynotra Monitor Information")
            ElseIf Chart1.Series.Item(10).Points(0).XValue > fromRPM Then
                LabelAnalyzeTorque1.Text = "---"
                LabelAnalyzeTorque2.Text = "---"
                LabelAnalyzeTorque3.Text = "---"
                MsgBox("From RPM value is not in the limit for test 3", 0 + 64 + 0, "Cynotra Monitor Information")
            Else
                For Position1 = 0 To Chart1.Series.Item(10).Points.Count - 1
                    If Chart1.Series.Item(10).Points(Position1).XValue < fromRPM Then
                        'Do nothing
                    Else
                        Exit For
                    End If
                Next

                For Position2 = 0 To Chart1.Series.Item(10).Points.Count - 1
                    If Chart1.Series.Item(10).Points(Position2).XValue < toRPM Then
                        'Do nothing
                    Else
                        Exit For
                    End If
                Next

                FromPos3 = Position1
                ToPos3 = Position2

                For e3 = FromPos3 To ToPos3
                    SumOfPointsY3 = SumOfPointsY3 + Chart1.Series.Item(10).Points(e3).YValues(0)
                Next

                SumOfPointsY3 = SumOfPointsY3 / ((ToPos3 - FromPos3) + 1)

                LabelAnalyzeTorque3.Text = FormatNumber(CcDbl(SumOfPointsY3), 0)
            End If
        Else
            LabelAnalyzeTorque3.Text = "---"
        End If

    End Function

    ''' <summary>
    ''' Returns a multiplier of the form (reference pressure / AirPressure) × ((273 + Temperature) /
    ''' reference temperature) ^ exponent. Temperature is therefore taken in °C and raised to
    ''' kelvin, and AirPressure must be in the same unit as the 1013 or 990 constant. A selection
    ''' matching none of the four strings falls through and returns 0, the Double default.
    ''' </summary>
    Public Function PowerCorrection(AirPressure As Double, Temperature As Double) As Double
        If ComboBoxStandardSel.SelectedItem = "DIN 70020" Then
            ' Example: 950 and 30 °C give 1013/950 ≈ 1.0663 times (303/293)^0.5 ≈ 1.0169, about
            ' 1.084. At 1013 and 20 °C the factor is exactly 1.
            Return ((1013 / AirPressure) * ((273 + Temperature) / 293) ^ 0.5)
        ElseIf ComboBoxStandardSel.SelectedItem = "EWG 80/1269 - Gasoline naturally aspirated" Then
            Return ((990 / AirPressure) * ((273 + Temperature) / 298) ^ 0.5)
        ElseIf ComboBoxStandardSel.SelectedItem = "EWG 80/1269 - Diesel naturally aspirated" Then
            ' Same references as the gasoline case but with a 0.7 exponent, so temperature weighs
            ' more heavily.
            Return ((990 / AirPressure) * ((273 + Temperature) / 298) ^ 0.7)
        ElseIf ComboBoxStandardSel.SelectedItem = "EWG 80/1269 - Turbo charged" Then
            ' A factor of 1 leaves turbo-charged results uncorrected.
            Return (1)
        End If
    End Function

    ''' <summary>
    ''' Retries the connection on each tick only while the channel reports a non-OK status and
    ''' reading is off. Because And (not AndAlso) is used, GetStatus is called even when readTimer
    ''' is already running.
    ''' </summary>
    Private Sub ConnectTimer_Tick(sender As Object, e As EventArgs) Handles ConnectTimer.Tick
        Dim stsResult As TPCANStatus
        If ((PCANBasic.GetStatus(m_PcanHandle) <> TPCANStatus.PCAN_ERROR_OK) And (readTimer.Enabled = False)) Then
            ' The 100 and 3 are passed as PCANBasic's I/O port and interrupt arguments.
            stsResult = PCANBasic.Initialize(m_PcanHandle, m_Baudrate, m_HwType, 100, 3)
            If (stsResult <> TPCANStatus.PCAN_ERROR_OK) Then
                ' PCAN_ERROR_CAUTION is treated as a usable connection. Any other error just ends
                ' this tick, and the next tick tries again.
                If (stsResult <> TPCANStatus.PCAN_ERROR_CAUTION) Then
                    Exit Sub
                Else
                    readTimer.Enabled = True
                    Connect()
                End If
            Else
                readTimer.Enabled = True
                Connect()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the timer, this ignores readTimer's state. If the channel already reports OK it only
    ''' enables reading and updates the caption, without re-initializing.
    ''' </summary>
    Private Sub ConnectButton_Click(sender As Object, e As EventArgs) Handles connectButton.Click
        Dim result As TPCANStatus
        If (PCANBasic.GetStatus(m_PcanHandle) <> TPCANStatus.PCAN_ERROR_OK) Then
            result = PCANBasic.Initialize(m_PcanHandle, m_Baudrate, m_HwType, 100, 3)
            If (result <> TPCANStatus.PCAN_ERROR_OK) Then
                ' Any error other than a caution leaves readTimer off and the caption unchanged,
                ' with no message to the user.
                If (result <> TPCANStatus.PCAN_ERROR_CAUTION) Then
                    Exit Sub
                Else
                    readTimer.Enabled = True
                    Connect()
                End If
            Else
                readTimer.Enabled = True
                Connect()
                Exit Sub
            End If
        Else
            readTimer.Enabled = True
            Connect()
        End If
    End Sub

    ''' <summary>
    ''' Only updates the window caption. Actually reading frames is left to readTimer, which the
    ''' callers enable just before this call.
    ''' </summary>
    Private Sub Connect()
        Me.Text = "Selvilia Monitor - Status: Trying to connect"
    End Sub

    ''' <summary>
    ''' The displays are reset before the channel is released. Clearing readTimer afterwards stops
    ''' further reads and re-arms ConnectTimer's retry condition if that timer is running.
    ''' </summary>
    Private Sub DisconnectButton_Click(sender As Object, e As EventArgs) Handles disconnectButton.Click
        Me.Text = "Selvilia Monitor - Status: Trying to connect"
        ButtonRealTime.Text = "SELVILIA IS NOT CONNECTED TO DYNO"
        ButtonRealTime.BackColor = Color.DimGray
        LabelTotalPower.Text = "---"
        LabelTotalTorque.Text = "---"
        ProgressBarDuty1L.Value = 0
        ProgressBarDuty1R.Value = 0
        ProgressBarDuty2L.Value = 0
        ProgressBarDuty2R.Value = 0
        LabelRPM1L.Text = "Real Time RPM Value = ---"
        LabelRPM1R.Text = "Real Time RPM Value = ---"
        LabelRPM2L.Text = "Real Time RPM Value = ---"
        LabelRPM2R.Text = "Real Time RPM Value = ---"
        LabelLoadCell1L.Text = "Real Time Load Cell Raw Value = ---"
        LabelLoadCell1R.Text = "Real Time Load Cell Raw Value = ---"
        LabelLoadCell2L.Text = "Real Time Load Cell Raw Value = ---"
        LabelLoadCell2R.Text = "Real Time Load Cell Raw Value = ---"
        LabelTorque1L.Text = "Real Time Torque Value = ---"
        LabelTorque1R.Text = "Real Time Torque Value = ---"
        LabelTorque2L.Text = "Real Time Torque Value = ---"
        LabelTorque2R.Text = "Real Time Torque Value = ---"
        LabelBrakeDuty1L.Text = "Real Time Brake Duty Value = ---"
        LabelBrakeDuty1R.Text = "Real Time Brake Duty Value = ---"
        LabelBrakeDuty2L.Text = "Real Time Brake Duty Value = ---"
        LabelBrakeDuty2R.Text = "Real Time Brake Duty Value = ---"
        LabelBrakeTemp1L.Text = "Real Time Brake Temperature Value = ---"
        LabelBrakeTemp1R.Text = "Real Time Brake Temperature Value = ---"
        LabelBrakeTemp2L.Text = "Real Time Brake Temperature Value = ---"
        LabelBrakeTemp2R.Text = "Real Time Brake Temperature Value = ---"
        LabelDynamic1L.Text = "Real Time Dynamic Torque Value = ---"
        LabelDynamic1R.Text = "Real Time Dynamic Torque Value = ---"
        LabelDynamic2L.Text = "Real Time Dynamic Torque Value = ---"
        LabelDynamic2R.Text = "Real Time Dynamic Torque Value = ---"
        LabelAirTemp.Text = "No RX"
        LabelBaroPress.Text = "No RX"
        LabelHumidity.Text = "No RX"
        LabelCarbonMono.Text = "No RX"
        LabelPVal.Text = "No RX"
        LabelPGain.Text = "No RX"
        LabelIVal.Text = "No RX"
        LabelIGain.Text = "No RX"
        LabelDVal.Text = "No RX"
        LabelDGain.Text = "No RX"
        LabelBrakeTarget.Text = "No RX"
        LabelBrakeLimiter.Text = "No RX"
        LabelBrakeRamp.Text = "No RX"
        LabelBrakeOn.Text = "No RX"
        LabelBrakeManual.Text = "No RX"
        LabelEngineRPM.Text = "No RX"
        LabelAnalog1.Text = "No RX"
        LabelAnalog2.Text = "No RX"
        LabelAnalog3.Text = "No RX"
        LabelAnalog4.Text = "No RX"
        LabelAnalog5.Text = "No RX"
        LabelAnalog6.Text = "No RX"
        LabelAnalog7.Text = "No RX"
        LabelAnalog8.Text = "No RX"
        LabelResistive1.Text = "No RX"
        LabelResistive2.Text = "No RX"
        LabelDigital1.Text = "No RX"
        LabelDigital2.Text = "No RX"
        LabelEGT1.Text = "No RX"
        LabelEGT2.Text = "No RX"
        LabelEGT3.Text = "No RX"
        LabelEGT4.Text = "No RX"
        LabelEGT5.Text = "No RX"
        LabelEGT6.Text = "No RX"
        LabelEGT7.Text = "No RX"
        LabelEGT8.Text = "No RX"
        LabelECURPM.Text = "No RX"
        LabelECUTPS.Text = "No RX"
        LabelECUWaterTemp.Text = "No RX"
        LabelECUAirTemp.Text = "No RX"
        LabelECUAdvance.Text = "No RX"
        LabelECUInjection.Text = "No RX"
        LabelRX.Text = "RX Message: No RX"
        LabelTX.Text = "TX Message: No TX"
        Analog1ConvLabel.Text = "Converted Value = ---"
        Analog2ConvLabel.Text = "Converted Value = ---"
        Analog3ConvLabel.Text = "Converted Value = ---"
        Analog4ConvLabel.Text = "Converted Value = ---"
        LabelTopLeft.Text = "---"
        LabelLowerLeft.Text = "---"
        LabelTopRight.Text = "---"
        LabelLowerRight.Text = "---"
        LabelRPMChannel.Text = "Calculated Real-time RPM: ---"
        LabelExternalRPMChannel.Text = " Measured Real-time RPM: ---"
        LabelRPMRealTime.Text = "---"
        ' The gauge charts are reset by setting Y on existing points rather than clearing them.
        ' This relies on ChartRPM having at least three points and ChartHub at least four in
        ' series 0, otherwise the indexing throws.
        ChartRPM.Series(0).Points(1).SetValueY(0)
        ChartRPM.Series(0).Points(2).SetValueY(240)
        LabelMathResult1.Text = "Math Value After Formula = ---"
        LabelMathResult2.Text = "Math Value After Formula = ---"
        LabelMathResult3.Text = "Math Value After Formula = ---"
        LabelMathResult4.Text = "Math Value After Formula = ---"
        LabelMathResult5.Text = "Math Value After Formula = ---"
        LabelMathResult6.Text = "Math Value After Formula = ---"

        LabelAllDataEXTRPMData.Text = "---"
        LabelAllDataL1RPMVal.Text = "---"
        LabelAllDataR1RPMVal.Text = "---"
        LabelAllDataL2RPMVal.Text = "---"
        LabelAllDataR2RPMVal.Text = "---"
        LabelAllDataLambda1Val.Text = "---"
        LabelAllDataLambda2Val.Text = "---"
        LabelAllDataLambda3Val.Text = "---"
        LabelAllDataLambda4Val.Text = "---"
        LabelAllDataLambda5Val.Text = "---"
        LabelAllDataLambda6Val.Text = "---"
        LabelAllDataLambda7Val.Text = "---"
        LabelAllDataLambda8Val.Text = "---"
        LabelAllDataLambda9Val.Text = "---"
        LabelAllDataLambda10Val.Text = "---"
        LabelAllDataLambda11Val.Text = "---"
        LabelAllDataLambda12Val.Text = "---"
        LabelAllDataKnock1Data.Text = "---"
        LabelAllDataKnock2Data.Text = "---"
        LabelAllDataKnock13Data.Text = "---"
        LabelAllDataKnock14Data.Text = "---"
        LabelAllDataKnock3Data.Text = "---"
        LabelAllDataKnock4Data.Text = "---"
        LabelAllDataKnock5Data.Text = "---"
        LabelAllDataKnock6Data.Text = "---"
        LabelAllDataKnock7Data.Text = "---"
        LabelAllDataKnock8Data.Text = "---"
        LabelAllDataKnock9Data.Text = "---"
        LabelAllDataKnock10Data.Text = "---"
        LabelAllDataKnock11Data.Text = "---"
        LabelAllDataKnock12Data.Text = "---"
        LabelHubRealTime.Text = "---"
        ' ChartHub uses one more point than ChartRPM, so points 1 to 3 are set here.
        ChartHub.Series(0).Points(1).SetValueY(0)
        ChartHub.Series(0).Points(2).SetValueY(0)
        ChartHub.Series(0).Points(3).SetValueY(240)

        ' The handle is released even if Initialize never succeeded. The status checks in the
        ' connect paths then see a non-OK state and initialize it again.
        PCANBasic.Uninitialize(m_PcanHandle)
        readTimer.Enabled = False
        ' Re-enables connecting and blocks saving, since no live data is arriving after
        ' disconnect.
        connectButton.Enabled = True
        disconnectButton.Enabled = False
        ButtonSaveDatafile.Enabled = False

    End Sub

End Class
