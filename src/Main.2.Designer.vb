Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("CANMsg0")
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("")
        Me.UlHub1RTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UlHub2LTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UlHub2RTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UlHub1LTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UlHub1RTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UlHub2LTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UlHub2RTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UlHub1LBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UlHub1RBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UlHub2LBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UlHub2RBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UlVehiclespeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem107 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem108 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem109 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem110 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem111 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem112 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem113 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem114 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem115 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem116 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem117 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem118 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem119 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem120 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirTemperatureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaroPressureToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHubTargetSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub1LSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub1RSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub2LSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub2RSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub1LTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub1RTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub2LTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub2RTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub1LTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub1RTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub2LTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub2RTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub1LBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub1RBrakedutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub2LBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrHub2RBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UrVehicleSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem121 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem122 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem123 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem124 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem125 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem126 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem127 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem128 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem129 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem130 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem131 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem132 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem133 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem134 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirTemperatureToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaroPressureToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHubTargetSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub1LSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub1RSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub2LSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub2RSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub1LTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub1RTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub2LTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub2RTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub1LTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub1RTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub2LTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub2RTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHUb1LBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub1RBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub2LBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlHub2RBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlVehicleSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem135 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem136 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem137 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem138 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem139 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem140 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem141 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem142 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem143 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem144 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem145 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem146 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem147 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem148 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirTemperatureToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaroPressureToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHubTargetSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub1LSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub1RSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub2LSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub2RSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub1LTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub1RTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub2LTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub2RTempToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub1LTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub1RTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub2LTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub2RTorqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub1LBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub1RBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub2LBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrHub2RBrakeDutyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LrVehicleSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GraphsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem173 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem172 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem171 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem57 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem58 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirTemperatureToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaroPressureToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HubTargetSpeed1ToolStripMenuItem282 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1LSpeed1ToolStripMenuItem283 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1RSpeed1ToolStripMenuItem284 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2LSpeed1ToolStripMenuItem285 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2RSpeed1ToolStripMenuItem286 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1LTemp1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1RTemp1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2LTemp1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2RTemp1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1LTorque1ToolStripMenuItem291 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1RTorque1ToolStripMenuItem292 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2LTorque1ToolStripMenuItem293 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2RTorque1ToolStripMenuItem294 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1LBrakeDuty1ToolStripMenuItem295 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1RBrakeDuty1ToolStripMenuItem296 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2LBrakeDuty1ToolStripMenuItem297 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2RBrakeDuty1ToolStripMenuItem298 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VehicleSpeed1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem59 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem60 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem61 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem176 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem175 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem174 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem62 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem63 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem64 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem65 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem66 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem67 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem68 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem69 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem73 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem74 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem76 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem77 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem78 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirTemperatureToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaroPressureToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HubTargetSpeed2ToolStripMenuItem299 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1LSpeed2ToolStripMenuItem300 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1RSpeed2ToolStripMenuItem301 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2LSpeed2ToolStripMenuItem302 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2RSpeed2ToolStripMenuItem303 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1LTemp2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1RTemp2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2LTemp2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2RTemp2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1LTorque2ToolStripMenuItem308 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1RTorque2ToolStripMenuItem309 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2LTorque2ToolStripMenuItem310 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2RTorque2ToolStripMenuItem311 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1LBrakeDuty2ToolStripMenuItem312 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1RBrakeDuty2ToolStripMenuItem313 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2LBrakeDuty2ToolStripMenuItem314 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2RBrakeDuty2ToolStripMenuItem315 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VehicleSpeed2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem79 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem80 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem81 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem179 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem178 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem177 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem82 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem83 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem84 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem85 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem86 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem90 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem91 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem92 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem93 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem94 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem95 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem96 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem97 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem98 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AirTemperatureToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BaroPressureToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HubTargetSpeed3ToolStripMenuItem316 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1LSpeed3ToolStripMenuItem317 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1RSpeed3ToolStripMenuItem318 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2LSpeed3ToolStripMenuItem319 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2RSpeed3ToolStripMenuItem320 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1LTemp3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1RTemp3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2LTemp3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2RTemp3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1LTorque3ToolStripMenuItem325 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1RTorque3ToolStripMenuItem326 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2LTorque3ToolStripMenuItem327 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2RTorque3ToolStripMenuItem328 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1LBrakeDuty3ToolStripMenuItem329 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub1RBrakeDuty3ToolStripMenuItem330 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2LBrakeDuty3ToolStripMenuItem331 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Hub2RBrakeDuty3ToolStripMenuItem332 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VehicleSpeed3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EasyTuneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RPMBrakeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EndOfTestCommentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EngineAnalyzeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GraphsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadcellsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalogsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MixtureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EGTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CANOBDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MathChannelsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllLiveDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelviliaMonitorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DemoModeMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValidateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BootloaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ValintatestiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnectTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.LineTimer = New System.Windows.Forms.Timer(Me.components)
        Me.IdleTimer = New System.Windows.Forms.Timer(Me.components)
        Me.TabCANOBD.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.NumericUpDownCANPlexBaseID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox34.SuspendLayout()
        Me.TabMath.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.TabAnalogs.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox44.SuspendLayout()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox43.SuspendLayout()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox52.SuspendLayout()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDyno.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.TabRealTime.SuspendLayout()
        CType(Me.ChartHub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartRPM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxBigLower.SuspendLayout()
        Me.GroupBoxTopRight.SuspendLayout()
        Me.GroupBoxLowerLeft.SuspendLayout()
        Me.GroupBoxLowerRight.SuspendLayout()
        Me.GroupBoxTopLeft.SuspendLayout()
        Me.GroupBoxBigUpper.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.TabTest.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TireDragCoeffNumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TireRadiusNumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeightNumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirFrictionCoeffNumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrontalAreaNumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabLogo.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabGraph.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabValues.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabF5.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        CType(Me.NumericUpDownExternalRPMMathVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownRatio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownTargetRPM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.TextBoxBrakeRamp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabEasyTune.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.TabEndOfTest.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        CType(Me.NumericUpDownFiltering, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.TabMixture.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabEGT.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabDebug.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.AnalogVoltCorrNumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempCorrNumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarocorrNumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FrictioncoeffNumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabAllData.SuspendLayout()
        Me.GroupBoxAllLiveExtRPM.SuspendLayout()
        Me.GroupBoxAllDataKnock.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabAnalyze.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.NumericUpDownAnalyzeRPM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnalyzeRPM1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'readTimer
        '
        Me.readTimer.Interval = 10
        '
        'TabCANOBD
        '
        Me.TabCANOBD.BackColor = System.Drawing.Color.Black
        Me.TabCANOBD.Controls.Add(Me.GroupBox17)
        Me.TabCANOBD.Controls.Add(Me.GroupBox34)
        Me.TabCANOBD.Location = New System.Drawing.Point(4, 34)
        Me.TabCANOBD.Margin = New System.Windows.Forms.Padding(2)
        Me.TabCANOBD.Name = "TabCANOBD"
        Me.TabCANOBD.Size = New System.Drawing.Size(1909, 1019)
        Me.TabCANOBD.TabIndex = 5
        Me.TabCANOBD.Text = "CAN / OBD"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.Black
        Me.GroupBox17.Controls.Add(Me.LabelCANPlexID)
        Me.GroupBox17.Controls.Add(Me.NumericUpDownCANPlexBaseID)
        Me.GroupBox17.Controls.Add(Me.ListView1)
        Me.GroupBox17.Controls.Add(Me.CheckBoxCANEGT)
        Me.GroupBox17.Controls.Add(Me.CheckBoxCANEXTRPM)
        Me.GroupBox17.Controls.Add(Me.CheckBoxCANPlex)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox17.Location = New System.Drawing.Point(942, 230)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(522, 438)
        Me.GroupBox17.TabIndex = 44
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Other CAN Devices"
        '
        'LabelCANPlexID
        '
        Me.LabelCANPlexID.AutoSize = True
        Me.LabelCANPlexID.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCANPlexID.ForeColor = System.Drawing.Color.White
        Me.LabelCANPlexID.Location = New System.Drawing.Point(334, 70)
        Me.LabelCANPlexID.Name = "LabelCANPlexID"
        Me.LabelCANPlexID.Size = New System.Drawing.Size(103, 29)
        Me.LabelCANPlexID.TabIndex = 41
        Me.LabelCANPlexID.Text = "Base ID:"
        '
        'NumericUpDownCANPlexBaseID
        '
        Me.NumericUpDownCANPlexBaseID.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownCANPlexBaseID.Hexadecimal = True
        Me.NumericUpDownCANPlexBaseID.Location = New System.Drawing.Point(443, 70)
        Me.NumericUpDownCANPlexBaseID.Maximum = New Decimal(New Integer() {2047, 0, 0, 0})
        Me.NumericUpDownCANPlexBaseID.Name = "NumericUpDownCANPlexBaseID"
        Me.NumericUpDownCANPlexBaseID.Size = New System.Drawing.Size(59, 29)
        Me.NumericUpDownCANPlexBaseID.TabIndex = 46
        Me.NumericUpDownCANPlexBaseID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CANMsgNo, Me.ChannelName, Me.CANID, Me.OFFSET, Me.DataLen})
        Me.ListView1.Enabled = False
        Me.ListView1.HideSelection = False
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15})
        Me.ListView1.Location = New System.Drawing.Point(-882, 205)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1144, 627)
        Me.ListView1.TabIndex = 45
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.Visible = False
        '
        'CANMsgNo
        '
        Me.CANMsgNo.Text = "Msg No"
        Me.CANMsgNo.Width = 140
        '
        'ChannelName
        '
        Me.ChannelName.Text = "Channel Name"
        Me.ChannelName.Width = 171
        '
        'CANID
        '
        Me.CANID.Text = "Can Id"
        Me.CANID.Width = 167
        '
        'OFFSET
        '
        Me.OFFSET.Text = "Data Offset"
        Me.OFFSET.Width = 151
        '
        'DataLen
        '
        Me.DataLen.Text = "Data Length"
        Me.DataLen.Width = 162
        '
        'CheckBoxCANEGT
        '
        Me.CheckBoxCANEGT.AutoSize = True
        Me.CheckBoxCANEGT.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxCANEGT.ForeColor = System.Drawing.Color.White
        Me.CheckBoxCANEGT.Location = New System.Drawing.Point(25, 142)
        Me.CheckBoxCANEGT.Name = "CheckBoxCANEGT"
        Me.CheckBoxCANEGT.Size = New System.Drawing.Size(185, 33)
        Me.CheckBoxCANEGT.TabIndex = 2
        Me.CheckBoxCANEGT.Text = "Selvilia EGT"
        Me.CheckBoxCANEGT.UseVisualStyleBackColor = True
        Me.CheckBoxCANEGT.Visible = False
        '
        'CheckBoxCANEXTRPM
        '
        Me.CheckBoxCANEXTRPM.AutoSize = True
        Me.CheckBoxCANEXTRPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxCANEXTRPM.ForeColor = System.Drawing.Color.White
        Me.CheckBoxCANEXTRPM.Location = New System.Drawing.Point(25, 103)
        Me.CheckBoxCANEXTRPM.Name = "CheckBoxCANEXTRPM"
        Me.CheckBoxCANEXTRPM.Size = New System.Drawing.Size(237, 33)
        Me.CheckBoxCANEXTRPM.TabIndex = 1
        Me.CheckBoxCANEXTRPM.Text = "Selvilia EXTRPM"
        Me.CheckBoxCANEXTRPM.UseVisualStyleBackColor = True
        Me.CheckBoxCANEXTRPM.Visible = False
        '
        'CheckBoxCANPlex
        '
        Me.CheckBoxCANPlex.AutoSize = True
        Me.CheckBoxCANPlex.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxCANPlex.ForeColor = System.Drawing.Color.White
        Me.CheckBoxCANPlex.Location = New System.Drawing.Point(25, 64)
        Me.CheckBoxCANPlex.Name = "CheckBoxCANPlex"
        Me.CheckBoxCANPlex.Size = New System.Drawing.Size(235, 33)
        Me.CheckBoxCANPlex.TabIndex = 0
        Me.CheckBoxCANPlex.Text = "Plex Knock Sensor"
        Me.CheckBoxCANPlex.UseVisualStyleBackColor = True
        '
        'GroupBox34
        '
        Me.GroupBox34.BackColor = System.Drawing.Color.Black
        Me.GroupBox34.Controls.Add(Me.Label32)
        Me.GroupBox34.Controls.Add(Me.ComboBoxCANECUType)
        Me.GroupBox34.Controls.Add(Me.Label52)
        Me.GroupBox34.Controls.Add(Me.Label54)
        Me.GroupBox34.Controls.Add(Me.Label55)
        Me.GroupBox34.Controls.Add(Me.Label61)
        Me.GroupBox34.Controls.Add(Me.Label62)
        Me.GroupBox34.Controls.Add(Me.Label63)
        Me.GroupBox34.Controls.Add(Me.Label64)
        Me.GroupBox34.Controls.Add(Me.Label65)
        Me.GroupBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox34.Location = New System.Drawing.Point(387, 230)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(522, 438)
        Me.GroupBox34.TabIndex = 43
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "CAN ECU-Setup"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(28, 131)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(142, 29)
        Me.Label32.TabIndex = 40
        Me.Label32.Text = "Live Values:"
        '
        'ComboBoxCANECUType
        '
        Me.ComboBoxCANECUType.Enabled = False
        Me.ComboBoxCANECUType.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxCANECUType.FormattingEnabled = True
        Me.ComboBoxCANECUType.Items.AddRange(New Object() {"Generic OBD", "e-RACE Black", "Motec M1", "MaxxECU"})
        Me.ComboBoxCANECUType.Location = New System.Drawing.Point(257, 62)
        Me.ComboBoxCANECUType.Name = "ComboBoxCANECUType"
        Me.ComboBoxCANECUType.Size = New System.Drawing.Size(240, 37)
        Me.ComboBoxCANECUType.TabIndex = 7
        Me.ComboBoxCANECUType.Text = "Future feature"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(28, 383)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(213, 29)
        Me.Label52.TabIndex = 15
        Me.Label52.Text = "Map Pressure = ---"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(28, 64)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(235, 29)
        Me.Label54.TabIndex = 4
        Me.Label54.Text = "ECU CAN-Bus Type:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(28, 313)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(298, 29)
        Me.Label55.TabIndex = 13
        Me.Label55.Text = "Engine Coolant Temp = ---"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(28, 348)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(232, 29)
        Me.Label61.TabIndex = 14
        Me.Label61.Text = "Intake Air Temp = ---"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(28, 243)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(209, 29)
        Me.Label62.TabIndex = 11
        Me.Label62.Text = "Ignition Angle = ---"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(28, 278)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(199, 29)
        Me.Label63.TabIndex = 12
        Me.Label63.Text = "Engine Load = ---"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(28, 173)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(116, 29)
        Me.Label64.TabIndex = 9
        Me.Label64.Text = "RPM = ---"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(28, 208)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(239, 29)
        Me.Label65.TabIndex = 10
        Me.Label65.Text = "Throttle Position = ---"
        '
        'TabMath
        '
        Me.TabMath.BackColor = System.Drawing.Color.Black
        Me.TabMath.Controls.Add(Me.GroupBox37)
        Me.TabMath.Controls.Add(Me.GroupBox36)
        Me.TabMath.Controls.Add(Me.GroupBox20)
        Me.TabMath.Controls.Add(Me.GroupBox19)
        Me.TabMath.Controls.Add(Me.GroupBox18)
        Me.TabMath.Controls.Add(Me.GroupBox35)
        Me.TabMath.Location = New System.Drawing.Point(4, 34)
        Me.TabMath.Margin = New System.Windows.Forms.Padding(2)
        Me.TabMath.Name = "TabMath"
        Me.TabMath.Size = New System.Drawing.Size(1909, 1019)
        Me.TabMath.TabIndex = 6
        Me.TabMath.Text = "Math Channels"
        '
        'GroupBox37
        '
        Me.GroupBox37.BackColor = System.Drawing.Color.Black
        Me.GroupBox37.Controls.Add(Me.Label142)
        Me.GroupBox37.Controls.Add(Me.TextDecimal6)
        Me.GroupBox37.Controls.Add(Me.LabelMathResult6)
        Me.GroupBox37.Controls.Add(Me.Label144)
        Me.GroupBox37.Controls.Add(Me.Label145)
        Me.GroupBox37.Controls.Add(Me.ComboBoxB6)
        Me.GroupBox37.Controls.Add(Me.ComboBoxO6)
        Me.GroupBox37.Controls.Add(Me.ComboBoxA6)
        Me.GroupBox37.Controls.Add(Me.Label146)
        Me.GroupBox37.Controls.Add(Me.Math6NameTextBox)
        Me.GroupBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox37.Location = New System.Drawing.Point(1282, 565)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(589, 305)
        Me.GroupBox37.TabIndex = 66
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Math Channel 6"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.Location = New System.Drawing.Point(15, 209)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(314, 29)
        Me.Label142.TabIndex = 59
        Me.Label142.Text = "Constant Decimal (if used) ="
        '
        'TextDecimal6
        '
        Me.TextDecimal6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextDecimal6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDecimal6.Location = New System.Drawing.Point(335, 206)
        Me.TextDecimal6.Name = "TextDecimal6"
        Me.TextDecimal6.Size = New System.Drawing.Size(240, 35)
        Me.TextDecimal6.TabIndex = 58
        Me.TextDecimal6.Text = "1"
        Me.TextDecimal6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelMathResult6
        '
        Me.LabelMathResult6.AutoSize = True
        Me.LabelMathResult6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMathResult6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelMathResult6.Location = New System.Drawing.Point(15, 260)
        Me.LabelMathResult6.Name = "LabelMathResult6"
        Me.LabelMathResult6.Size = New System.Drawing.Size(332, 29)
        Me.LabelMathResult6.TabIndex = 57
        Me.LabelMathResult6.Text = "Math Value After Formula = ---"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label144.Location = New System.Drawing.Point(14, 106)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(108, 29)
        Me.Label144.TabIndex = 55
        Me.Label144.Text = "Formula:"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Location = New System.Drawing.Point(15, 156)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(247, 29)
        Me.Label145.TabIndex = 54
        Me.Label145.Text = "Math Channel Value ="
        '
        'ComboBoxB6
        '
        Me.ComboBoxB6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxB6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxB6.FormattingEnabled = True
        Me.ComboBoxB6.Items.AddRange(New Object() {"Constant", "Hub 1L RPM", "Hub 1R RPM", "Hub 2L RPM", "Hub 2R RPM", "Hub 1L Torque", "Hub 1R Torque", "Hub 2L Torque", "Hub 2R Torque", "Hub 1L Temp", "Hub 1R Temp", "Hub 2L Temp", "Hub 2R Temp", "Hub 1L Brake Duty", "Hub 1R Brake Duty", "Hub 2L Brake Duty", "Hub 2R Brake Duty", "Hub Brake Target RPM", "Proportional", "Integral", "Differential", "Baro Temperature", "Baro Pressure", "Din Weather Factor", "Math 1", "Math 2", "Math 3", "Math 4", "Math 5", "Math 6", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Vehicle Speed KM/H", "Distance", "Run Time", "Lambda 1", "Lambda 2", "Lambda 3", "Lambda 4", "Measured Eng. RPM", "Calculated Eng. RPM", "Knock Level 1", "Knock Level 2", "Knock Treshold"})
        Me.ComboBoxB6.Location = New System.Drawing.Point(458, 160)
        Me.ComboBoxB6.Name = "ComboBoxB6"
        Me.ComboBoxB6.Size = New System.Drawing.Size(125, 23)
        Me.ComboBoxB6.TabIndex = 53
        '
        'ComboBoxO6
        '
        Me.ComboBoxO6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxO6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxO6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxO6.FormattingEnabled = True
        Me.ComboBoxO6.Items.AddRange(New Object() {"+", "-", "/", "x", "%"})
        Me.ComboBoxO6.Location = New System.Drawing.Point(401, 160)
        Me.ComboBoxO6.Name = "ComboBoxO6"
        Me.ComboBoxO6.Size = New System.Drawing.Size(52, 23)
        Me.ComboBoxO6.TabIndex = 52
        '
        'ComboBoxA6
        '
        Me.ComboBoxA6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxA6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxA6.FormattingEnabled = True
        Me.ComboBoxA6.Items.AddRange(New Object() {"Constant", "Hub 1L RPM", "Hub 1R RPM", "Hub 2L RPM", "Hub 2R RPM", "Hub 1L Torque", "Hub 1R Torque", "Hub 2L Torque", "Hub 2R Torque", "Hub 1L Temp", "Hub 1R Temp", "Hub 2L Temp", "Hub 2R Temp", "Hub 1L Brake Duty", "Hub 1R Brake Duty", "Hub 2L Brake Duty", "Hub 2R Brake Duty", "Hub Brake Target RPM", "Proportional", "Integral", "Differential", "Baro Temperature", "Baro Pressure", "Din Weather Factor", "Math 1", "Math 2", "Math 3", "Math 4", "Math 5", "Math 6", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Vehicle Speed KM/H", "Distance", "Run Time", "Lambda 1", "Lambda 2", "Lambda 3", "Lambda 4", "Measured Eng. RPM", "Calculated Eng. RPM", "Knock Level 1", "Knock Level 2", "Knock Treshold"})
        Me.ComboBoxA6.Location = New System.Drawing.Point(270, 160)
        Me.ComboBoxA6.Name = "ComboBoxA6"
        Me.ComboBoxA6.Size = New System.Drawing.Size(125, 23)
        Me.ComboBoxA6.TabIndex = 51
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Location = New System.Drawing.Point(14, 50)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(259, 29)
        Me.Label146.TabIndex = 44
        Me.Label146.Text = "Channel / Value Name:"
        '
        'Math6NameTextBox
        '
        Me.Math6NameTextBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Math6NameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Math6NameTextBox.Location = New System.Drawing.Point(313, 47)
        Me.Math6NameTextBox.MaxLength = 14
        Me.Math6NameTextBox.Name = "Math6NameTextBox"
        Me.Math6NameTextBox.Size = New System.Drawing.Size(262, 35)
        Me.Math6NameTextBox.TabIndex = 43
        '
        'GroupBox36
        '
        Me.GroupBox36.BackColor = System.Drawing.Color.Black
        Me.GroupBox36.Controls.Add(Me.Label137)
        Me.GroupBox36.Controls.Add(Me.TextDecimal3)
        Me.GroupBox36.Controls.Add(Me.LabelMathResult3)
        Me.GroupBox36.Controls.Add(Me.Label139)
        Me.GroupBox36.Controls.Add(Me.Label140)
        Me.GroupBox36.Controls.Add(Me.ComboBoxB3)
        Me.GroupBox36.Controls.Add(Me.ComboBoxO3)
        Me.GroupBox36.Controls.Add(Me.ComboBoxA3)
        Me.GroupBox36.Controls.Add(Me.Label141)
        Me.GroupBox36.Controls.Add(Me.Math3NameTextBox)
        Me.GroupBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox36.Location = New System.Drawing.Point(1282, 148)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(589, 305)
        Me.GroupBox36.TabIndex = 63
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Math Channel 3"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Location = New System.Drawing.Point(15, 209)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(314, 29)
        Me.Label137.TabIndex = 59
        Me.Label137.Text = "Constant Decimal (if used) ="
        '
        'TextDecimal3
        '
        Me.TextDecimal3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextDecimal3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextDecimal3.Location = New System.Drawing.Point(335, 206)
        Me.TextDecimal3.Name = "TextDecimal3"
        Me.TextDecimal3.Size = New System.Drawing.Size(240, 35)
        Me.TextDecimal3.TabIndex = 58
        Me.TextDecimal3.Text = "1"
        Me.TextDecimal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelMathResult3
        '
        Me.LabelMathResult3.AutoSize = True
        Me.LabelMathResult3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMathResult3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelMathResult3.Location = New System.Drawing.Point(15, 260)
        Me.LabelMathResult3.Name = "LabelMathResult3"
        Me.LabelMathResult3.Size = New System.Drawing.Size(332, 29)
        Me.LabelMathResult3.TabIndex = 57
        Me.LabelMathResult3.Text = "Math Value After Formula = ---"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label139.Location = New System.Drawing.Point(14, 106)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(108, 29)
        Me.Label139.TabIndex = 55
        Me.Label139.Text = "Formula:"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Location = New System.Drawing.Point(15, 156)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(247, 29)
        Me.Label140.TabIndex = 54
        Me.Label140.Text = "Math Channel Value ="
        '
        'ComboBoxB3
        '
        Me.ComboBoxB3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxB3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxB3.FormattingEnabled = True
        Me.ComboBoxB3.Items.AddRange(New Object() {"Constant", "Hub 1L RPM", "Hub 1R RPM", "Hub 2L RPM", "Hub 2R RPM", "Hub 1L Torque", "Hub 1R Torque", "Hub 2L Torque", "Hub 2R Torque", "Hub 1L Temp", "Hub 1R Temp", "Hub 2L Temp", "Hub 2R Temp", "Hub 1L Brake Duty", "Hub 1R Brake Duty", "Hub 2L Brake Duty", "Hub 2R Brake Duty", "Hub Brake Target RPM", "Proportional", "Integral", "Differential", "Baro Temperature", "Baro Pressure", "Din Weather Factor", "Math 1", "Math 2", "Math 3", "Math 4", "Math 5", "Math 6", "Analog 1", "Analog 2", "Analog 3", "Analog 4", "Vehicle Speed KM/H", "Distance", "Run Time", "Lambda 1", "Lambda 2", "Lambda 3", "Lambda 4", "Measured Eng. RPM", "Calculated Eng. RPM", "Knock Level 1", "Knock Level 2", "Knock Treshold"})
        Me.ComboBoxB3.Location = New System.Drawing.Point(458, 156)
        Me.ComboBoxB3.Name = "ComboBoxB3"
        Me.ComboBoxB3.Size = New System.Drawing.Size(125, 23)
        Me.ComboBoxB3.TabIndex = 53
        '
        'ComboBoxO3
        '
        Me.ComboBoxO3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxO3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxO3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxO3.FormattingEnabled = True
        Me.ComboBoxO3.Items.AddRange(New Object() {"+", "-", "/", "x", "%"})
        Me.ComboBoxO3.Location = New System.Drawing.Point(401, 156)
        Me.ComboBoxO3.Name = "ComboBoxO3"
        Me.ComboBoxO3.Size = New System.Drawing.Size(52, 23)
        Me.ComboBoxO3.TabIndex = 52
        '
        'ComboBoxA3
        '
        Me.ComboBoxA3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ComboBoxA3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxA3.FormattingEnabled = True
    End Sub

End Class
