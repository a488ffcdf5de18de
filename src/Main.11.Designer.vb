Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.BaroPressureToolStripMenuItem5.Size = New System.Drawing.Size(181, 22)
        Me.BaroPressureToolStripMenuItem5.Tag = "Baro Pressure"
        Me.BaroPressureToolStripMenuItem5.Text = "Baro Pressure"
        Me.HubTargetSpeed2ToolStripMenuItem299.Name = "HubTargetSpeed2ToolStripMenuItem299"
        Me.HubTargetSpeed2ToolStripMenuItem299.Size = New System.Drawing.Size(181, 22)
        Me.HubTargetSpeed2ToolStripMenuItem299.Tag = "Hub Target Speed"
        Me.HubTargetSpeed2ToolStripMenuItem299.Text = "Hub Target Speed"
        Me.Hub1LSpeed2ToolStripMenuItem300.Name = "Hub1LSpeed2ToolStripMenuItem300"
        Me.Hub1LSpeed2ToolStripMenuItem300.Size = New System.Drawing.Size(181, 22)
        Me.Hub1LSpeed2ToolStripMenuItem300.Tag = "Hub 1L RPM"
        Me.Hub1LSpeed2ToolStripMenuItem300.Text = "Hub 1L RPM"
        Me.Hub1RSpeed2ToolStripMenuItem301.Name = "Hub1RSpeed2ToolStripMenuItem301"
        Me.Hub1RSpeed2ToolStripMenuItem301.Size = New System.Drawing.Size(181, 22)
        Me.Hub1RSpeed2ToolStripMenuItem301.Tag = "Hub 1R RPM"
        Me.Hub1RSpeed2ToolStripMenuItem301.Text = "Hub 1R RPM"
        Me.Hub2LSpeed2ToolStripMenuItem302.Name = "Hub2LSpeed2ToolStripMenuItem302"
        Me.Hub2LSpeed2ToolStripMenuItem302.Size = New System.Drawing.Size(181, 22)
        Me.Hub2LSpeed2ToolStripMenuItem302.Tag = "Hub 2L RPM"
        Me.Hub2LSpeed2ToolStripMenuItem302.Text = "Hub 2L RPM"
        Me.Hub2RSpeed2ToolStripMenuItem303.Name = "Hub2RSpeed2ToolStripMenuItem303"
        Me.Hub2RSpeed2ToolStripMenuItem303.Size = New System.Drawing.Size(181, 22)
        Me.Hub2RSpeed2ToolStripMenuItem303.Tag = "Hub 2R RPM"
        Me.Hub2RSpeed2ToolStripMenuItem303.Text = "Hub 2R RPM"
        Me.Hub1LTemp2ToolStripMenuItem.Name = "Hub1LTemp2ToolStripMenuItem"
        Me.Hub1LTemp2ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Hub1LTemp2ToolStripMenuItem.Tag = "Hub 1L Temp"
        Me.Hub1LTemp2ToolStripMenuItem.Text = "Hub 1L Temp"
        Me.Hub1RTemp2ToolStripMenuItem.Name = "Hub1RTemp2ToolStripMenuItem"
        Me.Hub1RTemp2ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Hub1RTemp2ToolStripMenuItem.Tag = "Hub 1R Temp"
        Me.Hub1RTemp2ToolStripMenuItem.Text = "Hub 1R Temp"
        Me.Hub2LTemp2ToolStripMenuItem.Name = "Hub2LTemp2ToolStripMenuItem"
        Me.Hub2LTemp2ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Hub2LTemp2ToolStripMenuItem.Tag = "Hub 2L Temp"
        Me.Hub2LTemp2ToolStripMenuItem.Text = "Hub 2L Temp"
        Me.Hub2RTemp2ToolStripMenuItem.Name = "Hub2RTemp2ToolStripMenuItem"
        Me.Hub2RTemp2ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Hub2RTemp2ToolStripMenuItem.Tag = "Hub 2R Temp"
        Me.Hub2RTemp2ToolStripMenuItem.Text = "Hub 2R Temp"
        Me.Hub1LTorque2ToolStripMenuItem308.Name = "Hub1LTorque2ToolStripMenuItem308"
        Me.Hub1LTorque2ToolStripMenuItem308.Size = New System.Drawing.Size(181, 22)
        Me.Hub1LTorque2ToolStripMenuItem308.Tag = "Hub 1L Torque"
        Me.Hub1LTorque2ToolStripMenuItem308.Text = "Hub 1L Torque"
        Me.Hub1RTorque2ToolStripMenuItem309.Name = "Hub1RTorque2ToolStripMenuItem309"
        Me.Hub1RTorque2ToolStripMenuItem309.Size = New System.Drawing.Size(181, 22)
        Me.Hub1RTorque2ToolStripMenuItem309.Tag = "Hub 1R Torque"
        Me.Hub1RTorque2ToolStripMenuItem309.Text = "Hub 1R Torque"
        Me.Hub2LTorque2ToolStripMenuItem310.Name = "Hub2LTorque2ToolStripMenuItem310"
        Me.Hub2LTorque2ToolStripMenuItem310.Size = New System.Drawing.Size(181, 22)
        Me.Hub2LTorque2ToolStripMenuItem310.Tag = "Hub 2L Torque"
        Me.Hub2LTorque2ToolStripMenuItem310.Text = "Hub 2L Torque"
        Me.Hub2RTorque2ToolStripMenuItem311.Name = "Hub2RTorque2ToolStripMenuItem311"
        Me.Hub2RTorque2ToolStripMenuItem311.Size = New System.Drawing.Size(181, 22)
        Me.Hub2RTorque2ToolStripMenuItem311.Tag = "Hub 2R Torque"
        Me.Hub2RTorque2ToolStripMenuItem311.Text = "Hub 2R Torque"
        Me.Hub1LBrakeDuty2ToolStripMenuItem312.Name = "Hub1LBrakeDuty2ToolStripMenuItem312"
        Me.Hub1LBrakeDuty2ToolStripMenuItem312.Size = New System.Drawing.Size(181, 22)
        Me.Hub1LBrakeDuty2ToolStripMenuItem312.Tag = "Hub 1L Brake Duty"
        Me.Hub1LBrakeDuty2ToolStripMenuItem312.Text = "Hub 1L Brake Duty"
        Me.Hub1RBrakeDuty2ToolStripMenuItem313.Name = "Hub1RBrakeDuty2ToolStripMenuItem313"
        Me.Hub1RBrakeDuty2ToolStripMenuItem313.Size = New System.Drawing.Size(181, 22)
        Me.Hub1RBrakeDuty2ToolStripMenuItem313.Tag = "Hub 1R Brake Duty"
        Me.Hub1RBrakeDuty2ToolStripMenuItem313.Text = "Hub 1R Brake Duty"
        Me.Hub2LBrakeDuty2ToolStripMenuItem314.Name = "Hub2LBrakeDuty2ToolStripMenuItem314"
        Me.Hub2LBrakeDuty2ToolStripMenuItem314.Size = New System.Drawing.Size(181, 22)
        Me.Hub2LBrakeDuty2ToolStripMenuItem314.Tag = "Hub 2L Brake Duty"
        Me.Hub2LBrakeDuty2ToolStripMenuItem314.Text = "Hub 2L Brake Duty"
        Me.Hub2RBrakeDuty2ToolStripMenuItem315.Name = "Hub2RBrakeDuty2ToolStripMenuItem315"
        Me.Hub2RBrakeDuty2ToolStripMenuItem315.Size = New System.Drawing.Size(181, 22)
        Me.Hub2RBrakeDuty2ToolStripMenuItem315.Tag = "Hub 2R Brake Duty"
        Me.Hub2RBrakeDuty2ToolStripMenuItem315.Text = "Hub 2R Brake Duty"
        Me.VehicleSpeed2ToolStripMenuItem.Name = "VehicleSpeed2ToolStripMenuItem"
        Me.VehicleSpeed2ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.VehicleSpeed2ToolStripMenuItem.Tag = "Vehicle Speed KM/H"
        Me.VehicleSpeed2ToolStripMenuItem.Text = "Vehicle Speed KM/H"
        Me.ToolStripMenuItem79.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem80, Me.ToolStripMenuItem4, Me.ToolStripMenuItem81, Me.ToolStripMenuItem179, Me.ToolStripMenuItem178, Me.ToolStripMenuItem177, Me.ToolStripMenuItem82, Me.ToolStripMenuItem83, Me.ToolStripMenuItem84, Me.ToolStripMenuItem85, Me.ToolStripMenuItem86, Me.ToolStripMenuItem90, Me.ToolStripMenuItem91, Me.ToolStripMenuItem92, Me.ToolStripMenuItem93, Me.ToolStripMenuItem94, Me.ToolStripMenuItem95, Me.ToolStripMenuItem96, Me.ToolStripMenuItem97, Me.ToolStripMenuItem98, Me.AirTemperatureToolStripMenuItem5, Me.BaroPressureToolStripMenuItem4, Me.HubTargetSpeed3ToolStripMenuItem316, Me.Hub1LSpeed3ToolStripMenuItem317, Me.Hub1RSpeed3ToolStripMenuItem318, Me.Hub2LSpeed3ToolStripMenuItem319, Me.Hub2RSpeed3ToolStripMenuItem320, Me.Hub1LTemp3ToolStripMenuItem, Me.Hub1RTemp3ToolStripMenuItem, Me.Hub2LTemp3ToolStripMenuItem, Me.Hub2RTemp3ToolStripMenuItem, Me.Hub1LTorque3ToolStripMenuItem325, Me.Hub1RTorque3ToolStripMenuItem326, Me.Hub2LTorque3ToolStripMenuItem327, Me.Hub2RTorque3ToolStripMenuItem328, Me.Hub1LBrakeDuty3ToolStripMenuItem329, Me.Hub1RBrakeDuty3ToolStripMenuItem330, Me.Hub2LBrakeDuty3ToolStripMenuItem331, Me.Hub2RBrakeDuty3ToolStripMenuItem332, Me.VehicleSpeed3ToolStripMenuItem})
        Me.ToolStripMenuItem79.Name = "ToolStripMenuItem79"
        Me.ToolStripMenuItem79.Size = New System.Drawing.Size(364, 22)
        Me.ToolStripMenuItem79.Text = "Lower graph Third value (secondary automatic scale)"
        Me.ToolStripMenuItem80.Name = "ToolStripMenuItem80"
        Me.ToolStripMenuItem80.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem80.Tag = "None"
        Me.ToolStripMenuItem80.Text = "None"
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem4.Tag = "DIN Weather Factor"
        Me.ToolStripMenuItem4.Text = "DIN Weather Factor"
        Me.ToolStripMenuItem81.Name = "ToolStripMenuItem81"
        Me.ToolStripMenuItem81.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem81.Tag = "Target"
        Me.ToolStripMenuItem81.Text = "Target"
        Me.ToolStripMenuItem179.Name = "ToolStripMenuItem179"
        Me.ToolStripMenuItem179.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem179.Tag = "Lambda 1"
        Me.ToolStripMenuItem179.Text = "CAN Lambda 1"
        Me.ToolStripMenuItem178.Name = "ToolStripMenuItem178"
        Me.ToolStripMenuItem178.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem178.Tag = "Lambda 2"
        Me.ToolStripMenuItem178.Text = "CAN Lambda 2"
        Me.ToolStripMenuItem177.Name = "ToolStripMenuItem177"
        Me.ToolStripMenuItem177.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem177.Tag = "Lambda 3"
        Me.ToolStripMenuItem177.Text = "CAN Lambda 3"
        Me.ToolStripMenuItem82.Name = "ToolStripMenuItem82"
        Me.ToolStripMenuItem82.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem82.Tag = "Lambda 4"
        Me.ToolStripMenuItem82.Text = "CAN Lambda 4"
        Me.ToolStripMenuItem83.Name = "ToolStripMenuItem83"
        Me.ToolStripMenuItem83.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem83.Tag = "Analog 1"
        Me.ToolStripMenuItem83.Text = "Analog 1"
        Me.ToolStripMenuItem84.Name = "ToolStripMenuItem84"
        Me.ToolStripMenuItem84.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem84.Tag = "Analog 2"
        Me.ToolStripMenuItem84.Text = "Analog 2"
        Me.ToolStripMenuItem85.Name = "ToolStripMenuItem85"
        Me.ToolStripMenuItem85.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem85.Tag = "Analog 3"
        Me.ToolStripMenuItem85.Text = "Analog 3"
        Me.ToolStripMenuItem86.Name = "ToolStripMenuItem86"
        Me.ToolStripMenuItem86.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem86.Tag = "Analog 4"
        Me.ToolStripMenuItem86.Text = "Analog 4"
        Me.ToolStripMenuItem90.Name = "ToolStripMenuItem90"
        Me.ToolStripMenuItem90.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem90.Tag = "Math 1"
        Me.ToolStripMenuItem90.Text = "Math 1"
        Me.ToolStripMenuItem91.Name = "ToolStripMenuItem91"
        Me.ToolStripMenuItem91.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem91.Tag = "Math 2"
        Me.ToolStripMenuItem91.Text = "Math 2"
        Me.ToolStripMenuItem92.Name = "ToolStripMenuItem92"
        Me.ToolStripMenuItem92.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem92.Tag = "Math 3"
        Me.ToolStripMenuItem92.Text = "Math 3"
        Me.ToolStripMenuItem93.Name = "ToolStripMenuItem93"
        Me.ToolStripMenuItem93.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem93.Tag = "Math 4"
        Me.ToolStripMenuItem93.Text = "Math 4"
        Me.ToolStripMenuItem94.Name = "ToolStripMenuItem94"
        Me.ToolStripMenuItem94.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem94.Tag = "Math 5"
        Me.ToolStripMenuItem94.Text = "Math 5"
        Me.ToolStripMenuItem95.Name = "ToolStripMenuItem95"
        Me.ToolStripMenuItem95.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem95.Tag = "Math 6"
        Me.ToolStripMenuItem95.Text = "Math 6"
        Me.ToolStripMenuItem96.Name = "ToolStripMenuItem96"
        Me.ToolStripMenuItem96.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem96.Tag = "Proportional"
        Me.ToolStripMenuItem96.Text = "Proportional of PID"
        Me.ToolStripMenuItem97.Name = "ToolStripMenuItem97"
        Me.ToolStripMenuItem97.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem97.Tag = "Integral"
        Me.ToolStripMenuItem97.Text = "Integral of PID"
        Me.ToolStripMenuItem98.Name = "ToolStripMenuItem98"
        Me.ToolStripMenuItem98.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem98.Tag = "Differential"
        Me.ToolStripMenuItem98.Text = "Differential of PID"
        Me.AirTemperatureToolStripMenuItem5.Name = "AirTemperatureToolStripMenuItem5"
        Me.AirTemperatureToolStripMenuItem5.Size = New System.Drawing.Size(181, 22)
        Me.AirTemperatureToolStripMenuItem5.Tag = "Air Temperature"
        Me.AirTemperatureToolStripMenuItem5.Text = "Air Temperature"
        Me.BaroPressureToolStripMenuItem4.Name = "BaroPressureToolStripMenuItem4"
        Me.BaroPressureToolStripMenuItem4.Size = New System.Drawing.Size(181, 22)
        Me.BaroPressureToolStripMenuItem4.Tag = "Baro Pressure"
        Me.BaroPressureToolStripMenuItem4.Text = "Baro Pressure"
        Me.HubTargetSpeed3ToolStripMenuItem316.Name = "HubTargetSpeed3ToolStripMenuItem316"
        Me.HubTargetSpeed3ToolStripMenuItem316.Size = New System.Drawing.Size(181, 22)
        Me.HubTargetSpeed3ToolStripMenuItem316.Tag = "Hub Target Speed"
        Me.HubTargetSpeed3ToolStripMenuItem316.Text = "Hub Target Speed"
        Me.Hub1LSpeed3ToolStripMenuItem317.Name = "Hub1LSpeed3ToolStripMenuItem317"
        Me.Hub1LSpeed3ToolStripMenuItem317.Size = New System.Drawing.Size(181, 22)
        Me.Hub1LSpeed3ToolStripMenuItem317.Tag = "Hub 1L RPM"
        Me.Hub1LSpeed3ToolStripMenuItem317.Text = "Hub 1L RPM"
        Me.Hub1RSpeed3ToolStripMenuItem318.Name = "Hub1RSpeed3ToolStripMenuItem318"
        Me.Hub1RSpeed3ToolStripMenuItem318.Size = New System.Drawing.Size(181, 22)
        Me.Hub1RSpeed3ToolStripMenuItem318.Tag = "Hub 1R RPM"
        Me.Hub1RSpeed3ToolStripMenuItem318.Text = "Hub 1R RPM"
        Me.Hub2LSpeed3ToolStripMenuItem319.Name = "Hub2LSpeed3ToolStripMenuItem319"
        Me.Hub2LSpeed3ToolStripMenuItem319.Size = New System.Drawing.Size(181, 22)
        Me.Hub2LSpeed3ToolStripMenuItem319.Tag = "Hub 2L RPM"
        Me.Hub2LSpeed3ToolStripMenuItem319.Text = "Hub 2L RPM"
        Me.Hub2RSpeed3ToolStripMenuItem320.Name = "Hub2RSpeed3ToolStripMenuItem320"
        Me.Hub2RSpeed3ToolStripMenuItem320.Size = New System.Drawing.Size(181, 22)
        Me.Hub2RSpeed3ToolStripMenuItem320.Tag = "Hub 2R RPM"
        Me.Hub2RSpeed3ToolStripMenuItem320.Text = "Hub 2R RPM"
        Me.Hub1LTemp3ToolStripMenuItem.Name = "Hub1LTemp3ToolStripMenuItem"
        Me.Hub1LTemp3ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Hub1LTemp3ToolStripMenuItem.Tag = "Hub 1L Temp"
        Me.Hub1LTemp3ToolStripMenuItem.Text = "Hub 1L Temp"
        Me.Hub1RTemp3ToolStripMenuItem.Name = "Hub1RTemp3ToolStripMenuItem"
        Me.Hub1RTemp3ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Hub1RTemp3ToolStripMenuItem.Tag = "Hub 1R Temp"
        Me.Hub1RTemp3ToolStripMenuItem.Text = "Hub 1R Temp"
        Me.Hub2LTemp3ToolStripMenuItem.Name = "Hub2LTemp3ToolStripMenuItem"
        Me.Hub2LTemp3ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Hub2LTemp3ToolStripMenuItem.Tag = "Hub 2L Temp"
        Me.Hub2LTemp3ToolStripMenuItem.Text = "Hub 2L Temp"
        Me.Hub2RTemp3ToolStripMenuItem.Name = "Hub2RTemp3ToolStripMenuItem"
        Me.Hub2RTemp3ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Hub2RTemp3ToolStripMenuItem.Tag = "Hub 2R Temp"
        Me.Hub2RTemp3ToolStripMenuItem.Text = "Hub 2R Temp"
        Me.Hub1LTorque3ToolStripMenuItem325.Name = "Hub1LTorque3ToolStripMenuItem325"
        Me.Hub1LTorque3ToolStripMenuItem325.Size = New System.Drawing.Size(181, 22)
        Me.Hub1LTorque3ToolStripMenuItem325.Tag = "Hub 1L Torque"
        Me.Hub1LTorque3ToolStripMenuItem325.Text = "Hub 1L Torque"
        Me.Hub1RTorque3ToolStripMenuItem326.Name = "Hub1RTorque3ToolStripMenuItem326"
        Me.Hub1RTorque3ToolStripMenuItem326.Size = New System.Drawing.Size(181, 22)
        Me.Hub1RTorque3ToolStripMenuItem326.Tag = "Hub 1R Torque"
        Me.Hub1RTorque3ToolStripMenuItem326.Text = "Hub 1R Torque"
        Me.Hub2LTorque3ToolStripMenuItem327.Name = "Hub2LTorque3ToolStripMenuItem327"
        Me.Hub2LTorque3ToolStripMenuItem327.Size = New System.Drawing.Size(181, 22)
        Me.Hub2LTorque3ToolStripMenuItem327.Tag = "Hub 2L Torque"
        Me.Hub2LTorque3ToolStripMenuItem327.Text = "Hub 2L Torque"
        Me.Hub2RTorque3ToolStripMenuItem328.Name = "Hub2RTorque3ToolStripMenuItem328"
        Me.Hub2RTorque3ToolStripMenuItem328.Size = New System.Drawing.Size(181, 22)
        Me.Hub2RTorque3ToolStripMenuItem328.Tag = "Hub 2R Torque"
        Me.Hub2RTorque3ToolStripMenuItem328.Text = "Hub 2R Torque"
        Me.Hub1LBrakeDuty3ToolStripMenuItem329.Name = "Hub1LBrakeDuty3ToolStripMenuItem329"
        Me.Hub1LBrakeDuty3ToolStripMenuItem329.Size = New System.Drawing.Size(181, 22)
        Me.Hub1LBrakeDuty3ToolStripMenuItem329.Tag = "Hub 1L Brake Duty"
        Me.Hub1LBrakeDuty3ToolStripMenuItem329.Text = "Hub 1L Brake Duty"
        Me.Hub1RBrakeDuty3ToolStripMenuItem330.Name = "Hub1RBrakeDuty3ToolStripMenuItem330"
        Me.Hub1RBrakeDuty3ToolStripMenuItem330.Size = New System.Drawing.Size(181, 22)
        Me.Hub1RBrakeDuty3ToolStripMenuItem330.Tag = "Hub 1R Brake Duty"
        Me.Hub1RBrakeDuty3ToolStripMenuItem330.Text = "Hub 1R Brake Duty"
        Me.Hub2LBrakeDuty3ToolStripMenuItem331.Name = "Hub2LBrakeDuty3ToolStripMenuItem331"
        Me.Hub2LBrakeDuty3ToolStripMenuItem331.Size = New System.Drawing.Size(181, 22)
        Me.Hub2LBrakeDuty3ToolStripMenuItem331.Tag = "Hub 2L Brake Duty"
        Me.Hub2LBrakeDuty3ToolStripMenuItem331.Text = "Hub 2L Brake Duty"
        Me.Hub2RBrakeDuty3ToolStripMenuItem332.Name = "Hub2RBrakeDuty3ToolStripMenuItem332"
        Me.Hub2RBrakeDuty3ToolStripMenuItem332.Size = New System.Drawing.Size(181, 22)
        Me.Hub2RBrakeDuty3ToolStripMenuItem332.Tag = "Hub 2R Brake Duty"
        Me.Hub2RBrakeDuty3ToolStripMenuItem332.Text = "Hub 2R Brake Duty"
        Me.VehicleSpeed3ToolStripMenuItem.Name = "VehicleSpeed3ToolStripMenuItem"
        Me.VehicleSpeed3ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.VehicleSpeed3ToolStripMenuItem.Tag = "Vehicle Speed KM/H"
        Me.VehicleSpeed3ToolStripMenuItem.Text = "Vehicle Speed KM/H"
        Me.EasyTuneToolStripMenuItem.Enabled = False
        Me.EasyTuneToolStripMenuItem.Name = "EasyTuneToolStripMenuItem"
        Me.EasyTuneToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.EasyTuneToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.EasyTuneToolStripMenuItem.Text = "Easy-Tune"
        Me.EasyTuneToolStripMenuItem.Visible = False
        Me.RPMBrakeToolStripMenuItem.Name = "RPMBrakeToolStripMenuItem"
        Me.RPMBrakeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RPMBrakeToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.RPMBrakeToolStripMenuItem.Text = "RPM and Brake Settings"
        Me.EndOfTestCommentsToolStripMenuItem.Name = "EndOfTestCommentsToolStripMenuItem"
        Me.EndOfTestCommentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.EndOfTestCommentsToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.EndOfTestCommentsToolStripMenuItem.Text = "End of test comments"
        Me.EngineAnalyzeToolStripMenuItem.Name = "EngineAnalyzeToolStripMenuItem"
        Me.EngineAnalyzeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.EngineAnalyzeToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.EngineAnalyzeToolStripMenuItem.Text = "Engine analyze"
        Me.GraphsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneralToolStripMenuItem, Me.LoadcellsToolStripMenuItem, Me.AnalogsToolStripMenuItem, Me.MixtureToolStripMenuItem, Me.EGTToolStripMenuItem, Me.CANOBDToolStripMenuItem, Me.MathChannelsToolStripMenuItem, Me.AllLiveDataToolStripMenuItem})
        Me.GraphsToolStripMenuItem.Name = "GraphsToolStripMenuItem"
        Me.GraphsToolStripMenuItem.Size = New System.Drawing.Size(93, 20)
        Me.GraphsToolStripMenuItem.Text = "Configuration"
        Me.GeneralToolStripMenuItem.Name = "GeneralToolStripMenuItem"
        Me.GeneralToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.GeneralToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.GeneralToolStripMenuItem.Text = "General"
        Me.LoadcellsToolStripMenuItem.Name = "LoadcellsToolStripMenuItem"
        Me.LoadcellsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.LoadcellsToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.LoadcellsToolStripMenuItem.Text = "Dyno values"
        Me.AnalogsToolStripMenuItem.Name = "AnalogsToolStripMenuItem"
        Me.AnalogsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F3), System.Windows.Forms.Keys)
        Me.AnalogsToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.AnalogsToolStripMenuItem.Text = "Analog inputs"
        Me.MixtureToolStripMenuItem.Enabled = False
        Me.MixtureToolStripMenuItem.Name = "MixtureToolStripMenuItem"
        Me.MixtureToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.MixtureToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.MixtureToolStripMenuItem.Text = "Mixture sensor"
        Me.MixtureToolStripMenuItem.Visible = False
        Me.EGTToolStripMenuItem.Enabled = False
        Me.EGTToolStripMenuItem.Name = "EGTToolStripMenuItem"
        Me.EGTToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.EGTToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.EGTToolStripMenuItem.Text = "EGT sensor"
        Me.EGTToolStripMenuItem.Visible = False
        Me.CANOBDToolStripMenuItem.Name = "CANOBDToolStripMenuItem"
        Me.CANOBDToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F6), System.Windows.Forms.Keys)
        Me.CANOBDToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.CANOBDToolStripMenuItem.Text = "ECU CAN / OBD"
        Me.MathChannelsToolStripMenuItem.Name = "MathChannelsToolStripMenuItem"
        Me.MathChannelsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys)
        Me.MathChannelsToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.MathChannelsToolStripMenuItem.Text = "Math Channels"
        Me.AllLiveDataToolStripMenuItem.Name = "AllLiveDataToolStripMenuItem"
        Me.AllLiveDataToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F8), System.Windows.Forms.Keys)
        Me.AllLiveDataToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.AllLiveDataToolStripMenuItem.Text = "All live data"
        Me.AllLiveDataToolStripMenuItem.Visible = False
        Me.ConfigurationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelviliaMonitorToolStripMenuItem, Me.DemoModeMenuItem, Me.ToolStripMenuItem5, Me.ValidateToolStripMenuItem, Me.DebugToolStripMenuItem, Me.BootloaderToolStripMenuItem, Me.ValintatestiToolStripMenuItem})
        Me.ConfigurationToolStripMenuItem.Name = "ConfigurationToolStripMenuItem"
        Me.ConfigurationToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.ConfigurationToolStripMenuItem.Text = "About"
        Me.SelviliaMonitorToolStripMenuItem.Name = "SelviliaMonitorToolStripMenuItem"
        Me.SelviliaMonitorToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.SelviliaMonitorToolStripMenuItem.Text = "Selvilia Monitor v1.13.59"
        Me.DemoModeMenuItem.Name = "DemoModeMenuItem"
        Me.DemoModeMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.DemoModeMenuItem.Text = "Demo Mode"
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(213, 22)
        Me.ToolStripMenuItem5.Text = "Start Stop Test"
        Me.ToolStripMenuItem5.Visible = False
        Me.ValidateToolStripMenuItem.Name = "ValidateToolStripMenuItem"
        Me.ValidateToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.ValidateToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ValidateToolStripMenuItem.Text = "Validate Ratio"
        Me.ValidateToolStripMenuItem.Visible = False
        Me.DebugToolStripMenuItem.Name = "DebugToolStripMenuItem"
        Me.DebugToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.DebugToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.DebugToolStripMenuItem.Text = "Debug"
        Me.DebugToolStripMenuItem.Visible = False
        Me.BootloaderToolStripMenuItem.Name = "BootloaderToolStripMenuItem"
        Me.BootloaderToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+Maj+F1"
        Me.BootloaderToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.BootloaderToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.BootloaderToolStripMenuItem.Text = "Bootloader"
        Me.BootloaderToolStripMenuItem.Visible = False
        Me.ValintatestiToolStripMenuItem.Name = "ValintatestiToolStripMenuItem"
        Me.ValintatestiToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ValintatestiToolStripMenuItem.Text = "Valintatesti"
        Me.ValintatestiToolStripMenuItem.Visible = False
        Me.ConnectTimer.Enabled = True
        Me.ConnectTimer.Interval = 500
        Me.PrintDialog1.UseEXDialog = True
        Me.LineTimer.Enabled = True
        Me.LineTimer.Interval = 200
        Me.IdleTimer.Enabled = True
        Me.IdleTimer.Interval = 1000
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1922, 878)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Selvilia Monitor - Status: Not Connected"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabCANOBD.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.NumericUpDownCANPlexBaseID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.TabMath.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.TabAnalogs.ResumeLayout(False)
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox53.PerformLayout()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox44.PerformLayout()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox43.PerformLayout()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox52.PerformLayout()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDyno.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        Me.TabRealTime.ResumeLayout(False)
        Me.TabRealTime.PerformLayout()
        CType(Me.ChartHub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartRPM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxBigLower.ResumeLayout(False)
        Me.GroupBoxTopRight.ResumeLayout(False)
        Me.GroupBoxLowerLeft.ResumeLayout(False)
        Me.GroupBoxLowerRight.ResumeLayout(False)
        Me.GroupBoxTopLeft.ResumeLayout(False)
        Me.GroupBoxBigUpper.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.TabTest.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TireDragCoeffNumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TireRadiusNumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WeightNumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirFrictionCoeffNumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrontalAreaNumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabLogo.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabGraph.ResumeLayout(False)
        Me.TabGraph.PerformLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabValues.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabF5.ResumeLayout(False)
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox46.PerformLayout()
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox47.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        CType(Me.NumericUpDownExternalRPMMathVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownRatio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownTargetRPM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.TextBoxBrakeRamp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabEasyTune.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.TabEndOfTest.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox45.PerformLayout()
        CType(Me.NumericUpDownFiltering, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox49.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.TabMixture.ResumeLayout(False)
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox54.PerformLayout()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabEGT.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox41.PerformLayout()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabDebug.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.AnalogVoltCorrNumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempCorrNumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarocorrNumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FrictioncoeffNumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.TabAllData.ResumeLayout(False)
        Me.TabAllData.PerformLayout()
        Me.GroupBoxAllLiveExtRPM.ResumeLayout(False)
        Me.GroupBoxAllLiveExtRPM.PerformLayout()
        Me.GroupBoxAllDataKnock.ResumeLayout(False)
        Me.GroupBoxAllDataKnock.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabAnalyze.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.NumericUpDownAnalyzeRPM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownAnalyzeRPM1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
