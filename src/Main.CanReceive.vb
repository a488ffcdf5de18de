' Drains the CAN adapter's receive queue on each timer tick, decoding frames by their identifier
' into form-level fields and labels, and writes setting frames back when the values the device
' reports differ from what the user entered. Frames depend on one another through those fields:
' 0x6FE and 0x6FF supply the hub time deltas that the 0x700 hub-speed frame uses for dynamic
' torque, and the 0x701 load-cell frame combines those speeds, the 0x714 analog voltages and the
' ramp state set by 0x710 into total torque, power, display tiles and recorded test points. A tick
' counter that only the 0x6FE frame clears blanks the display and releases the adapter when that
' frame stops arriving. While a test runs, each 0x701 frame adds a power point tagged with a
' snapshot of the decoded values, and smoothed power and torque curves are built from the newest
' eleven points.
Imports Peak.Can.Basic
Imports System.Threading
Imports System.IO
Imports System.IO.Ports
Imports System.Math
Imports Peak.Can.Basic.BasicUSBScanner
Imports Peak.Can.Basic.BasicPCANChannelScanner
Imports System.Drawing.Drawing2D
Imports System.Deployment.Application

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Read loop keeps going until the adapter returns anything other than success, so one tick
    ''' handles the frames queued since the previous tick, unless an error ends it first. A busy bus
    ''' therefore makes a single tick longer.
    ''' </summary>
    Private Sub ReadTimer_Tick(sender As Object, e As EventArgs) Handles readTimer.Tick
        ' Any runtime error jumps to endGoTo and ends the whole tick silently. The rest of the
        ' current frame's handling is skipped. Frames still queued in the adapter are left for the
        ' next tick.
        On Error GoTo endGoTo
        ' CANMsg serves as the receive buffer, and some branches replace it with an outgoing
        ' frame. By then the Select Case has already chosen its branch, and the next Read
        ' overwrites the buffer.
        Dim CANMsg As TPCANMsg
        CANMsg = New TPCANMsg
        Dim CANTimeStamp As TPCANTimestamp
        ' SubTimerResult is scratch storage that holds several unrelated values in turn: the
        ' summed brake torque, each converted analog reading, the index of the newest chart point
        ' and the raw external RPM count. A new use must not expect a value left over from an
        ' earlier step. RampTimerResult is a local, so it starts at 0 on each tick and only
        ' carries a value from one frame to the next within the same tick.
        Dim SubTimerResult As Double
        Dim RampTimerResult As Double
        ' These two hold the slope and offset of whichever two-point calibration is being applied.
        ' They are recomputed right before each use, for the load cells and the analog channels
        ' alike.
        Dim LoadCellParamEntry As Double
        Dim LoadCellParamConstant As Double
        Dim Text As String
        ' disconnectTimer counts ticks since the last 0x6FE frame. In this handler only that frame
        ' and the reset below clear it. Once it exceeds 50, the block below blanks the readouts,
        ' releases the adapter and stops this timer.
        disconnectTimer = disconnectTimer + 1
        If disconnectTimer > 50 Then
            disconnectTimer = 0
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
            LabelTopLeft.Text = "---"
            LabelLowerLeft.Text = "---"
            LabelTopRight.Text = "---"
            LabelLowerRight.Text = "---"
            LabelRPMChannel.Text = "Calculated Real-time RPM: ---"
            LabelExternalRPMChannel.Text = "Measured Real-time RPM: ---"
            LabelRPMRealTime.Text = "---"
            ' The engine gauge splits 240 units between point 1, the filled part, and point 2, the
            ' remainder. Setting them to 0 and 240 shows an empty gauge.
            ChartRPM.Series(0).Points.Item(1).SetValueY(0)
            ChartRPM.Series(0).Points.Item(2).SetValueY(240)

            LabelHubRealTime.Text = "---"
            ' The hub gauge uses three points: the slower hub, the gap up to the faster hub, and
            ' the remainder. 0, 0 and 240 show it empty.
            ChartHub.Series(0).Points.Item(1).SetValueY(0)
            ChartHub.Series(0).Points.Item(2).SetValueY(0)
            ChartHub.Series(0).Points.Item(3).SetValueY(240)

            ' Release device PCAN
            PCANBasic.Uninitialize(m_PcanHandle)
            ' With the timer off and the connect button enabled again, no further ticks run until
            ' the timer is enabled again.
            readTimer.Enabled = False
            connectButton.Enabled = True
            disconnectButton.Enabled = False
            ButtonSaveDatafile.Enabled = False
        End If
        While (PCANBasic.Read(&H51, CANMsg, CANTimeStamp) = TPCANStatus.PCAN_ERROR_OK)
            If &H6FF <= CANMsg.ID <= &H759 Then
                ' Any frame reaching this point puts the buttons back into the connected state.
                ' The ready banner replaces the not-connected text only while that text is still
                ' showing, so the banner of a running test is left alone.
                connectButton.Enabled = False
                disconnectButton.Enabled = True
                If ButtonRealTime.Text = "SELVILIA IS NOT CONNECTED TO DYNO" Then
                    ButtonRealTime.Text = "READY FOR TEST - PRESS F8 TO START"
                    ButtonRealTime.BackColor = Color.Lime
                    Ongoing = False
                End If
                ' The title is rebuilt for each frame from ChipID and the versions filled in by
                ' the 0x740 and 0x741 frames, so it shows whatever those fields hold until those
                ' frames arrive. ProVersion is tested before StdVersion, so the pro suffix wins if
                ' both flags are set.
                Text = "Selvilia Monitor - Status: Connected with device n°"
                Text &= ChipID
                Text &= ", HW v"
                Text &= HWVersion
                Text &= ", FW v"
                Text &= SWVersion
                If ProVersion Then
                    Text &= " - PRO version"
                ElseIf StdVersion Then
                    Text &= " - Standard Version"
                Else
                    Text &= " - Licence Key Missing! Demo Mode - File Save Disabled "
                End If

                Me.Text = Text
                ' Extended identifiers are printed as eight hex digits and standard ones as three,
                ' to fit their 29-bit and 11-bit ranges.
                If CANMsg.MSGTYPE <> TPCANMessageType.PCAN_MESSAGE_STANDARD Then
                    Text = "Rx: EXT-0x" & String.Format("{0:X8}", CANMsg.ID)
                Else
                    Text = "Rx: STD-0x" & String.Format("{0:X3}", CANMsg.ID)
                End If

                Dim I As Integer, i2 As Integer
                ' Datos
                If CANMsg.LEN > 8 Then
                    i2 = 7
                Else
                    i2 = CANMsg.LEN - 1
                End If

                For I = 0 To i2
                    Text = Text & "-"
                    Text = Text & String.Format("{0:X2}", CANMsg.DATA(I))
                Next I
                LabelRX.Text = Text
                ' Cases are tried in order and the first match wins. This matters for the three
                ' cases keyed on the configurable base ID near the end: they never see a frame
                ' whose identifier matches a fixed case above them.
                Select Case CANMsg.ID
                    Case &H6FE
                        ' Only this frame resets disconnectTimer, so it alone keeps the connection
                        ' from timing out.
                        disconnectTimer = 0
                        Timer1LOld = Timer1L
                        Timer1ROld = Timer1R
                        ' Each half of the frame is a 32-bit big-endian counter, bytes 0-3 for the
                        ' left hub and 4-7 for the right. Dividing by 42000 gives the scale that
                        ' the ramp code treats as milliseconds. Example: bytes 00 01 48 20 are
                        ' 84000 counts, giving 2.0.
                        Timer1L = (CANMsg.DATA(0) * 256 ^ 3 + CANMsg.DATA(1) * 256 ^ 2 + CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 42000
                        Timer1R = (CANMsg.DATA(4) * 256 ^ 3 + CANMsg.DATA(5) * 256 ^ 2 + CANMsg.DATA(6) * 256 + CANMsg.DATA(7)) / 42000
                        ' The delta since the previous frame feeds dynamic torque and ramp time.
                        ' When the counter has wrapped, the full span 256^4 / 42000 (about
                        ' 102261.13) is added back: old 102260.0 and new 1.0 give 102261.13 -
                        ' 102260.0 + 1.0 = 2.13. Equal readings also take the wrap branch and
                        ' yield a full span.
                        If Timer1L > Timer1LOld Then
                            Timer1LSub = Timer1L - Timer1LOld
                        Else
                            Timer1LSub = 256 ^ 4 / 42000 - Timer1LOld + Timer1L
                        End If
                        If Timer1R > Timer1ROld Then
                            Timer1RSub = Timer1R - Timer1ROld
                        Else
                            Timer1RSub = 256 ^ 4 / 42000 - Timer1ROld + Timer1R
                        End If
                    Case &H6FF
                        ' The second axle uses the same decoding and wrap handling. Unlike 0x6FE,
                        ' this frame does not clear disconnectTimer.
                        Timer2LOld = Timer2L
                        Timer2ROld = Timer2R
                        Timer2L = (CANMsg.DATA(0) * 256 ^ 3 + CANMsg.DATA(1) * 256 ^ 2 + CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 42000
                        Timer2R = (CANMsg.DATA(4) * 256 ^ 3 + CANMsg.DATA(5) * 256 ^ 2 + CANMsg.DATA(6) * 256 + CANMsg.DATA(7)) / 42000
                        If Timer2L > Timer2LOld Then
                            Timer2LSub = Timer2L - Timer2LOld
                        Else
                            Timer2LSub = 256 ^ 4 / 42000 - Timer2LOld + Timer2L
                        End If
                        If Timer2R > Timer2ROld Then
                            Timer2RSub = Timer2R - Timer2ROld
                        Else
                            Timer2RSub = 256 ^ 4 / 42000 - Timer2ROld + Timer2R
                        End If
                    Case &H700
                        ' Each hub speed is a 16-bit big-endian value in tenths. Bytes 0-1, 2-3,
                        ' 4-5 and 6-7 belong to hubs 1L, 1R, 2L and 2R. Example: bytes 13 88 are
                        ' 5000, giving 500.0 rpm.
                        RPM1L = (CANMsg.DATA(0) * 256 + CANMsg.DATA(1)) / 10
                        Text = "Real Time RPM Value = "
                        Text &= RPM1L
                        Text &= " rpm"
                        LabelRPM1L.Text = Text

                        RPM1R = (CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 10
                        Text = "Real Time RPM Value = "
                        Text &= RPM1R
                        Text &= " rpm"
                        LabelRPM1R.Text = Text

                        RPM2L = (CANMsg.DATA(4) * 256 + CANMsg.DATA(5)) / 10
                        Text = "Real Time RPM Value = "
                        Text &= RPM2L
                        Text &= " rpm"
                        LabelRPM2L.Text = Text

                        RPM2R = (CANMsg.DATA(6) * 256 + CANMsg.DATA(7)) / 10
                        Text = "Real Time RPM Value = "
                        Text &= RPM2R
                        Text &= " rpm"
                        LabelRPM2R.Text = Text
                        ' VehicleSpeed reads RPMAverage before it is recomputed further down, so
                        ' it reflects the previous 0x700 frame. 2π·60/1000 times the radius in
                        ' metres times rpm gives km/h, which the ramp step divides by 3.6.
                        ' Example: 300 mm at 500 rpm gives 0.37699 × 0.3 × 500 ≈ 56.5, formatted
                        ' with no decimals as 57.
                        VehicleSpeed = FormatNumber((2 * PI * 60 / 1000) * (TireRadiusNumericUpDown4.Value / 1000) * RPMAverage, 0)
                        ' Only turning hubs count toward the average, so a stopped or unfitted hub
                        ' does not pull it down: 100, 102, 0 and 0 rpm give 202 / 2 = 101. When no
                        ' hub turns, the count falls back to hubs reading positive torque from the
                        ' last 0x701 frame. The sum is then 0, and if no hub reads torque either,
                        ' the divisor is held at 1 so the average is 0.
                        UsedHubs = 0
                        'Figure out connected hubs
                        If RPM1L > 0 Then UsedHubs += 1
                        If RPM1R > 0 Then UsedHubs += 1
                        If RPM2L > 0 Then UsedHubs += 1
                        If RPM2R > 0 Then UsedHubs += 1
                        HubsWithTorque = 0
                        If BrakeTorque1L > 0 Then HubsWithTorque += 1
                        If BrakeTorque1R > 0 Then HubsWithTorque += 1
                        If BrakeTorque2L > 0 Then HubsWithTorque += 1
                        If BrakeTorque2R > 0 Then HubsWithTorque += 1
                        If UsedHubs < 1 Then
                            UsedHubs = HubsWithTorque
                        End If
                        RPMAverage = (RPM1L + RPM1R + RPM2L + RPM2R) / Math.Max(UsedHubs, 1)
                        ' RatioTempValue scales the average hub speed up to engine speed. The same
                        ' factor divides total torque in the 0x701 frame, so torque is also
                        ' referred to the engine side. Example: ratio 2 and a 3000 rpm hub average
                        ' show 6000.
                        EngineRPM = RatioTempValue * RPMAverage
                        LabelRPMRealTime.Text = Format(EngineRPM, "#0")
                        LabelRPMChannel.Text = "Calculated Real-time RPM: " & Format(EngineRPM, "#0")
                        ' Dynamic torque is inertia times angular acceleration. The rpm change is
                        ' divided by the time delta in ms and multiplied by 104.71975512 (2π/60 ×
                        ' 1000) to give rad/s². Example: inertia 2 and a rise from 500 to 510 rpm
                        ' over 100 ms give 2 × 10 × 104.72 / 100 ≈ 20.9 Nm. The old speed is
                        ' stored only when the inertia text is numeric, so a blank box also
                        ' freezes that hub's baseline.
                        If IsNumeric(TextBoxInertia1L.Text) Then
                            DynamicTorque1L = CcDbl(TextBoxInertia1L.Text) * (RPM1L - RPM1LOld) * 104.71975512 / Timer1LSub
                            LabelDynamic1L.Text = "Real Time Dynamic Torque Value = " & Format(DynamicTorque1L, "#0.0") & " Nm"
                            RPM1LOld = RPM1L
                        End If
                        If IsNumeric(TextBoxInertia1R.Text) Then
                            DynamicTorque1R = CcDbl(TextBoxInertia1R.Text) * (RPM1R - RPM1ROld) * 104.71975512 / Timer1RSub
                            LabelDynamic1R.Text = "Real Time Dynamic Torque Value = " & Format(DynamicTorque1R, "#0.0") & " Nm"
                            RPM1ROld = RPM1R
                        End If
                        If IsNumeric(TextBoxInertia2L.Text) Then
                            DynamicTorque2L = CcDbl(TextBoxInertia2L.Text) * (RPM2L - RPM2LOld) * 104.71975512 / Timer2LSub
                            LabelDynamic2L.Text = "Real Time Dynamic Torque Value = " & Format(DynamicTorque2L, "#0.0") & " Nm"
                            RPM2LOld = RPM2L
                        End If
                        If IsNumeric(TextBoxInertia2R.Text) Then
                            DynamicTorque2R = CcDbl(TextBoxInertia2R.Text) * (RPM2R - RPM2ROld) * 104.71975512 / Timer2RSub
                            LabelDynamic2R.Text = "Real Time Dynamic Torque Value = " & Format(DynamicTorque2R, "#0.0") & " Nm"
                            RPM2ROld = RPM2R
                        End If
                        'Engine RPM
                        Select Case EngineRPM
                            Case Is < 0.9 * CcDbl(TextBoxEngineMaxRPM.Text)
                                ChartRPM.Series(0).Points.Item(1).SetValueY(EngineRPM / CcDbl(TextBoxEngineMaxRPM.Text) * 240)
                                ChartRPM.Series(0).Points.Item(2).SetValueY(240 - (EngineRPM / CcDbl(TextBoxEngineMaxRPM.Text) * 240))
                                ChartRPM.Series(0).Points.Item(1).Color = Color.Lime
                            Case 0.9 * CcDbl(TextBoxEngineMaxRPM.Text) To 0.95 * CcDbl(TextBoxEngineMaxRPM.Text)
                                ChartRPM.Series(0).Points.Item(1).SetValueY(EngineRPM / CcDbl(TextBoxEngineMaxRPM.Text) * 240)
                                ChartRPM.Series(0).Points.Item(2).SetValueY(240 - (EngineRPM / CcDbl(TextBoxEngineMaxRPM.Text) * 240))
                                ChartRPM.Series(0).Points.Item(1).Color = Color.Orange
                            Case 0.95 * CcDbl(TextBoxEngineMaxRPM.Text) To CcDbl(TextBoxEngineMaxRPM.Text)
                                ChartRPM.Series(0).Points.Item(1).SetValueY(EngineRPM / CcDbl(TextBoxEngineMaxRPM.Text) * 240)
                                ChartRPM.Series(0).Points.Item(2).SetValueY(240 - (EngineRPM / CcDbl(TextBoxEngineMaxRPM.Text) * 240))
                                ChartRPM.Series(0).Points.Item(1).Color = Color.Red
                            Case Is > CcDbl(TextBoxEngineMaxRPM.Text)
                                ChartRPM.Series(0).Points.Item(1).SetValueY(240)
                                ChartRPM.Series(0).Points.Item(2).SetValueY(0)
                                ChartRPM.Series(0).Points.Item(1).Color = Color.Red
                        End Select
                        ' The slower and faster hub of each axle are kept so the hub gauge can
                        ' show both: the slower hub as point 1 and the gap to the faster hub as
                        ' point 2.
                        RPM1Min = Math.Min(RPM1L, RPM1R)
                        RPM2Min = Math.Min(RPM2L, RPM2R)

                        RPM1Max = Math.Max(RPM1L, RPM1R)
                        RPM2Max = Math.Max(RPM2L, RPM2R)
                        'Drive Wheel RPM - Mininum for two-axle measurment, single axle takes the higher hub
                        'Brake wheels - if 4 hubs the higher
                        If UsedHubs > 2 Then
                            RPMMin = Math.Min(RPM1Min, RPM2Min)
                            RPMMax = Math.Max(RPM1Max, RPM2Max)
                        ElseIf RPM2L = 0 And RPM2R = 0 Then
                            RPMMin = RPM1Min
                            RPMMax = RPM1Max

                        Else
                            RPMMin = (RPM2Min)
                            RPMMax = RPM2Max
                        End If
                        LabelHubRealTime.Text = Format(RPMMax, "#0")
                        'The brakes display which is the higher RPM
                        Select Case RPMMax
                            Case Is < 0.9 * CcDbl(TextBoxBrakeMaxRPM.Text)
                                ChartHub.Series(0).Points.Item(1).SetValueY(RPMMin / CcDbl(TextBoxBrakeMaxRPM.Text) * 240)
                                ChartHub.Series(0).Points.Item(2).SetValueY((RPMMax - RPMMin) / CcDbl(TextBoxBrakeMaxRPM.Text) * 240)
                                ChartHub.Series(0).Points.Item(3).SetValueY(240 - (RPMMax / CcDbl(TextBoxBrakeMaxRPM.Text) * 240))
                                ChartHub.Series(0).Points.Item(1).Color = Color.Lime
                            Case 0.9 * CcDbl(TextBoxBrakeMaxRPM.Text) To CcDbl(TextBoxBrakeMaxRPM.Text)
                                ChartHub.Series(0).Points.Item(1).SetValueY(RPMMin / CcDbl(TextBoxBrakeMaxRPM.Text) * 240)
                                ChartHub.Series(0).Points.Item(2).SetValueY((RPMMax - RPMMin) / CcDbl(TextBoxBrakeMaxRPM.Text) * 240)
                                ChartHub.Series(0).Points.Item(3).SetValueY(240 - (RPMMax / CcDbl(TextBoxBrakeMaxRPM.Text) * 240))
                                ChartHub.Series(0).Points.Item(1).Color = Color.Orange
                            Case Is > CcDbl(TextBoxBrakeMaxRPM.Text)
                                ChartHub.Series(0).Points.Item(1).SetValueY(RPMMin / RPMMax * 240)
                                ChartHub.Series(0).Points.Item(2).SetValueY((RPMMax - RPMMin) / RPMMax * 240)
                                ChartHub.Series(0).Points.Item(3).SetValueY(0)
                                ChartHub.Series(0).Points.Item(1).Color = Color.Orange
                        End Select
                    Case &H701
                        ' Raw load-cell counts are 16-bit big-endian, bytes 0-1 for 1L through 6-7
                        ' for 2R, and are shown unscaled.
                        LoadCell1L = (CANMsg.DATA(0) * 256 + CANMsg.DATA(1))
                        Text = "Real Time Load Cell Raw Value = "
                        Text &= LoadCell1L
                        LabelLoadCell1L.Text = Text
                        LoadCell1R = (CANMsg.DATA(2) * 256 + CANMsg.DATA(3))
                        Text = "Real Time Load Cell Raw Value = "
                        Text &= LoadCell1R
                        LabelLoadCell1R.Text = Text
                        LoadCell2L = (CANMsg.DATA(4) * 256 + CANMsg.DATA(5))
                        Text = "Real Time Load Cell Raw Value = "
                        Text &= LoadCell2L
                        LabelLoadCell2L.Text = Text
                        LoadCell2R = (CANMsg.DATA(6) * 256 + CANMsg.DATA(7))
                        Text = "Real Time Load Cell Raw Value = "
                        Text &= LoadCell2R
                        LabelLoadCell2R.Text = Text
                        'Torque Values -  Textbox entries H/C Slope entered by user for each load cell. Paramater values = TORQUE = H/C(RAW) + OFFSET
                        LoadCellParamEntry = (CDbl(TextBoxLoadCell1LTorque2.Text) - CDbl(TextBoxLoadCell1LTorque1.Text)) / (CDbl(TextBoxLoadCell1LRaw2.Text) - CDbl(TextBoxLoadCell1LRaw1.Text))
                        LoadCellParamConstant = CDbl(TextBoxLoadCell1LTorque1.Text) - (LoadCellParamEntry * CDbl(TextBoxLoadCell1LRaw1.Text))
                        BrakeTorque1L = (LoadCellParamEntry * LoadCell1L + LoadCellParamConstant)
                        LabelTorque1L.Text = "Real Time Torque Value = " & Format(BrakeTorque1L, "#0.0") & " Nm"

                        LoadCellParamEntry = (CDbl(TextBoxLoadCell1RTorque2.Text) - CDbl(TextBoxLoadCell1RTorque1.Text)) / (CDbl(TextBoxLoadCell1RRaw2.Text) - CDbl(TextBoxLoadCell1RRaw1.Text))
                        LoadCellParamConstant = CDbl(TextBoxLoadCell1RTorque1.Text) - (LoadCellParamEntry * CDbl(TextBoxLoadCell1RRaw1.Text))
                        BrakeTorque1R = (LoadCellParamEntry * LoadCell1R + LoadCellParamConstant)
                        LabelTorque1R.Text = "Real Time Torque Value = " & Format(BrakeTorque1R, "#0.0") & " Nm"

                        LoadCellParamEntry = (CDbl(TextBoxLoadCell2LTorque2.Text) - CDbl(TextBoxLoadCell2LTorque1.Text)) / (CDbl(TextBoxLoadCell2LRaw2.Text) - CDbl(TextBoxLoadCell2LRaw1.Text))
                        LoadCellParamConstant = CDbl(TextBoxLoadCell2LTorque1.Text) - (LoadCellParamEntry * CDbl(TextBoxLoadCell2LRaw1.Text))
                        BrakeTorque2L = (LoadCellParamEntry * LoadCell2L + LoadCellParamConstant)
                        LabelTorque2L.Text = "Real Time Torque Value = " & Format(BrakeTorque2L, "#0.0") & " Nm"

                        LoadCellParamEntry = (CDbl(TextBoxLoadCell2RTorque2.Text) - CDbl(TextBoxLoadCell2RTorque1.Text)) / (CDbl(TextBoxLoadCell2RRaw2.Text) - CDbl(TextBoxLoadCell2RRaw1.Text))
                        LoadCellParamConstant = CDbl(TextBoxLoadCell2RTorque1.Text) - (LoadCellParamEntry * CDbl(TextBoxLoadCell2RRaw1.Text))
                        BrakeTorque2R = (LoadCellParamEntry * LoadCell2R + LoadCellParamConstant)
                        LabelTorque2R.Text = "Real Time Torque Value = " & Format(BrakeTorque2R, "#0.0") & " Nm"
                        'TOTAL POWER AND TORQUE
                        SubTimerResult = 0
                        If RPM1L > 0 Then SubTimerResult += BrakeTorque1L
                        If RPM1R > 0 Then SubTimerResult += BrakeTorque1R
                        If RPM2L > 0 Then SubTimerResult += BrakeTorque2L
                        If RPM2R > 0 Then SubTimerResult += BrakeTorque2R
                        If RPM1L = 0 And RPM1R = 0 And RPM2L = 0 And RPM2R = 0 Then
                            SubTimerResult = BrakeTorque1L + BrakeTorque1R + BrakeTorque2L + BrakeTorque2R
                        End If
                        ' Dynamic torque from all four hubs is added whatever their speed. The sum
                        ' is then divided by the ratio and raised by the friction percentage.
                        ' Example: brake 300 Nm, dynamic 20 Nm, ratio 2 and 5 % give 320 / 2 =
                        ' 160, then 160 / 100 × 105 = 168 Nm. Power multiplies that by engine RPM
                        ' and 0.000140304: 168 × 6000 × 0.000140304 ≈ 141.4.
                        TotalTorque = (DynamicTorque1L + DynamicTorque1R + DynamicTorque2L + DynamicTorque2R + SubTimerResult) / RatioTempValue

                        TotalTorque = TotalTorque / 100 * (100 + FrictioncoeffNumericUpDown1.Value)
                        TotalPower = 0.000140304 * TotalTorque * EngineRPM

                        ' FormatNumber rounds the per-hub totals to whole numbers; they go into
                        ' the test-point tag.
                        TotalHubTorque1L = FormatNumber(BrakeTorque1L + DynamicTorque1L, 0)
                        TotalHubTorque1R = FormatNumber(BrakeTorque1R + DynamicTorque1R, 0)
                        TotalHubTorque2L = FormatNumber(BrakeTorque2L + DynamicTorque2L, 0)
                        TotalHubTorque2R = FormatNumber(BrakeTorque2R + DynamicTorque2R, 0)

                        '// Slow down outputs \\
                        SlowDownCounter += 1
                        SlowDownAccumulatorTorque += TotalTorque
                        If SlowDownCounter = 3 Then
                            LabelTotalTorque.Text = (Format(SlowDownAccumulatorTorque / SlowDownCounter, "#0"))
                            LabelTotalPower.Text = (Format(0.000140304 * (SlowDownAccumulatorTorque / SlowDownCounter) * EngineRPM, "#0"))
                            SlowDownCounter = 0
                            SlowDownAccumulatorTorque = 0
                        End If

                        ' Under manual calibration, each analog channel uses the two-point line
                        ' from its own voltage and value boxes, applied to the Analog value from
                        ' the last 0x714 frame. Decimals follow magnitude: below 10 two, below 100
                        ' one, otherwise none. So 5.678 shows 5.68, 45.67 shows 45.7 and 123.4
                        ' shows 123. Negative results fall into the first band.
                        Select Case ComboBoxAnalog1CalibSel.Text
                            Case "Manual 2 point calibration"
                                LoadCellParamEntry = (CDbl(TextBoxAnalog1C2.Text) - CDbl(TextBoxAnalog1C1.Text)) / (CDbl(TextBoxAnalog1V2.Text) - CDbl(TextBoxAnalog1V1.Text))
                                LoadCellParamConstant = CDbl(TextBoxAnalog1C1.Text) - (LoadCellParamEntry * CDbl(TextBoxAnalog1V1.Text))
                                SubTimerResult = (LoadCellParamEntry * Analog1 + LoadCellParamConstant)
                                Select Case SubTimerResult
                                    Case Is < 10
                                        ConvAna1 = Format(SubTimerResult, "#0.00")
                                    Case Is < 100
                                        ConvAna1 = Format(SubTimerResult, "#0.0")
                                    Case Else
                                        ConvAna1 = Format(SubTimerResult, "#0")
                                End Select
                                Analog1ConvLabel.Text = "Converted Value = " & ConvAna1
                            ' For the temperature-sensor option, a lookup result of 255 is treated
                            ' as a missing sensor; other results are shown in °C. With any other
                            ' selection, the channel label and its ConvAna value are left as they
                            ' were.
                            Case "Bosch Temp sensor"
                                Dim TempBosch As Decimal
                                TempBosch = BoschTemp(Analog1)
                                ConvAna1 = TempBosch
                                If TempBosch = 255 Then
                                    Analog1ConvLabel.Text = "Temperature Value = Not Connected"
                                Else
                                    Analog1ConvLabel.Text = "Temperature Value = " & TempBosch & "°C"
                                End If
                        End Select

                        ' Channels 2 to 4 repeat the channel 1 steps. Each reads only its own
                        ' combo box, text boxes, Analog value and ConvAna field.
                        Select Case ComboBoxAnalog2CalibSel.Text
                            Case "Manual 2 point calibration"
                                LoadCellParamEntry = (CDbl(TextBoxAnalog2C2.Text) - CDbl(TextBoxAnalog2C1.Text)) / (CDbl(TextBoxAnalog2V2.Text) - CDbl(TextBoxAnalog2V1.Text))
                                LoadCellParamConstant = CDbl(TextBoxAnalog2C1.Text) - (LoadCellParamEntry * CDbl(TextBoxAnalog2V1.Text))
                                SubTimerResult = (LoadCellParamEntry * Analog2 + LoadCellParamConstant)
                                Select Case SubTimerResult
                                    Case Is < 10
                                        ConvAna2 = Format(SubTimerResult, "#0.00")
                                    Case Is < 100
                                        ConvAna2 = Format(SubTimerResult, "#0.0")
                                    Case Else
                                        ConvAna2 = Format(SubTimerResult, "#0")
                                End Select
                                Analog2ConvLabel.Text = "Converted Value = " & ConvAna2
                            Case "Bosch Temp sensor"
                                Dim TempBosch As Decimal
                                TempBosch = BoschTemp(Analog2)
                                ConvAna2 = TempBosch
                                If TempBosch = 255 Then
                                    Analog2ConvLabel.Text = "Temperature Value = Not Connected"
                                Else
                                    Analog2ConvLabel.Text = "Temperature Value = " & TempBosch & "°C"
                                End If
                        End Select

                        Select Case ComboBoxAnalog3CalibSel.Text
                            Case "Manual 2 point calibration"
                                LoadCellParamEntry = (CDbl(TextBoxAnalog3C2.Text) - CDbl(TextBoxAnalog3C1.Text)) / (CDbl(TextBoxAnalog3V2.Text) - CDbl(TextBoxAnalog3V1.Text))
                                LoadCellParamConstant = CDbl(TextBoxAnalog3C1.Text) - (LoadCellParamEntry * CDbl(TextBoxAnalog3V1.Text))
                                SubTimerResult = (LoadCellParamEntry * Analog3 + LoadCellParamConstant)
                                Select Case SubTimerResult
                                    Case Is < 10
                                        ConvAna3 = Format(SubTimerResult, "#0.00")
                                    Case Is < 100
                                        ConvAna3 = Format(SubTimerResult, "#0.0")
                                    Case Else
                                        ConvAna3 = Format(SubTimerResult, "#0")
                                End Select
                                Analog3ConvLabel.Text = "Converted Value = " & ConvAna3
                            Case "Bosch Temp sensor"
                                Dim TempBosch As Decimal
                                TempBosch = BoschTemp(Analog3)
                                ConvAna3 = TempBosch
                                If TempBosch = 255 Then
                                    Analog3ConvLabel.Text = "Temperature Value = Not Connected"
                                Else
                                    Analog3ConvLabel.Text = "Temperature Value = " & TempBosch & "°C"
                                End If
                        End Select
                        'A4
                        Select Case ComboBoxAnalog4CalibSel.Text
                            Case "Manual 2 point calibration"
                                LoadCellParamEntry = (CDbl(TextBoxAnalog4C2.Text) - CDbl(TextBoxAnalog4C1.Text)) / (CDbl(TextBoxAnalog4V2.Text) - CDbl(TextBoxAnalog4V1.Text))
                                LoadCellParamConstant = CDbl(TextBoxAnalog4C1.Text) - (LoadCellParamEntry * CDbl(TextBoxAnalog4V1.Text))
                                SubTimerResult = (LoadCellParamEntry * Analog4 + LoadCellParamConstant)
                                Select Case SubTimerResult
                                    Case Is < 10
                                        ConvAna4 = Format(SubTimerResult, "#0.00")
                                    Case Is < 100
                                        ConvAna4 = Format(SubTimerResult, "#0.0")
                                    Case Else
                                        ConvAna4 = Format(SubTimerResult, "#0")
                                End Select
                                Analog4ConvLabel.Text = "Converted Value = " & ConvAna4
                            Case "Bosch Temp sensor"

                                Dim TempBosch As Decimal
                                TempBosch = BoschTemp(Analog4)
                                ConvAna4 = TempBosch
                                If TempBosch = 255 Then
                                    Analog4ConvLabel.Text = "Temperature Value = Not Connected"
                                Else
                                    Analog4ConvLabel.Text = "Temperature Value = " & TempBosch & "°C"
                                End If
                        End Select
                        'Math1Formula
                        Math1 = Mathi(ComboBoxA1.Text, ComboBoxB1.Text, ComboBoxO1.Text, 1)
                        LabelMathResult1.Text = "Math Value After Formula = " & Math1
                        'Math2Formula
                        Math2 = Mathi(ComboBoxA2.Text, ComboBoxB2.Text, ComboBoxO2.Text, 2)
                        LabelMathResult2.Text = "Math Value After Formula = " & Math2
                        'Math3Formula
                        Math3 = Mathi(ComboBoxA3.Text, ComboBoxB3.Text, ComboBoxO3.Text, 3)
                        LabelMathResult3.Text = "Math Value After Formula = " & Math3
                        'Math4Formula
                        Math4 = Mathi(ComboBoxA4.Text, ComboBoxB4.Text, ComboBoxO4.Text, 4)
                        LabelMathResult4.Text = "Math Value After Formula = " & Math4
                        'Math5Formula
                        Math5 = Mathi(ComboBoxA5.Text, ComboBoxB5.Text, ComboBoxO5.Text, 5)
                        LabelMathResult5.Text = "Math Value After Formula = " & Math5
                        'Math6Formula
                        Math6 = Mathi(ComboBoxA6.Text, ComboBoxB6.Text, ComboBoxO6.Text, 6)
                        LabelMathResult6.Text = "Math Value After Formula = " & Math6
                        'Point marking code
                        If (Timer1LSub = 60000) And ButtonRealTime.Text = "ONGOING TEST - PRESS F8 TO STOP" Or (RPMAverage < 50) And ButtonRealTime.Text = "ONGOING TEST - PRESS F8 TO STOP" Then
                            ButtonRealTime.Text = "READY FOR TEST - PRESS F8 TO START"
                            ButtonRealTime.BackColor = Color.Lime
                            'Reset weather values to user's editable ones
                            TextBoxAirTemp.Text = AirTemp
                            TextBoxBaroPress.Text = BaroPress
                            SaveDatafile("c:\Selvilia\UnnammedTests\LastTest.SelviliaDatafile")
                            RPMStartLog = 0
                            Ongoing = False
                            TabControl1.SelectedIndex = 7
                        End If
                        ' The stop check runs first, so the frame that ends a test adds no point.
                        ' Each frame while the banner shows a running test adds one point, hub RPM
                        ' average against total power, and then tags it.
                        If ButtonRealTime.Text = "ONGOING TEST - PRESS F8 TO STOP" Then
                            Ongoing = True
                            Chart1.Series(0).Points.AddXY(RPMAverage, TotalPower)
                            SubTimerResult = Chart1.Series(0).Points.Count - 1
                            'Tags'
                            DINValue = PowerCorrection(CcDbl(BaroPress), CcDbl(AirTemp))
                            ' The tag is one semicolon-joined string of 70 fields in a fixed
                            ' order, from the four timer readings through to the knock threshold.
                            ' It is split into MyArr and passed to GetData, so the order built
                            ' here is the order GetData receives.
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag = Timer1L & ";" & Timer1R & ";" & Timer2L & ";" & Timer2R
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & RPM1L & ";" & RPM1R & ";" & RPM2L & ";" & RPM2R
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & LoadCell1L & ";" & LoadCell1R & ";" & LoadCell2L & ";" & LoadCell2R
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & BaroPress & ";" & AirTemp & ";" & Humidity & ";" & CarbonMono
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & Analog1 & ";" & Analog2 & ";" & Analog3 & ";" & Analog4
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & Analog5 & ";" & Analog6 & ";" & Analog7 & ";" & Analog8
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & EGT1 & ";" & EGT2 & ";" & EGT3 & ";" & EGT4
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & EGT5 & ";" & EGT6 & ";" & EGT7 & ";" & EGT8
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & Lambda1 & ";" & Lambda2 & ";" & Lambda3 & ";" & Lambda4
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & PVal & ";" & IVal & ";" & DVal & ";" & BrakeTarget
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & BrakeDuty1L & ";" & BrakeDuty1R & ";" & BrakeDuty2L & ";" & BrakeDuty2R
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & BrakeTemp1L & ";" & BrakeTemp1R & ";" & BrakeTemp2L & ";" & BrakeTemp2R
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & ConvAna1 & ";" & ConvAna2 & ";" & ConvAna3 & ";" & ConvAna4
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & DINValue & ";" & Math1 & ";" & Math2 & ";" & Math3 & ";" & Math4 & ";" & Math5 & ";" & Math6
                            Chart1.Series(0).Points.Item(SubTimerResult).Tag += ";" & VehicleSpeed & ";" & TotalHubTorque1L & ";" & TotalHubTorque1R & ";" & TotalHubTorque2L & ";" & TotalHubTorque2R & ";" & Runtime & ";" & RunDistance & ";" & EngineRPMExternal & ";" & KnockLevel1 & ";" & KnockLevel2 & ";" & KnockTreshold

                            ' SuperTorsional is the factor applied to power in the averaging: the
                            ' entered factor when the DIN option is not selected, otherwise
                            ' DINValue.
                            Dim SuperTorsional As Double
                            If RadioButtonDIN.Checked = False Then
                                SuperTorsional = CcDbl(TextBoxDINCorrectionFactor.Text)
                            Else
                                SuperTorsional = DINValue
                            End If

                            Dim MyArr() As String
                            MyArr = Split(Chart1.Series(0).Points.Item(SubTimerResult).Tag, ";")

                            'Point Averaging
                            Dim AvgPoints As Integer
                            Dim PointCounter As Double
                            Dim PointAverageHolder As Double
                            Dim PointTorqueAvgHolder As Double
                            AvgPoints = 5
                            If Chart1.Series(0).Points.Count > AvgPoints * 2 Then
                                PointAverageHolder = 0
                                For PointCounter = Chart1.Series(0).Points.Count - 1 - 2 * AvgPoints To Chart1.Series(0).Points.Count - 1
                                    PointAverageHolder += Chart1.Series(0).Points.Item(PointCounter).YValues(0) * SuperTorsional
                                Next PointCounter
                                PointTorqueAvgHolder = PointAverageHolder / (2 * AvgPoints + 1) - (A1 * Chart1.Series(0).Points.Item(Chart1.Series(0).Points.Count - 1 - AvgPoints).XValue + B1)
                                PointAverageHolder = Chart1.Series(0).Points.Item(Chart1.Series(0).Points.Count - 1 - AvgPoints).XValue * RatioTempValue
                                Chart1.Series(1).Points.AddXY(PointAverageHolder, PointTorqueAvgHolder)
                                Chart1.Series(2).Points.AddXY(PointAverageHolder, PointTorqueAvgHolder / (0.000140304 * PointAverageHolder))
                            Else
                                ' Until enough points exist, the extra charts use the current
                                ' engine RPM as their X value.
                                PointAverageHolder = EngineRPM
                            End If

                            'Chart2 display
                            Chart2.Series(0).Name = FirstGraph & " (0)"
                            Chart2.Series(0).Points.AddXY(PointAverageHolder, GetData(FirstGraph, MyArr, PointAverageHolder))
                            Chart2.Series(1).Name = SecondGraph & " (1)"
                            Chart2.Series(1).Points.AddXY(PointAverageHolder, GetData(SecondGraph, MyArr, PointAverageHolder))
                            Chart2.Series(2).Name = ThirdGraph & " (2)"
                            Chart2.Series(2).Points.AddXY(PointAverageHolder, GetData(ThirdGraph, MyArr, PointAverageHolder))

                        End If
                        ' The six tiles are relabelled with their selected channel names and
                        ' filled from Valeurs on every 0x701 frame, whether or not a test is
                        ' running.
                        GroupBoxTopLeft.Text = UpperLeft
                        LabelTopLeft.Text = Valeurs(UpperLeft)

                        GroupBoxTopRight.Text = UpperRight
                        LabelTopRight.Text = Valeurs(UpperRight)

                        GroupBoxLowerLeft.Text = LowerLeft
                        LabelLowerLeft.Text = Valeurs(LowerLeft)

                        GroupBoxLowerRight.Text = LowerRight
                        LabelLowerRight.Text = Valeurs(LowerRight)

                        GroupBoxBigUpper.Text = BigUpper
                        LabelBigUpper.Text = Valeurs(BigUpper)

                        GroupBoxBigLower.Text = BigLower
                        LabelBigLower.Text = Valeurs(BigLower)

                        'Sending Drives Simulation
                        If DrivesSimulationRadioButton16.Checked = True Then
                            Dim STRTxMsg As String
                            STRTxMsg = ""

                            ' A TPCANMsg struct must be created. It will be written to the PCAN-USB adapter.
                            'Send first two DYNO data
                            CANMsg = New TPCANMsg
                            CANMsg.DATA = New Byte(7) {}

                            CANMsg.ID = &H78A
                            CANMsg.LEN = &H8
                            If TotalTorque >= 0 Then
                                CANMsg.DATA(0) = ((TotalTorque * 10) And &HFF00) \ &H100
                                CANMsg.DATA(1) = (TotalTorque * 10) And &HFF
                            Else
                                CANMsg.DATA(0) = 0
                                CANMsg.DATA(1) = 0
                            End If
                            If TotalPower >= 0 Then
                                CANMsg.DATA(2) = ((TotalPower * 10) And &HFF00) \ &H100
                                CANMsg.DATA(3) = (TotalPower * 10) And &HFF
                            Else
                                CANMsg.DATA(2) = 0
                                CANMsg.DATA(3) = 0
                            End If
                            'The second four bytes have volt values for auxiliary testing (not used)
                            CANMsg.DATA(4) = 0
                            CANMsg.DATA(5) = 0
                            CANMsg.DATA(6) = 0
                            CANMsg.DATA(7) = 0
                            STRTxMsg = "Tx: STD-0x" & String.Format("{0:X3}", CANMsg.ID)
                            Dim TxIndex As Integer
                            For TxIndex = 0 To 7
                                STRTxMsg += "-" & String.Format("{0:X2}", CANMsg.DATA(TxIndex))
                            Next TxIndex
                            LabelTX.Text = STRTxMsg
                            PCANBasic.Write(m_PcanHandle, CANMsg)

                        End If
                        ' While the ramp is on, the chosen hub's time delta is added to ms and
                        ' shown as Runtime in seconds. Distance grows by speed in m/s times
                        ' seconds: 57 km/h over 100 ms adds 15.83 × 0.1 ≈ 1.58 m. A delta of 300
                        ' or more is skipped, and RampTimerResult keeps its earlier value from
                        ' this tick, or 0 if there is none. An unmatched TimeSource behaves the
                        ' same way.
                        If RampState = True Then
                            Select Case TimeSource
                                Case 1
                                    If Timer1LSub < 300 Then
                                        RampTimerResult = Timer1LSub
                                    End If
                                Case 2
                                    If Timer1RSub < 300 Then
                                        RampTimerResult = Timer1RSub
                                    End If

                                Case 3
                                    If Timer2LSub < 300 Then
                                        RampTimerResult = Timer2LSub
                                    End If

                                Case 4
                                    If Timer2RSub < 300 Then
                                        RampTimerResult = Timer2RSub
                                    End If

                            End Select
                            ms += RampTimerResult
                            Runtime = Format(ms / 1000, "#0.0")
                            RunDistanceDBL += (VehicleSpeed / 3.6) * (RampTimerResult / 1000)
                            RunDistance = RunDistanceDBL
                        End If
                        ' All Data Tab
                        If TabControl1.SelectedIndex = 16 Then
                            LabelAllDataL1RPMVal.Text = RPM1L
                            LabelAllDataR1RPMVal.Text = RPM1R
                            LabelAllDataL2RPMVal.Text = RPM2L
                            LabelAllDataR2RPMVal.Text = RPM2R

                            If Lambda1 <> 0 Then
                                LabelAllDataLambda1Val.Text = Lambda1
                            Else
                                LabelAllDataLambda1Val.Text = "---"
                            End If

                            If Lambda2 <> 0 Then
                                LabelAllDataLambda2Val.Text = Lambda2
                            Else
                                LabelAllDataLambda2Val.Text = "---"
                            End If

                            If Lambda3 <> 0 Then
                                LabelAllDataLambda3Val.Text = Lambda3
                            Else
                                LabelAllDataLambda3Val.Text = "---"
                            End If

                            If Lambda4 <> 0 Then
                                LabelAllDataLambda4Val.Text = Lambda4
                            Else
                                LabelAllDataLambda4Val.Text = "---"
                            End If

                            If Lambda5 <> 0 Then
                                LabelAllDataLambda5Val.Text = Lambda5
                            Else
                                LabelAllDataLambda5Val.Text = "---"
                            End If

                            If Lambda6 <> 0 Then
                                LabelAllDataLambda6Val.Text = Lambda6
                            Else
                                LabelAllDataLambda6Val.Text = "---"
                            End If

                            If Lambda7 <> 0 Then
                                LabelAllDataLambda7Val.Text = Lambda7
                            Else
                                LabelAllDataLambda7Val.Text = "---"
                            End If

                            If Lambda8 <> 0 Then
                                LabelAllDataLambda8Val.Text = Lambda8
                            Else
                                LabelAllDataLambda8Val.Text = "---"
                            End If

                            If Lambda9 <> 0 Then
                                LabelAllDataLambda9Val.Text = Lambda9
                            Else
                                LabelAllDataLambda9Val.Text = "---"
                            End If

                            If Lambda10 <> 0 Then
                                LabelAllDataLambda10Val.Text = Lambda10
                            Else
                                LabelAllDataLambda10Val.Text = "---"
                            End If

                            If Lambda11 <> 0 Then
                                LabelAllDataLambda11Val.Text = Lambda11
                            Else
                                LabelAllDataLambda11Val.Text = "---"
                            End If

                            If Lambda12 <> 0 Then
                                LabelAllDataLambda12Val.Text = Lambda12
                            Else
                                LabelAllDataLambda12Val.Text = "---"
                            End If
                            'Extender additions
                            If KnockRPM <> 0 Then
                                LabelAllDataKnock1Data.Text = KnockRPM
                            Else
                                LabelAllDataKnock1Data.Text = "---"
                            End If
                            If KnockRPM <> 0 Then
                                LabelAllDataKnock2Data.Text = KnockLOAD
                            Else
                                LabelAllDataKnock2Data.Text = "---"
                            End If
                            If KnockRPM <> 0 Then
                                LabelAllDataKnock13Data.Text = KnockLevel1
                            Else
                                LabelAllDataKnock13Data.Text = "---"
                            End If
                            If KnockRPM <> 0 Then
                                LabelAllDataKnock14Data.Text = KnockLevel2
                            Else
                                LabelAllDataKnock14Data.Text = "---"
                            End If
                            If KnockRPM <> 0 Then
                                LabelAllDataKnock3Data.Text = KnockTreshold
                            Else
                                LabelAllDataKnock3Data.Text = "---"
                            End If
                            If KnockRPM <> 0 Then
                                LabelAllDataKnock4Data.Text = KnockRetard
                            Else
                                LabelAllDataKnock4Data.Text = "---"
                            End If
                            If KnockCyl1 <> 0 Then
                                LabelAllDataKnock5Data.Text = KnockCyl1
                            Else
                                LabelAllDataKnock5Data.Text = "---"
                            End If
                            If KnockCyl2 <> 0 Then
                                LabelAllDataKnock6Data.Text = KnockCyl2
                            Else
                                LabelAllDataKnock6Data.Text = "---"
                            End If
                            If KnockCyl3 <> 0 Then
                                LabelAllDataKnock7Data.Text = KnockCyl3
                            Else
                                LabelAllDataKnock7Data.Text = "---"
                            End If
                            If KnockCyl4 <> 0 Then
                                LabelAllDataKnock8Data.Text = KnockCyl4
                            Else
                                LabelAllDataKnock8Data.Text = "---"
                            End If
                            If KnockCyl5 <> 0 Then
                                LabelAllDataKnock9Data.Text = KnockCyl5
                            Else
                                LabelAllDataKnock9Data.Text = "---"
                            End If
                            If KnockCyl6 <> 0 Then
                                LabelAllDataKnock10Data.Text = KnockCyl6
                            Else
                                LabelAllDataKnock10Data.Text = "---"
                            End If
                            If KnockCyl7 <> 0 Then
                                LabelAllDataKnock11Data.Text = KnockCyl7
                            Else
                                LabelAllDataKnock11Data.Text = "---"
                            End If
                            If KnockCyl8 <> 0 Then
                                LabelAllDataKnock12Data.Text = KnockCyl8
                            Else
                                LabelAllDataKnock12Data.Text = "---"
                            End If

                            ' With the external RPM option on, a zero reading leaves the label as
                            ' it was rather than showing "---".
                            If CheckBoxCANEXTRPM.Checked = True Then
                                If EngineRPMExternal <> 0 Then
                                    LabelAllDataEXTRPMData.Text = EngineRPMExternal
                                End If
                            Else
                                LabelAllDataEXTRPMData.Text = "---"
                            End If
                        End If
                    Case &H702
                        ' Duty values are hundredths of a percent: bytes 1F 40 are 8000, which is
                        ' 80.00 %. The progress bar is clamped at 100, and a fractional duty is
                        ' rounded when assigned to it.
                        BrakeDuty1L = (CANMsg.DATA(0) * 256 + CANMsg.DATA(1)) / 100
                        Text = "Real Time Brake Duty Value = "
                        Text &= BrakeDuty1L
                        Text &= " %"
                        LabelBrakeDuty1L.Text = Text
                        If BrakeDuty1L < 100 Then
                            ProgressBarDuty1L.Value = BrakeDuty1L
                        Else
                            ProgressBarDuty1L.Value = 100
                        End If
                        BrakeDuty1R = (CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 100
                        Text = "Real Time Brake Duty Value = "
                        Text &= BrakeDuty1R
                        Text &= " %"
                        LabelBrakeDuty1R.Text = Text
                        If BrakeDuty1R < 100 Then
                            ProgressBarDuty1R.Value = BrakeDuty1R
                        Else
                            ProgressBarDuty1R.Value = 100
                        End If
                        BrakeDuty2L = (CANMsg.DATA(4) * 256 + CANMsg.DATA(5)) / 100
                        Text = "Real Time Brake Duty Value = "
                        Text &= BrakeDuty2L
                        Text &= " %"
                        LabelBrakeDuty2L.Text = Text
                        If BrakeDuty2L < 100 Then
                            ProgressBarDuty2L.Value = BrakeDuty2L
                        Else
                            ProgressBarDuty2L.Value = 100
                        End If
                        BrakeDuty2R = (CANMsg.DATA(6) * 256 + CANMsg.DATA(7)) / 100
                        Text = "Real Time Brake Duty Value = "
                        Text &= BrakeDuty2R
                        Text &= " %"
                        LabelBrakeDuty2R.Text = Text
                        If BrakeDuty2R < 100 Then
                            ProgressBarDuty2R.Value = BrakeDuty2R
                        Else
                            ProgressBarDuty2R.Value = 100
                        End If
                    Case &H703
                        ' Brake temperatures are tenths of a degree, 16-bit big-endian per hub, in
                        ' the same 1L, 1R, 2L, 2R byte order.
                        BrakeTemp1L = (CANMsg.DATA(0) * 256 + CANMsg.DATA(1)) / 10
                        Text = "Real Time Brake Temperature Value = "
                        Text &= BrakeTemp1L
                        Text &= " °C"
                        LabelBrakeTemp1L.Text = Text
                        BrakeTemp1R = (CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 10
                        Text = "Real Time Brake Temperature Value = "
                        Text &= BrakeTemp1R
                        Text &= " °C"
                        LabelBrakeTemp1R.Text = Text
                        BrakeTemp2L = (CANMsg.DATA(4) * 256 + CANMsg.DATA(5)) / 10
                        Text = "Real Time Brake Temperature Value = "
                        Text &= BrakeTemp2L
                        Text &= " °C"
                        LabelBrakeTemp2L.Text = Text
                        BrakeTemp2R = (CANMsg.DATA(6) * 256 + CANMsg.DATA(7)) / 10
                        Text = "Real Time Brake Temperature Value = "
                        Text &= BrakeTemp2R
                        Text &= " °C"
                        LabelBrakeTemp2R.Text = Text
                    Case &H704
                        ' Pressure sits in bytes 2-3 in tenths, plus the user correction. Example:
                        ' bytes 27 D8 are 10200, which is 1020.0 mbar before correction. A result
                        ' outside 900 to 1200, correction included, marks the weather data as
                        ' invalid. Pressure then falls back to 1020 and air temperature to 24, and
                        ' these fallbacks feed DINValue.
                        BaroPress = (CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 10 + BarocorrNumericUpDown1.Value

                        ' Check for anomalous pressure values to detect a disconnected or malfunctioning weather sensor module
                        If BaroPress < 900 Or BaroPress > 1200 Then
                            WeatherStatus = False
                            BaroPress = 1020
                        Else
                            WeatherStatus = True
                            WeatherStatusDisplayed = False
                        End If

                        ' The error box appears once per fault. WeatherStatusDisplayed stays true
                        ' until a valid pressure clears it, and only then can a later fault show
                        ' it again. The box is modal and is raised from inside this handler.
                        If WeatherStatus = False And WeatherStatusDisplayed = False Then
                            WeatherStatusDisplayed = True
                            messageresult = MsgBox(Msg.ToString, MsgBoxStyle.Critical, "Cynotra Monitor Error: Weather")
                        End If

                        Text = "Baro Press.: "
                        Text &= BaroPress
                        Text &= " mB"
                        LabelBaroPress.Text = Text
                        If WeatherStatus = True Then
                            ' Air temperature, in hundredths from bytes 0-1 plus its correction,
                            ' is read only when the pressure is valid. Humidity is in hundredths
                            ' in bytes 4-5, and bytes 6-7 are shown unscaled.
                            AirTemp = (CANMsg.DATA(0) * 256 + CANMsg.DATA(1)) / 100 + TempCorrNumericUpDown1.Value
                        Else
                            AirTemp = 24
                        End If
                        Text = "Air Temp.: "
                        Text &= AirTemp
                        Text &= " °C"
                        LabelAirTemp.Text = Text
                        Humidity = (CANMsg.DATA(4) * 256 + CANMsg.DATA(5)) / 100
                        Text = "Humidity: "
                        Text &= Humidity
                        Text &= " %"
                        LabelHumidity.Text = Text
                        CarbonMono = (CANMsg.DATA(6) * 256 + CANMsg.DATA(7))
                        Text = "Carbon Mono.: "
                        Text &= CarbonMono
                        Text &= " ppm"
                        LabelCarbonMono.Text = Text
                    Case &H705
                        ' The live controller terms are hundredths in bytes 0-1, 2-3 and 4-5.
                        ' Bytes 6-7 are not read.
                        PVal = (CANMsg.DATA(0) * 256 + CANMsg.DATA(1)) / 100
                        Text = "Proportional: "
                        Text &= PVal
                        Text &= " -"
                        IVal = (CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 100
                        LabelPVal.Text = Text
                        Text = "Integral: "
                        Text &= IVal
                        Text &= " -"
                        LabelIVal.Text = Text
                        DVal = (CANMsg.DATA(4) * 256 + CANMsg.DATA(5)) / 100
                        Text = "Differential: "
                        Text &= DVal
                        Text &= " -"
                        LabelDVal.Text = Text
                    Case &H706
                        Text = "Proportional: "
                        Text &= (CANMsg.DATA(0) * 256 + CANMsg.DATA(1)) / 100
                        Text &= " -"
                        LabelPGain.Text = Text
                        Text = "Integral: "
                        Text &= (CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 100
                        Text &= " -"
                        LabelIGain.Text = Text
                        Text = "Differential: "
                        Text &= (CANMsg.DATA(4) * 256 + CANMsg.DATA(5)) / 100
                        Text &= " -"
                        LabelDGain.Text = Text
                        ' The reported gains and ratio are compared byte by byte with the entered
                        ' values. Any mismatch sends 0x780 carrying the entered values, and this
                        ' repeats on each 0x706 frame until the device reports matching bytes. A
                        ' value of 655.36 or more gives a high byte of 256, which overflows when
                        ' assigned and ends the tick.
                        If CANMsg.DATA(0) <> Int(CcDbl(TextBoxPValue.Text) * 100 / 256) Or CANMsg.DATA(1) <> Int(CcDbl(TextBoxPValue.Text) * 100 - (Int(CcDbl(TextBoxPValue.Text) * 100 / 256) * 256)) Or CANMsg.DATA(2) <> Int(CcDbl(TextBoxIValue.Text) * 100 / 256) Or CANMsg.DATA(3) <> Int(CcDbl(TextBoxIValue.Text) * 100 - (Int(CcDbl(TextBoxIValue.Text) * 100 / 256) * 256)) Or CANMsg.DATA(4) <> Int(CcDbl(TextBoxDValue.Text) * 100 / 256) Or CANMsg.DATA(5) <> Int(CcDbl(TextBoxDValue.Text) * 100 - (Int(CcDbl(TextBoxDValue.Text) * 100 / 256) * 256)) Or CANMsg.DATA(6) <> Int(RatioTempValue * 100 / 256) Or CANMsg.DATA(7) <> Int(RatioTempValue * 100 - (Int(RatioTempValue * 100 / 256) * 256)) Then
                            Dim STRTxMsg As String
                            STRTxMsg = ""

                            ' A TPCANMsg struct must be created. It will be written to the PCAN-USB adapter.
                            CANMsg = New TPCANMsg
                            CANMsg.DATA = New Byte(7) {}
                            CANMsg.ID = &H780
                            CANMsg.LEN = &H8
                            CANMsg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
                            ' Each value times 100 is split into the high byte Int(x/256) and the
                            ' low byte x − high × 256. Example: P 3.0 gives 300, bytes 01 2C; a
                            ' ratio of 2.5 gives 250, bytes 00 FA.
                            CANMsg.DATA(0) = Int(CcDbl(TextBoxPValue.Text) * 100 / 256)
                            CANMsg.DATA(1) = Int(CcDbl(TextBoxPValue.Text) * 100 - (Int(CcDbl(TextBoxPValue.Text) * 100 / 256) * 256))
                            CANMsg.DATA(2) = Int(CcDbl(TextBoxIValue.Text) * 100 / 256)
                            CANMsg.DATA(3) = Int(CcDbl(TextBoxIValue.Text) * 100 - (Int(CcDbl(TextBoxIValue.Text) * 100 / 256) * 256))
                            CANMsg.DATA(4) = Int(CcDbl(TextBoxDValue.Text) * 100 / 256)
                            CANMsg.DATA(5) = Int(CcDbl(TextBoxDValue.Text) * 100 - (Int(CcDbl(TextBoxDValue.Text) * 100 / 256) * 256))
                            CANMsg.DATA(6) = Int(RatioTempValue * 100 / 256)
                            CANMsg.DATA(7) = Int(RatioTempValue * 100 - (Int(RatioTempValue * 100 / 256) * 256))
                            STRTxMsg = "Tx: STD-0x" & String.Format("{0:X3}", CANMsg.ID)
                            Dim TxIndex As Integer
                            ' Datos
                            For TxIndex = 0 To 7
                                STRTxMsg = STRTxMsg & "-"
                                STRTxMsg = STRTxMsg & String.Format("{0:X2}", CANMsg.DATA(TxIndex))
                            Next TxIndex
                            LabelTX.Text = STRTxMsg
                            PCANBasic.Write(m_PcanHandle, CANMsg)
                        End If
                    Case &H710
                        ' Target, limiter and ramp are 16-bit big-endian integers in bytes 0-1,
                        ' 2-3 and 4-5. Byte 6 is the brake switch and byte 7 the ramp switch; any
                        ' non-zero value means on.
                        BrakeTarget = CANMsg.DATA(0) * 256 + CANMsg.DATA(1)
                        Text = "Brake Target: "
                        Text &= BrakeTarget
                        Text &= " rpm"
                        LabelBrakeTarget.Text = Text
                        Text = "Brake Max RPM: "
                        Text &= CANMsg.DATA(2) * 256 + CANMsg.DATA(3)
                        Text &= " rpm"
                        LabelBrakeLimiter.Text = Text
                        Text = "Brake Ramp: "
                        Text &= CANMsg.DATA(4) * 256 + CANMsg.DATA(5)
                        Text &= " rpm/s"
                        LabelBrakeRamp.Text = Text
                        Text = "Brake: "
                        Select Case CANMsg.DATA(6)
                            Case 0
                                Text &= " OFF"
                            Case Else
                                Text &= " ON"
                        End Select

                        LabelBrakeOn.Text = Text
                        Text = "Ramp: "
                        Select Case CANMsg.DATA(7)
                            Case 0
                                Text &= " OFF"
                                ' Turning the ramp off only clears RampState. ms, Runtime and
                                ' RunDistance keep their last values until the next off-to-on
                                ' edge.
                                If RampState = True Then RampState = False
                            Case Else
                                Text &= " ON"
                                ' Ramp timing restarts only on the off-to-on edge. ms and the
                                ' distance are zeroed, and Select Case True picks the first
                                ' turning hub in the order 1L, 1R, 2L, 2R as the time source. With
                                ' no hub turning, no case matches and TimeSource keeps its
                                ' previous value.
                                If RampState = False Then
                                    RampState = True
                                    ms = 0
                                    Select Case True
                                        Case RPM1L > 0
                                            TimeSource = 1
                                        Case RPM1R > 0
                                            TimeSource = 2
                                        Case RPM2L > 0
                                            TimeSource = 3
                                        Case RPM2R > 0
                                            TimeSource = 4
                                    End Select
                                    RunDistanceDBL = 0
                                    RunDistance = 0
                                End If
                        End Select
                        LabelRampOn.Text = Text
                        ' The limiter and ramp the device reports are compared with the entered
                        ' values divided by the ratio. On a mismatch, 0x781 is sent with those
                        ' values and zeros in bytes 0, 1, 6 and 7. Example: maximum 8000 with
                        ' ratio 2 gives 4000, bytes 0F A0; ramp 500 gives 250, bytes 00 FA.
                        If CANMsg.DATA(2) <> Int(CcDbl(TextBoxBrakeMaxRPM.Text) / RatioTempValue / 256) Or CANMsg.DATA(3) <> Int(CcDbl(TextBoxBrakeMaxRPM.Text) / RatioTempValue - (Int(CcDbl(TextBoxBrakeMaxRPM.Text) / RatioTempValue / 256) * 256)) Or CANMsg.DATA(4) <> Int(CcDbl(TextBoxBrakeRamp.Text) / RatioTempValue / 256) Or CANMsg.DATA(5) <> Int(CcDbl(TextBoxBrakeRamp.Text) / RatioTempValue - (Int(CcDbl(TextBoxBrakeRamp.Text) / RatioTempValue / 256) * 256)) Then
                            Dim STRTxMsg As String
                            Dim chksm As Integer = 256
                            STRTxMsg = ""

                            ' A TPCANMsg struct must be created. It will be written to the PCAN-USB adapter.
                            CANMsg = New TPCANMsg
                            CANMsg.DATA = New Byte(7) {}
                            CANMsg.ID = &H781
                            CANMsg.LEN = &H8
                            CANMsg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
                            CANMsg.DATA(0) = 0
                            CANMsg.DATA(1) = 0
                            ' The high and low bytes are split the same way as for 0x780, with Int
                            ' truncating any fraction left after dividing by the ratio.
                            CANMsg.DATA(2) = Int(CcDbl(TextBoxBrakeMaxRPM.Text) / RatioTempValue / 256)
                            CANMsg.DATA(3) = Int(CcDbl(TextBoxBrakeMaxRPM.Text) / RatioTempValue - (Int(CcDbl(TextBoxBrakeMaxRPM.Text) / RatioTempValue / 256) * 256))
                            CANMsg.DATA(4) = Int(CcDbl(TextBoxBrakeRamp.Text) / RatioTempValue / 256)
                            CANMsg.DATA(5) = Int(CcDbl(TextBoxBrakeRamp.Text) / RatioTempValue - (Int(CcDbl(TextBoxBrakeRamp.Text) / RatioTempValue / 256) * 256))
                            CANMsg.DATA(6) = 0
                            STRTxMsg = "Tx: STD-0x" & String.Format("{0:X3}", CANMsg.ID)
                            Dim TxIndex As Integer
                            ' Datos
                            For TxIndex = 0 To 6
                                STRTxMsg = STRTxMsg & "-"
                                STRTxMsg = STRTxMsg & String.Format("{0:X2}", CANMsg.DATA(TxIndex))
                                chksm = chksm + CANMsg.DATA(TxIndex)
                                If chksm > 256 Then chksm = chksm - 256

                            Next TxIndex
                            CANMsg.DATA(7) = 0
                            STRTxMsg = STRTxMsg & "-"
                            STRTxMsg = STRTxMsg & String.Format("{0:X2}", CANMsg.DATA(7))
                            LabelTX.Text = STRTxMsg
                            PCANBasic.Write(m_PcanHandle, CANMsg)
                        End If
                    Case &H711
                        ' The external engine RPM is a plain 16-bit big-endian integer. A non-zero
                        ' value clears NoEXTRPM, and nothing in this handler sets it back.
                        EngineRPMExternal = CANMsg.DATA(0) * 256 + CANMsg.DATA(1)
                        Text = "Engine RPM: "
                        Text &= EngineRPMExternal
                        Text &= " rpm"
                        LabelEngineRPM.Text = Text
                        If EngineRPMExternal <> 0 Then NoEXTRPM = False
                    Case &H712
                        ' Byte 0 switches manual drive on or off, and byte 1 holds its percentage.
                        Select Case CANMsg.DATA(0)
                            Case 0
                                Text = "Manual Drive: OFF"
                            Case Else
                                Text = "Manual Drive: ON (" & CANMsg.DATA(1) & "%)"
                        End Select
                        LabelBrakeManual.Text = Text
                    Case &H714
                        ' Analog 1-4 arrive as 16-bit values. Dividing by 100, scaling by (100 +
                        ' correction) / 1000 and rounding to three decimals gives volts. Example:
                        ' with no correction, raw 2500 is 2.500 V; a 2 % correction makes it 2.550
                        ' V. These fields feed the conversions on each 0x701 frame.
                        Analog1 = FormatNumber(((CANMsg.DATA(0) * 256 + CANMsg.DATA(1)) / 100) * Convert.ToDouble(100 + AnalogVoltCorrNumericUpDown1.Value) / 1000, 3)
                        Text = "Analog 1: "
                        Text &= Analog1
                        Text &= " V"
                        LabelAnalog1.Text = Text
                        Analog2 = FormatNumber(((CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 100) * Convert.ToDouble(100 + AnalogVoltCorrNumericUpDown1.Value) / 1000, 3)
                        Text = "Analog 2: "
                        Text &= Analog2
                        Text &= " V"
                        LabelAnalog2.Text = Text
                        Analog3 = FormatNumber(((CANMsg.DATA(4) * 256 + CANMsg.DATA(5)) / 100) * Convert.ToDouble(100 + AnalogVoltCorrNumericUpDown1.Value) / 1000, 3)
                        Text = "Analog 3: "
                        Text &= Analog3
                        Text &= " V"
                        LabelAnalog3.Text = Text
                        Analog4 = FormatNumber(((CANMsg.DATA(6) * 256 + CANMsg.DATA(7)) / 100) * Convert.ToDouble(100 + AnalogVoltCorrNumericUpDown1.Value) / 1000, 3)
                        Text = "Analog 4: "
                        Text &= Analog4
                        Text &= " V"
                        LabelAnalog4.Text = Text
                    Case &H715
                        ' Analog 5-8 are shown in thousandths of a volt with no correction, and
                        ' this frame stores them in no field.
                        Text = "Analog 5: "
                        Text &= ((CANMsg.DATA(0) * 256 + CANMsg.DATA(1)) / 1000)
                        Text &= " V"
                        LabelAnalog5.Text = Text
                        Text = "Analog 6: "
                        Text &= ((CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 1000)
                        Text &= " V"
                        LabelAnalog6.Text = Text
                        Text = "Analog 7: "
                        Text &= ((CANMsg.DATA(4) * 256 + CANMsg.DATA(5)) / 1000)
                        Text &= " V"
                        LabelAnalog7.Text = Text
                        Text = "Analog 8: "
                        Text &= ((CANMsg.DATA(6) * 256 + CANMsg.DATA(7)) / 1000)
                        Text &= " V"
                        LabelAnalog8.Text = Text
                    Case &H718
                        ' Resistive inputs are hundredths of a millivolt. A digital input reads on
                        ' when either of its two bytes is non-zero.
                        Text = "Resistive 1: "
                        Text &= ((CANMsg.DATA(0) * 256 + CANMsg.DATA(1)) / 100)
                        Text &= " mV"
                        LabelResistive1.Text = Text
                        Text = "Resistive 2: "
                        Text &= ((CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 100)
                        Text &= " mV"
                        LabelResistive2.Text = Text
                        Text = "Digital 1: "
                        If CANMsg.DATA(4) <> 0 Or CANMsg.DATA(5) <> 0 Then
                            Text &= " ON"
                        Else
                            Text &= " OFF"
                        End If
                        LabelDigital1.Text = Text
                        Text = "Digital 2: "
                        If CANMsg.DATA(6) <> 0 Or CANMsg.DATA(7) <> 0 Then
                            Text &= " ON"
                        Else
                            Text &= " OFF"
                        End If
                        LabelDigital2.Text = Text
                    Case &H719
                        ' EGT channels are tenths of a degree, four per frame: 0x719 carries 1-4
                        ' and 0x720 carries 5-8. Only the labels are set.
                        Text = "EGT 1: "
                        Text &= ((CANMsg.DATA(0) * 256 + CANMsg.DATA(1)) / 10)
                        Text &= " °C"
                        LabelEGT1.Text = Text
                        Text = "EGT 2: "
                        Text &= ((CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 10)
                        Text &= " °C"
                        LabelEGT2.Text = Text
                        Text = "EGT 3: "
                        Text &= ((CANMsg.DATA(4) * 256 + CANMsg.DATA(5)) / 10)
                        Text &= " °C"
                        LabelEGT3.Text = Text
                        Text = "EGT 4: "
                        Text &= ((CANMsg.DATA(6) * 256 + CANMsg.DATA(7)) / 10)
                        Text &= " °C"
                        LabelEGT4.Text = Text
                    Case &H720
                        Text = "EGT 5: "
                        Text &= ((CANMsg.DATA(0) * 256 + CANMsg.DATA(1)) / 10)
                        Text &= " °C"
                        LabelEGT5.Text = Text
                        Text = "EGT 6: "
                        Text &= ((CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 10)
                        Text &= " °C"
                        LabelEGT6.Text = Text
                        Text = "EGT 7: "
                        Text &= ((CANMsg.DATA(4) * 256 + CANMsg.DATA(5)) / 10)
                        Text &= " °C"
                        LabelEGT7.Text = Text
                        Text = "EGT 8: "
                        Text &= ((CANMsg.DATA(6) * 256 + CANMsg.DATA(7)) / 10)
                        Text &= " °C"
                        LabelEGT8.Text = Text
                    Case &H730
                        ' The ECU values are shown as raw 16-bit integers with no scaling.
                        Text = "RPM: "
                        Text &= (CANMsg.DATA(0) * 256 + CANMsg.DATA(1))
                        Text &= " rpm"
                        LabelECURPM.Text = Text
                        Text = "TPS: "
                        Text &= (CANMsg.DATA(2) * 256 + CANMsg.DATA(3))
                        Text &= " %"
                        LabelECUTPS.Text = Text
                        Text = "Water Temp.: "
                        Text &= (CANMsg.DATA(4) * 256 + CANMsg.DATA(5))
                        Text &= " °C"
                        LabelECUWaterTemp.Text = Text
                        Text = "Air Temp.: "
                        Text &= (CANMsg.DATA(6) * 256 + CANMsg.DATA(7))
                        Text &= " °C"
                        LabelECUAirTemp.Text = Text
                    Case &H731
                        Text = "Advance: "
                        Text &= (CANMsg.DATA(0) * 256 + CANMsg.DATA(1))
                        Text &= " °"
                        LabelECUAdvance.Text = Text
                        Text = "Injection: "
                        Text &= (CANMsg.DATA(2) * 256 + CANMsg.DATA(3))
                        Text &= " mS"
                        LabelECUInjection.Text = Text
                    Case &H740
                        ' The licence check runs only until one check succeeds. The 64-bit chip ID
                        ' is built big-endian from all eight bytes. Two different expressions,
                        ' built from the ID and its leading and trailing three digits, are each
                        ' compared with Licence. Both are tested in turn, so if both match, the
                        ' pro result set second is what remains.
                        If LicenseFound = False Then
                            ChipID = CANMsg.DATA(0) * 256 ^ 7 + CANMsg.DATA(1) * 256 ^ 6 + CANMsg.DATA(2) * 256 ^ 5 + CANMsg.DATA(3) * 256 ^ 4 + CANMsg.DATA(4) * 256 ^ 3 + CANMsg.DATA(5) * 256 ^ 2 + CANMsg.DATA(6) * 256 ^ 1 + CANMsg.DATA(7) * 256 ^ 0
                            If Int((ChipID / CDbl(Microsoft.VisualBasic.Left(ChipID, 3)) + 2020) * CDbl(Microsoft.VisualBasic.Right(ChipID, 3))) = Licence Then
                                ' A standard match enables saving but turns off the simulation,
                                ' analyzer and drag-model controls. It also removes one
                                ' external-RPM source entry, first switching to None if that entry
                                ' was selected.
                                StdVersion = True
                                ProVersion = False
                                LicenseFound = True
                                ButtonSaveDatafile.Enabled = True
                                SaveDynoConfigurationFileToolStripMenuItem.Enabled = True
                                DemoModeMenuItem.Visible = False
                                FrontalAreaNumericUpDown1.Enabled = False
                                AirFrictionCoeffNumericUpDown2.Enabled = False
                                WeightNumericUpDown3.Enabled = False
                                TireDragCoeffNumericUpDown5.Enabled = False
                                DrivesSimulationRadioButton16.Visible = False
                                EngineAnalyzeToolStripMenuItem.Enabled = False
                                CANOBDToolStripMenuItem.Enabled = False
                                If ComboBoxExternalRPMSource.SelectedItem = "Plex CAN" Then ComboBoxExternalRPMSource.SelectedItem = "None"
                                ComboBoxExternalRPMSource.Items.Remove("Plex CAN")
                            End If
                            'Pro version
                            If Int(ChipID * CDbl(Microsoft.VisualBasic.Right(ChipID, 3)) / CDbl(Microsoft.VisualBasic.Left(ChipID, 3)) + 2020) = Licence Then
                                ' A pro match enables saving and the analyzer and CAN menus, and
                                ' leaves the drag-model controls as they are.
                                StdVersion = False
                                ProVersion = True
                                LicenseFound = True
                                ButtonSaveDatafile.Enabled = True
                                SaveDynoConfigurationFileToolStripMenuItem.Enabled = True
                                DemoModeMenuItem.Visible = False
                                EngineAnalyzeToolStripMenuItem.Enabled = True
                                CANOBDToolStripMenuItem.Enabled = True
                            End If
                        End If
                    Case &H741
                        ' Versions arrive in hundredths, so bytes 01 2C read as 3; the title shows
                        ' them.
                        HWVersion = (CANMsg.DATA(0) * 256 + CANMsg.DATA(1)) / 100
                        SWVersion = (CANMsg.DATA(2) * 256 + CANMsg.DATA(3)) / 100

                    Case &H200 ' Lambda 1
                        ' A zero in byte 3 marks a valid reading. Lambda is 1000 divided by bytes
                        ' 6-7, rounded to three places and capped at Lambdaraja. Example: 1000
                        ' gives 1.000 and 850 gives 1.176. A non-zero byte 3 stores 0, which the
                        ' all-data tab shows as "---".
                        If CANMsg.DATA(3) = 0 Then
                            Lambda1 = FormatNumber(1000 / (CANMsg.DATA(6) * 256 + CANMsg.DATA(7)), 3)
                            If Lambda1 > Lambdaraja Then
                                Lambda1 = Lambdaraja
                            End If
                        Else
                            Lambda1 = 0
                        End If
                    Case &H201 ' Lambda 2
                        If CANMsg.DATA(3) = 0 Then
                            Lambda2 = FormatNumber(1000 / (CANMsg.DATA(6) * 256 + CANMsg.DATA(7)), 3)
                            If Lambda2 > Lambdaraja Then
                                Lambda2 = Lambdaraja
                            End If
                        Else
                            Lambda2 = 0
                        End If
                    Case &H202 ' Lambda 3
                        If CANMsg.DATA(3) = 0 Then
                            Lambda3 = FormatNumber(1000 / (CANMsg.DATA(6) * 256 + CANMsg.DATA(7)), 3)
                            If Lambda3 > Lambdaraja Then
                                Lambda3 = Lambdaraja
                            End If
                        Else
                            Lambda3 = 0
                        End If
                    Case &H203 ' Lambda 4
                        If CANMsg.DATA(3) = 0 Then
                            Lambda4 = FormatNumber(1000 / (CANMsg.DATA(6) * 256 + CANMsg.DATA(7)), 3)
                            If Lambda4 > Lambdaraja Then
                                Lambda4 = Lambdaraja
                            End If
                        Else
                            Lambda4 = 0
                        End If
                    ' The knock frames use the configurable base ID and the next two IDs, and are
                    ' read only while their checkbox is ticked. The first holds RPM and load as
                    ' 16-bit values, and level, threshold and retard as single bytes. Its RPM also
                    ' becomes the external engine RPM when that source is selected.
                    Case NumericUpDownCANPlexBaseID.Value ' Knock data 1 - RPM, LOAD, LEVEL1, LEVEL2, TREHS.KNOCK, RETARD
                        If CheckBoxCANPlex.Checked = True Then
                            KnockRPM = CANMsg.DATA(0) * 256 + CANMsg.DATA(1)
                            KnockLOAD = CANMsg.DATA(2) * 256 + CANMsg.DATA(3)
                            KnockLevel1 = CANMsg.DATA(4)
                            KnockLevel2 = CANMsg.DATA(5)
                            KnockTreshold = CANMsg.DATA(6)
                            KnockRetard = CANMsg.DATA(7)
                            If ComboBoxExternalRPMSource.SelectedItem = "Plex CAN" Then
                                EngineRPMExternal = ExternalRPMMath(KnockRPM)
                                LabelExternalRPMChannel.Text = "Measured Real-time RPM: " & Format(EngineRPMExternal, "#0")
                            End If
                        End If
                    ' The second and third knock frames hold one byte per cylinder, eight
                    ' cylinders each.
                    Case NumericUpDownCANPlexBaseID.Value + 1 ' Knock data 2 - CYL1, CYL2, CYL3,CYL4,CYL5,CYL6,CYL7,CYL8 each byte
                        If CheckBoxCANPlex.Checked = True Then
                            KnockCyl1 = CANMsg.DATA(0)
                            KnockCyl2 = CANMsg.DATA(1)
                            KnockCyl3 = CANMsg.DATA(2)
                            KnockCyl4 = CANMsg.DATA(3)
                            KnockCyl5 = CANMsg.DATA(4)
                            KnockCyl6 = CANMsg.DATA(5)
                            KnockCyl7 = CANMsg.DATA(6)
                            KnockCyl8 = CANMsg.DATA(7)
                        End If
                    Case NumericUpDownCANPlexBaseID.Value + 2 ' Knock data 3 - CYL1CNT, CYL2CNT, CYL3CNT, CYL4CNT, CYL5CNT, CYL6CNT, CYL7CNT, CYL8CNT
                        If CheckBoxCANPlex.Checked = True Then
                            KnockCyl1CNT = CANMsg.DATA(0)
                            KnockCyl2CNT = CANMsg.DATA(1)
                            KnockCyl3CNT = CANMsg.DATA(2)
                            KnockCyl4CNT = CANMsg.DATA(3)
                            KnockCyl5CNT = CANMsg.DATA(4)
                            KnockCyl6CNT = CANMsg.DATA(5)
                            KnockCyl7CNT = CANMsg.DATA(6)
                            KnockCyl8CNT = CANMsg.DATA(7)
                        End If
                    ' The raw external RPM count is used only when the external RPM option is on
                    ' and its matching source is selected; ExternalRPMMath converts it.
                    Case &H7A0
                        If CheckBoxCANEXTRPM.Checked = True Then
                            SubTimerResult = (CANMsg.DATA(0) * 256 + CANMsg.DATA(1))
                            If ComboBoxExternalRPMSource.SelectedItem = "Selvilia EXT RPM" Then
                                EngineRPMExternal = ExternalRPMMath(SubTimerResult)
                                LabelExternalRPMChannel.Text = "Measured Real-time RPM: " & Format(EngineRPMExternal, "#0")
                            End If
                        End If
                End Select
            End If
        End While
        ' Exit Sub keeps normal completion from running into the error label, which has nothing
        ' after it.
        Exit Sub
endGoTo:
    End Sub

End Class
