Public Class CanTests

    ' Keep-alives 10 ms apart, the versions, then hubs at 100.0 rpm, each load cell at raw 723
    ' (250 Nm by the shipped calibration), brake duty 12.5 %, brake temperature 81.5 °C, analog 1
    ' at 2.5 V and the weather: 23 °C, 1013 mbar, 45 %.
    Private Shared ReadOnly LiveFrames As String() = {
        "741 00 65 00 CD 00 00 00 00",
        "6FE 00 06 68 A0 00 06 68 A0",
        "6FF 00 06 68 A0 00 06 68 A0",
        "704 08 FC 27 92 11 94 00 00",
        "700 03 E8 03 E8 03 E8 03 E8",
        "",
        "6FE 00 0C D1 40 00 0C D1 40",
        "6FF 00 0C D1 40 00 0C D1 40",
        "700 03 E8 03 E8 03 E8 03 E8",
        "702 04 E2 04 E2 04 E2 04 E2",
        "703 03 2F 03 2F 03 2F 03 2F",
        "714 09 C4 00 00 00 00 00 00",
        "701 02 D3 02 D3 02 D3 02 D3",
        "701 02 D3 02 D3 02 D3 02 D3",
        "701 02 D3 02 D3 02 D3 02 D3",
        "",
        "701 00 00 00 00 00 00 00 00",
        "700 00 00 00 00 00 00 00 00"}

    Private Shared Function Connected(ParamArray frames As String()) As Main
        NewDataRoot()
        Bus(frames)
        Dim form = StartMain()
        Tick(form.ConnectTimer)
        Assert.True(form.readTimer.Enabled)
        Return form
    End Function

    <Fact>
    Public Sub ConnectsShowsTheDeviceAndDisconnects()
        Dim form = Connected(LiveFrames)
        Try
            Tick(form.readTimer)
            Assert.Contains("Connected with device", form.Text)
            Assert.Contains("HW v1.01, FW v2.05", form.Text)
            Assert.Equal("READY FOR TEST - PRESS F8 TO START", form.ButtonRealTime.Text)
            Assert.Equal("Real Time RPM Value = 100 rpm", form.LabelRPM1L.Text)

            Raise(form.disconnectButton, "OnClick", EventArgs.Empty)
            Assert.Contains("Trying to connect", form.Text)
            Assert.Equal("SELVILIA IS NOT CONNECTED TO DYNO", form.ButtonRealTime.Text)
            Assert.Equal("Real Time RPM Value = ---", form.LabelRPM1L.Text)
            Assert.False(form.readTimer.Enabled)

            ' ConnectTimer connects again; once the frames run out, 51 ticks without a keep-alive
            ' disconnect, and ConnectTimer reconnects.
            Tick(form.ConnectTimer)
            Assert.True(form.readTimer.Enabled)
            For i = 1 To 2 + 50
                Tick(form.readTimer)
            Next
            Assert.True(form.readTimer.Enabled)
            For i = 1 To 1
                Tick(form.readTimer)
            Next
            Assert.False(form.readTimer.Enabled)
            Assert.Equal("SELVILIA IS NOT CONNECTED TO DYNO", form.ButtonRealTime.Text)
            Tick(form.ConnectTimer)
            Assert.True(form.readTimer.Enabled)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LiveDataFromTheFramesShowsOnTheRealTimePage()
        Dim form = Connected(LiveFrames)
        Try
            ' Analog 1 calibrated as 0 V for 0 and 5 V for 100.
            form.TextBoxAnalog1V2.Text = "5"
            form.TextBoxAnalog1C2.Text = "100"
            Tick(form.readTimer)
            Tick(form.readTimer)
            Assert.Equal("Analog 1: 2.5 V", form.LabelAnalog1.Text)
            Assert.Equal("Converted Value = 50", form.Analog1ConvLabel.Text)
            Assert.Equal("Real Time RPM Value = 100 rpm", form.LabelRPM2R.Text)
            ' Engine rpm is hub rpm times the ratio of 4.
            Assert.Equal("400", form.LabelRPMRealTime.Text)
            Assert.Equal("Real Time Torque Value = 250.0 Nm", form.LabelTorque1L.Text)
            ' Four hubs of 250 Nm over the ratio of 4 give 250 Nm, and 14 HP at 400 rpm.
            Assert.Equal("250", form.LabelTotalTorque.Text)
            Assert.Equal("14", form.LabelTotalPower.Text)
            Assert.Equal("Real Time Brake Duty Value = 12.5 %", form.LabelBrakeDuty1L.Text)
            Assert.Equal(12, form.ProgressBarDuty1L.Value)
            Assert.Equal("Real Time Brake Temperature Value = 81.5 °C", form.LabelBrakeTemp1L.Text)
            Assert.Equal("Air Temp.: 23 °C", form.LabelAirTemp.Text)
            Assert.Equal("Baro Press.: 1013 mB", form.LabelBaroPress.Text)

            ' While the hubs turn, every eleventh idle tick sends the configuration again.
            Dim tx = Path.Combine(Home, "tx.txt")
            IO.File.WriteAllText(tx, "")
            For i = 1 To 11
                Tick(form.IdleTimer)
            Next
            Assert.Single(IO.File.ReadAllLines(tx), Function(l) l.StartsWith("787"))

            ' At rest, no hub turning and none loaded: engine rpm 0. An emptied calibration box
            ' reads 0, and the frames after the load cells' are still taken.
            form.TextBoxLoadCell1LRaw1.Text = ""
            Tick(form.readTimer)
            Assert.Equal("0", form.TextBoxLoadCell1LRaw1.Text)
            Assert.Equal("0", form.LabelRPMRealTime.Text)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ConfigurationFramesGoOut()
        Dim form = Connected("706 00 00 00 00 00 00 00 00")
        Try
            Dim tx = Path.Combine(Home, "tx.txt")
            Tick(form.IdleTimer)
            Dim sent = IO.File.ReadAllLines(tx)
            Assert.Equal({"784", "787", "785", "788", "789"}, sent.Select(Function(l) l.Substring(0, 3)).ToArray())
            Dim stepValue = CInt(CLng(form.TextBoxRPMStep.Text) * 10 / 4)
            Assert.Equal(String.Format("784 {0:X2} {1:X2} 00 00 00 00 00 00", stepValue \ 256, stepValue Mod 256), sent(0))

            IO.File.WriteAllText(tx, "")
            form.MultipointRampRadioButton15.Checked = True
            Assert.Equal("785 00 02 00 00 00 00 00 00", IO.File.ReadAllLines(tx).Single())
            ' The idle resend keeps that mode.
            IO.File.WriteAllText(tx, "")
            Tick(form.IdleTimer)
            Assert.Contains("785 00 02 00 00 00 00 00 00", IO.File.ReadAllLines(tx))

            ' The controller echoes other PID gains than the boxes hold: 0x780 sends the boxes'.
            IO.File.WriteAllText(tx, "")
            Tick(form.readTimer)
            Dim pid = IO.File.ReadAllLines(tx).Single(Function(l) l.StartsWith("780"))
            Dim p = CInt(CDbl(form.TextBoxPValue.Text) * 100)
            Assert.StartsWith(String.Format("780 {0:X2} {1:X2}", p \ 256, p Mod 256), pid)
            Assert.EndsWith("01 90", pid)
        Finally
            form.Close()
        End Try
    End Sub
End Class
