Imports System
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Threading.Thread
Imports System.Windows.Forms
Imports System.Collections.Generic
Imports System.Security.Cryptography
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class Main
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        '
        'UlHub2RSpeedToolStripMenuItem
        '
        Me.UlHub2RSpeedToolStripMenuItem.Text = "Hub 2R RPM"
        '
        'UlHub1LTempToolStripMenuItem
        '
        Me.UlHub1LTempToolStripMenuItem.Name = "UlHub1LTempToolStripMenuItem"
        Me.UlHub1LTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub1LTempToolStripMenuItem.Tag = "Hub 1L Temp"
        Me.UlHub1LTempToolStripMenuItem.Text = "Hub 1L Temp"
        '
        'UlHub1RTempToolStripMenuItem
        '
        Me.UlHub1RTempToolStripMenuItem.Name = "UlHub1RTempToolStripMenuItem"
        Me.UlHub1RTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub1RTempToolStripMenuItem.Tag = "Hub 1R Temp"
        Me.UlHub1RTempToolStripMenuItem.Text = "Hub 1R Temp"
        '
        'UlHub2LTempToolStripMenuItem
        '
        Me.UlHub2LTempToolStripMenuItem.Name = "UlHub2LTempToolStripMenuItem"
        Me.UlHub2LTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub2LTempToolStripMenuItem.Tag = "Hub 2L Temp"
        Me.UlHub2LTempToolStripMenuItem.Text = "Hub 2L Temp"
        '
        'UlHub2RTempToolStripMenuItem
        '
        Me.UlHub2RTempToolStripMenuItem.Name = "UlHub2RTempToolStripMenuItem"
        Me.UlHub2RTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub2RTempToolStripMenuItem.Tag = "Hub 2R Temp"
        Me.UlHub2RTempToolStripMenuItem.Text = "Hub 2R Temp"
        '
        'UlHub1LTorqueToolStripMenuItem
        '
        Me.UlHub1LTorqueToolStripMenuItem.Name = "UlHub1LTorqueToolStripMenuItem"
        Me.UlHub1LTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub1LTorqueToolStripMenuItem.Tag = "Hub 1L Torque"
        Me.UlHub1LTorqueToolStripMenuItem.Text = "Hub 1L Torque"
        '
        'UlHub1RTorqueToolStripMenuItem
        '
        Me.UlHub1RTorqueToolStripMenuItem.Name = "UlHub1RTorqueToolStripMenuItem"
        Me.UlHub1RTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub1RTorqueToolStripMenuItem.Tag = "Hub 1R Torque"
        Me.UlHub1RTorqueToolStripMenuItem.Text = "Hub 1R Torque"
        '
        'UlHub2LTorqueToolStripMenuItem
        '
        Me.UlHub2LTorqueToolStripMenuItem.Name = "UlHub2LTorqueToolStripMenuItem"
        Me.UlHub2LTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub2LTorqueToolStripMenuItem.Tag = "Hub 2L Torque"
        Me.UlHub2LTorqueToolStripMenuItem.Text = "Hub 2L Torque"
        '
        'UlHub2RTorqueToolStripMenuItem
        '
        Me.UlHub2RTorqueToolStripMenuItem.Name = "UlHub2RTorqueToolStripMenuItem"
        Me.UlHub2RTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub2RTorqueToolStripMenuItem.Tag = "Hub 2R Torque"
        Me.UlHub2RTorqueToolStripMenuItem.Text = "Hub 2R Torque"
        '
        'UlHub1LBrakeDutyToolStripMenuItem
        '
        Me.UlHub1LBrakeDutyToolStripMenuItem.Name = "UlHub1LBrakeDutyToolStripMenuItem"
        Me.UlHub1LBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub1LBrakeDutyToolStripMenuItem.Tag = "Hub 1L Brake Duty"
        Me.UlHub1LBrakeDutyToolStripMenuItem.Text = "Hub 1L Brake Duty"
        '
        'UlHub1RBrakeDutyToolStripMenuItem
        '
        Me.UlHub1RBrakeDutyToolStripMenuItem.Name = "UlHub1RBrakeDutyToolStripMenuItem"
        Me.UlHub1RBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub1RBrakeDutyToolStripMenuItem.Tag = "Hub 1R Brake Duty"
        Me.UlHub1RBrakeDutyToolStripMenuItem.Text = "Hub 1R Brake Duty"
        '
        'UlHub2LBrakeDutyToolStripMenuItem
        '
        Me.UlHub2LBrakeDutyToolStripMenuItem.Name = "UlHub2LBrakeDutyToolStripMenuItem"
        Me.UlHub2LBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub2LBrakeDutyToolStripMenuItem.Tag = "Hub 2L Brake Duty"
        Me.UlHub2LBrakeDutyToolStripMenuItem.Text = "Hub 2L Brake Duty"
        '
        'UlHub2RBrakeDutyToolStripMenuItem
        '
        Me.UlHub2RBrakeDutyToolStripMenuItem.Name = "UlHub2RBrakeDutyToolStripMenuItem"
        Me.UlHub2RBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlHub2RBrakeDutyToolStripMenuItem.Tag = "Hub 2R Brake Duty"
        Me.UlHub2RBrakeDutyToolStripMenuItem.Text = "Hub 2R Brake Duty"
        '
        'UlVehiclespeedToolStripMenuItem
        '
        Me.UlVehiclespeedToolStripMenuItem.Name = "UlVehiclespeedToolStripMenuItem"
        Me.UlVehiclespeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UlVehiclespeedToolStripMenuItem.Tag = "Vehicle Speed KM/H"
        Me.UlVehiclespeedToolStripMenuItem.Text = "Vehicle Speed KM/H"
        '
        'ToolStripMenuItem107
        '
        Me.ToolStripMenuItem107.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.ToolStripMenuItem11, Me.ToolStripMenuItem13, Me.ToolStripMenuItem10, Me.ToolStripMenuItem108, Me.ToolStripMenuItem109, Me.ToolStripMenuItem110, Me.ToolStripMenuItem111, Me.ToolStripMenuItem112, Me.ToolStripMenuItem113, Me.ToolStripMenuItem114, Me.ToolStripMenuItem115, Me.ToolStripMenuItem116, Me.ToolStripMenuItem117, Me.ToolStripMenuItem118, Me.ToolStripMenuItem119, Me.ToolStripMenuItem120, Me.AirTemperatureToolStripMenuItem, Me.BaroPressureToolStripMenuItem1, Me.UrHubTargetSpeedToolStripMenuItem, Me.UrHub1LSpeedToolStripMenuItem, Me.UrHub1RSpeedToolStripMenuItem, Me.UrHub2LSpeedToolStripMenuItem, Me.UrHub2RSpeedToolStripMenuItem, Me.UrHub1LTempToolStripMenuItem, Me.UrHub1RTempToolStripMenuItem, Me.UrHub2LTempToolStripMenuItem, Me.UrHub2RTempToolStripMenuItem, Me.UrHub1LTorqueToolStripMenuItem, Me.UrHub1RTorqueToolStripMenuItem, Me.UrHub2LTorqueToolStripMenuItem, Me.UrHub2RTorqueToolStripMenuItem, Me.UrHub1LBrakeDutyToolStripMenuItem, Me.UrHub1RBrakedutyToolStripMenuItem, Me.UrHub2LBrakeDutyToolStripMenuItem, Me.UrHub2RBrakeDutyToolStripMenuItem, Me.UrVehicleSpeedToolStripMenuItem})
        Me.ToolStripMenuItem107.Name = "ToolStripMenuItem107"
        Me.ToolStripMenuItem107.Size = New System.Drawing.Size(243, 22)
        Me.ToolStripMenuItem107.Text = "Small Upper Right custom value"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem12.Tag = "Lambda 1"
        Me.ToolStripMenuItem12.Text = "CAN Lambda 1"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem11.Tag = "Lambda 2"
        Me.ToolStripMenuItem11.Text = "CAN Lambda 2"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem13.Tag = "Lambda 3"
        Me.ToolStripMenuItem13.Text = "CAN Lambda 3"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem10.Tag = "Lambda 4"
        Me.ToolStripMenuItem10.Text = "CAN Lambda 4"
        '
        'ToolStripMenuItem108
        '
        Me.ToolStripMenuItem108.Name = "ToolStripMenuItem108"
        Me.ToolStripMenuItem108.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem108.Tag = "Analog 1"
        Me.ToolStripMenuItem108.Text = "Analog 1"
        '
        'ToolStripMenuItem109
        '
        Me.ToolStripMenuItem109.Name = "ToolStripMenuItem109"
        Me.ToolStripMenuItem109.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem109.Tag = "Analog 2"
        Me.ToolStripMenuItem109.Text = "Analog 2"
        '
        'ToolStripMenuItem110
        '
        Me.ToolStripMenuItem110.Name = "ToolStripMenuItem110"
        Me.ToolStripMenuItem110.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem110.Tag = "Analog 3"
        Me.ToolStripMenuItem110.Text = "Analog 3"
        '
        'ToolStripMenuItem111
        '
        Me.ToolStripMenuItem111.Name = "ToolStripMenuItem111"
        Me.ToolStripMenuItem111.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem111.Tag = "Analog 4"
        Me.ToolStripMenuItem111.Text = "Analog 4"
        '
        'ToolStripMenuItem112
        '
        Me.ToolStripMenuItem112.Name = "ToolStripMenuItem112"
        Me.ToolStripMenuItem112.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem112.Tag = "Math 1"
        Me.ToolStripMenuItem112.Text = "Math 1"
        '
        'ToolStripMenuItem113
        '
        Me.ToolStripMenuItem113.Name = "ToolStripMenuItem113"
        Me.ToolStripMenuItem113.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem113.Tag = "Math 2"
        Me.ToolStripMenuItem113.Text = "Math 2"
        '
        'ToolStripMenuItem114
        '
        Me.ToolStripMenuItem114.Name = "ToolStripMenuItem114"
        Me.ToolStripMenuItem114.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem114.Tag = "Math 3"
        Me.ToolStripMenuItem114.Text = "Math 3"
        '
        'ToolStripMenuItem115
        '
        Me.ToolStripMenuItem115.Name = "ToolStripMenuItem115"
        Me.ToolStripMenuItem115.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem115.Tag = "Math 4"
        Me.ToolStripMenuItem115.Text = "Math 4"
        '
        'ToolStripMenuItem116
        '
        Me.ToolStripMenuItem116.Name = "ToolStripMenuItem116"
        Me.ToolStripMenuItem116.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem116.Tag = "Math 5"
        Me.ToolStripMenuItem116.Text = "Math 5"
        '
        'ToolStripMenuItem117
        '
        Me.ToolStripMenuItem117.Name = "ToolStripMenuItem117"
        Me.ToolStripMenuItem117.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem117.Tag = "Math 6"
        Me.ToolStripMenuItem117.Text = "Math 6"
        '
        'ToolStripMenuItem118
        '
        Me.ToolStripMenuItem118.Name = "ToolStripMenuItem118"
        Me.ToolStripMenuItem118.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem118.Tag = "Proportional"
        Me.ToolStripMenuItem118.Text = "Proportional of PID"
        '
        'ToolStripMenuItem119
        '
        Me.ToolStripMenuItem119.Name = "ToolStripMenuItem119"
        Me.ToolStripMenuItem119.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem119.Tag = "Integral"
        Me.ToolStripMenuItem119.Text = "Integral of PID"
        '
        'ToolStripMenuItem120
        '
        Me.ToolStripMenuItem120.Name = "ToolStripMenuItem120"
        Me.ToolStripMenuItem120.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem120.Tag = "Differential"
        Me.ToolStripMenuItem120.Text = "Differential of PID"
        '
        'AirTemperatureToolStripMenuItem
        '
        Me.AirTemperatureToolStripMenuItem.Name = "AirTemperatureToolStripMenuItem"
        Me.AirTemperatureToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AirTemperatureToolStripMenuItem.Tag = "Air Temperature"
        Me.AirTemperatureToolStripMenuItem.Text = "Air Temperature"
        '
        'BaroPressureToolStripMenuItem1
        '
        Me.BaroPressureToolStripMenuItem1.Name = "BaroPressureToolStripMenuItem1"
        Me.BaroPressureToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.BaroPressureToolStripMenuItem1.Tag = "Baro Pressure"
        Me.BaroPressureToolStripMenuItem1.Text = "Baro Pressure"
        '
        'UrHubTargetSpeedToolStripMenuItem
        '
        Me.UrHubTargetSpeedToolStripMenuItem.Name = "UrHubTargetSpeedToolStripMenuItem"
        Me.UrHubTargetSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHubTargetSpeedToolStripMenuItem.Tag = "Hub Target Speed"
        Me.UrHubTargetSpeedToolStripMenuItem.Text = "Hub Target Speed"
        '
        'UrHub1LSpeedToolStripMenuItem
        '
        Me.UrHub1LSpeedToolStripMenuItem.Name = "UrHub1LSpeedToolStripMenuItem"
        Me.UrHub1LSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub1LSpeedToolStripMenuItem.Tag = "Hub 1L RPM"
        Me.UrHub1LSpeedToolStripMenuItem.Text = "Hub 1L RPM"
        '
        'UrHub1RSpeedToolStripMenuItem
        '
        Me.UrHub1RSpeedToolStripMenuItem.Name = "UrHub1RSpeedToolStripMenuItem"
        Me.UrHub1RSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub1RSpeedToolStripMenuItem.Tag = "Hub 1R RPM"
        Me.UrHub1RSpeedToolStripMenuItem.Text = "Hub 1R RPM"
        '
        'UrHub2LSpeedToolStripMenuItem
        '
        Me.UrHub2LSpeedToolStripMenuItem.Name = "UrHub2LSpeedToolStripMenuItem"
        Me.UrHub2LSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub2LSpeedToolStripMenuItem.Tag = "Hub 2L RPM"
        Me.UrHub2LSpeedToolStripMenuItem.Text = "Hub 2L RPM"
        '
        'UrHub2RSpeedToolStripMenuItem
        '
        Me.UrHub2RSpeedToolStripMenuItem.Name = "UrHub2RSpeedToolStripMenuItem"
        Me.UrHub2RSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub2RSpeedToolStripMenuItem.Tag = "Hub 2R RPM"
        Me.UrHub2RSpeedToolStripMenuItem.Text = "Hub 2R RPM"
        '
        'UrHub1LTempToolStripMenuItem
        '
        Me.UrHub1LTempToolStripMenuItem.Name = "UrHub1LTempToolStripMenuItem"
        Me.UrHub1LTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub1LTempToolStripMenuItem.Tag = "Hub 1L Temp"
        Me.UrHub1LTempToolStripMenuItem.Text = "Hub 1L Temp"
        '
        'UrHub1RTempToolStripMenuItem
        '
        Me.UrHub1RTempToolStripMenuItem.Name = "UrHub1RTempToolStripMenuItem"
        Me.UrHub1RTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub1RTempToolStripMenuItem.Tag = "Hub 1R Temp"
        Me.UrHub1RTempToolStripMenuItem.Text = "Hub 1R Temp"
        '
        'UrHub2LTempToolStripMenuItem
        '
        Me.UrHub2LTempToolStripMenuItem.Name = "UrHub2LTempToolStripMenuItem"
        Me.UrHub2LTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub2LTempToolStripMenuItem.Tag = "Hub 2L Temp"
        Me.UrHub2LTempToolStripMenuItem.Text = "Hub 2L Temp"
        '
        'UrHub2RTempToolStripMenuItem
        '
        Me.UrHub2RTempToolStripMenuItem.Name = "UrHub2RTempToolStripMenuItem"
        Me.UrHub2RTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub2RTempToolStripMenuItem.Tag = "Hub 2R Temp"
        Me.UrHub2RTempToolStripMenuItem.Text = "Hub 2R Temp"
        '
        'UrHub1LTorqueToolStripMenuItem
        '
        Me.UrHub1LTorqueToolStripMenuItem.Name = "UrHub1LTorqueToolStripMenuItem"
        Me.UrHub1LTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub1LTorqueToolStripMenuItem.Tag = "Hub 1L Torque"
        Me.UrHub1LTorqueToolStripMenuItem.Text = "Hub 1L Torque"
        '
        'UrHub1RTorqueToolStripMenuItem
        '
        Me.UrHub1RTorqueToolStripMenuItem.Name = "UrHub1RTorqueToolStripMenuItem"
        Me.UrHub1RTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub1RTorqueToolStripMenuItem.Tag = "Hub 1R Torque"
        Me.UrHub1RTorqueToolStripMenuItem.Text = "Hub 1R Torque"
        '
        'UrHub2LTorqueToolStripMenuItem
        '
        Me.UrHub2LTorqueToolStripMenuItem.Name = "UrHub2LTorqueToolStripMenuItem"
        Me.UrHub2LTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub2LTorqueToolStripMenuItem.Tag = "Hub 2L Torque"
        Me.UrHub2LTorqueToolStripMenuItem.Text = "Hub 2L Torque"
        '
        'UrHub2RTorqueToolStripMenuItem
        '
        Me.UrHub2RTorqueToolStripMenuItem.Name = "UrHub2RTorqueToolStripMenuItem"
        Me.UrHub2RTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub2RTorqueToolStripMenuItem.Tag = "Hub 2R Torque"
        Me.UrHub2RTorqueToolStripMenuItem.Text = "Hub 2R Torque"
        '
        'UrHub1LBrakeDutyToolStripMenuItem
        '
        Me.UrHub1LBrakeDutyToolStripMenuItem.Name = "UrHub1LBrakeDutyToolStripMenuItem"
        Me.UrHub1LBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub1LBrakeDutyToolStripMenuItem.Tag = "Hub 1L Brake Duty"
        Me.UrHub1LBrakeDutyToolStripMenuItem.Text = "Hub 1L Brake Duty"
        '
        'UrHub1RBrakedutyToolStripMenuItem
        '
        Me.UrHub1RBrakedutyToolStripMenuItem.Name = "UrHub1RBrakedutyToolStripMenuItem"
        Me.UrHub1RBrakedutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub1RBrakedutyToolStripMenuItem.Tag = "Hub 1R Brake Duty"
        Me.UrHub1RBrakedutyToolStripMenuItem.Text = "Hub 1R Brake Duty"
        '
        'UrHub2LBrakeDutyToolStripMenuItem
        '
        Me.UrHub2LBrakeDutyToolStripMenuItem.Name = "UrHub2LBrakeDutyToolStripMenuItem"
        Me.UrHub2LBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub2LBrakeDutyToolStripMenuItem.Tag = "Hub 2L Brake Duty"
        Me.UrHub2LBrakeDutyToolStripMenuItem.Text = "Hub 2L Brake Duty"
        '
        'UrHub2RBrakeDutyToolStripMenuItem
        '
        Me.UrHub2RBrakeDutyToolStripMenuItem.Name = "UrHub2RBrakeDutyToolStripMenuItem"
        Me.UrHub2RBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrHub2RBrakeDutyToolStripMenuItem.Tag = "Hub 2R Brake Duty"
        Me.UrHub2RBrakeDutyToolStripMenuItem.Text = "Hub 2R Brake Duty"
        '
        'UrVehicleSpeedToolStripMenuItem
        '
        Me.UrVehicleSpeedToolStripMenuItem.Name = "UrVehicleSpeedToolStripMenuItem"
        Me.UrVehicleSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UrVehicleSpeedToolStripMenuItem.Tag = "Vehicle Speed KM/H"
        Me.UrVehicleSpeedToolStripMenuItem.Text = "Vehicle Speed KM/H"
        '
        'ToolStripMenuItem121
        '
        Me.ToolStripMenuItem121.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem17, Me.ToolStripMenuItem16, Me.ToolStripMenuItem15, Me.ToolStripMenuItem14, Me.ToolStripMenuItem122, Me.ToolStripMenuItem123, Me.ToolStripMenuItem124, Me.ToolStripMenuItem125, Me.ToolStripMenuItem126, Me.ToolStripMenuItem127, Me.ToolStripMenuItem128, Me.ToolStripMenuItem129, Me.ToolStripMenuItem130, Me.ToolStripMenuItem131, Me.ToolStripMenuItem132, Me.ToolStripMenuItem133, Me.ToolStripMenuItem134, Me.AirTemperatureToolStripMenuItem1, Me.BaroPressureToolStripMenuItem2, Me.SlHubTargetSpeedToolStripMenuItem, Me.SlHub1LSpeedToolStripMenuItem, Me.SlHub1RSpeedToolStripMenuItem, Me.SlHub2LSpeedToolStripMenuItem, Me.SlHub2RSpeedToolStripMenuItem, Me.SlHub1LTempToolStripMenuItem, Me.SlHub1RTempToolStripMenuItem, Me.SlHub2LTempToolStripMenuItem, Me.SlHub2RTempToolStripMenuItem, Me.SlHub1LTorqueToolStripMenuItem, Me.SlHub1RTorqueToolStripMenuItem, Me.SlHub2LTorqueToolStripMenuItem, Me.SlHub2RTorqueToolStripMenuItem, Me.SlHUb1LBrakeDutyToolStripMenuItem, Me.SlHub1RBrakeDutyToolStripMenuItem, Me.SlHub2LBrakeDutyToolStripMenuItem, Me.SlHub2RBrakeDutyToolStripMenuItem, Me.SlVehicleSpeedToolStripMenuItem})
        Me.ToolStripMenuItem121.Name = "ToolStripMenuItem121"
        Me.ToolStripMenuItem121.Size = New System.Drawing.Size(243, 22)
        Me.ToolStripMenuItem121.Text = "Small Lower Left custom value"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem17.Tag = "Lambda 1"
        Me.ToolStripMenuItem17.Text = "CAN Lambda 1"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem16.Tag = "Lambda 2"
        Me.ToolStripMenuItem16.Text = "CAN Lambda 2"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem15.Tag = "Lambda 3"
        Me.ToolStripMenuItem15.Text = "CAN Lambda 3"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem14.Tag = "Lambda 4"
        Me.ToolStripMenuItem14.Text = "CAN Lambda 4"
        '
        'ToolStripMenuItem122
        '
        Me.ToolStripMenuItem122.Name = "ToolStripMenuItem122"
        Me.ToolStripMenuItem122.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem122.Tag = "Analog 1"
        Me.ToolStripMenuItem122.Text = "Analog 1"
        '
        'ToolStripMenuItem123
        '
        Me.ToolStripMenuItem123.Name = "ToolStripMenuItem123"
        Me.ToolStripMenuItem123.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem123.Tag = "Analog 2"
        Me.ToolStripMenuItem123.Text = "Analog 2"
        '
        'ToolStripMenuItem124
        '
        Me.ToolStripMenuItem124.Name = "ToolStripMenuItem124"
        Me.ToolStripMenuItem124.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem124.Tag = "Analog 3"
        Me.ToolStripMenuItem124.Text = "Analog 3"
        '
        'ToolStripMenuItem125
        '
        Me.ToolStripMenuItem125.Name = "ToolStripMenuItem125"
        Me.ToolStripMenuItem125.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem125.Tag = "Analog 4"
        Me.ToolStripMenuItem125.Text = "Analog 4"
        '
        'ToolStripMenuItem126
        '
        Me.ToolStripMenuItem126.Name = "ToolStripMenuItem126"
        Me.ToolStripMenuItem126.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem126.Tag = "Math 1"
        Me.ToolStripMenuItem126.Text = "Math 1"
        '
        'ToolStripMenuItem127
        '
        Me.ToolStripMenuItem127.Name = "ToolStripMenuItem127"
        Me.ToolStripMenuItem127.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem127.Tag = "Math 2"
        Me.ToolStripMenuItem127.Text = "Math 2"
        '
        'ToolStripMenuItem128
        '
        Me.ToolStripMenuItem128.Name = "ToolStripMenuItem128"
        Me.ToolStripMenuItem128.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem128.Tag = "Math 3"
        Me.ToolStripMenuItem128.Text = "Math 3"
        '
        'ToolStripMenuItem129
        '
        Me.ToolStripMenuItem129.Name = "ToolStripMenuItem129"
        Me.ToolStripMenuItem129.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem129.Tag = "Math 4"
        Me.ToolStripMenuItem129.Text = "Math 4"
        '
        'ToolStripMenuItem130
        '
        Me.ToolStripMenuItem130.Name = "ToolStripMenuItem130"
        Me.ToolStripMenuItem130.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem130.Tag = "Math 5"
        Me.ToolStripMenuItem130.Text = "Math 5"
        '
        'ToolStripMenuItem131
        '
        Me.ToolStripMenuItem131.Name = "ToolStripMenuItem131"
        Me.ToolStripMenuItem131.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem131.Tag = "Math 6"
        Me.ToolStripMenuItem131.Text = "Math 6"
        '
        'ToolStripMenuItem132
        '
        Me.ToolStripMenuItem132.Name = "ToolStripMenuItem132"
        Me.ToolStripMenuItem132.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem132.Tag = "Proportional"
        Me.ToolStripMenuItem132.Text = "Proportional of PID"
        '
        'ToolStripMenuItem133
        '
        Me.ToolStripMenuItem133.Name = "ToolStripMenuItem133"
        Me.ToolStripMenuItem133.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem133.Tag = "Integral"
        Me.ToolStripMenuItem133.Text = "Integral of PID"
        '
        'ToolStripMenuItem134
        '
        Me.ToolStripMenuItem134.Name = "ToolStripMenuItem134"
        Me.ToolStripMenuItem134.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem134.Tag = "Differential"
        Me.ToolStripMenuItem134.Text = "Differential of PID"
        '
        'AirTemperatureToolStripMenuItem1
        '
        Me.AirTemperatureToolStripMenuItem1.Name = "AirTemperatureToolStripMenuItem1"
        Me.AirTemperatureToolStripMenuItem1.Size = New System.Drawing.Size(188, 22)
        Me.AirTemperatureToolStripMenuItem1.Tag = "Air Temperature"
        Me.AirTemperatureToolStripMenuItem1.Text = "Air Temperature"
        '
        'BaroPressureToolStripMenuItem2
        '
        Me.BaroPressureToolStripMenuItem2.Name = "BaroPressureToolStripMenuItem2"
        Me.BaroPressureToolStripMenuItem2.Size = New System.Drawing.Size(188, 22)
        Me.BaroPressureToolStripMenuItem2.Tag = "Baro Pressure"
        Me.BaroPressureToolStripMenuItem2.Text = "Baro Pressure"
        '
        'SlHubTargetSpeedToolStripMenuItem
        '
        Me.SlHubTargetSpeedToolStripMenuItem.Name = "SlHubTargetSpeedToolStripMenuItem"
        Me.SlHubTargetSpeedToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHubTargetSpeedToolStripMenuItem.Tag = "Hub Target Speed"
        Me.SlHubTargetSpeedToolStripMenuItem.Text = "Hub Target Speed"
        '
        'SlHub1LSpeedToolStripMenuItem
        '
        Me.SlHub1LSpeedToolStripMenuItem.Name = "SlHub1LSpeedToolStripMenuItem"
        Me.SlHub1LSpeedToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub1LSpeedToolStripMenuItem.Tag = "Hub 1L RPM"
        Me.SlHub1LSpeedToolStripMenuItem.Text = "Hub 1L RPM"
        '
        'SlHub1RSpeedToolStripMenuItem
        '
        Me.SlHub1RSpeedToolStripMenuItem.Name = "SlHub1RSpeedToolStripMenuItem"
        Me.SlHub1RSpeedToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub1RSpeedToolStripMenuItem.Tag = "Hub 1R RPM"
        Me.SlHub1RSpeedToolStripMenuItem.Text = "Hub 1R RPM"
        '
        'SlHub2LSpeedToolStripMenuItem
        '
        Me.SlHub2LSpeedToolStripMenuItem.Name = "SlHub2LSpeedToolStripMenuItem"
        Me.SlHub2LSpeedToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub2LSpeedToolStripMenuItem.Tag = "Hub 2L RPM"
        Me.SlHub2LSpeedToolStripMenuItem.Text = "Hub 2L RPM"
        '
        'SlHub2RSpeedToolStripMenuItem
        '
        Me.SlHub2RSpeedToolStripMenuItem.Name = "SlHub2RSpeedToolStripMenuItem"
        Me.SlHub2RSpeedToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub2RSpeedToolStripMenuItem.Tag = "Hub 2R RPM"
        Me.SlHub2RSpeedToolStripMenuItem.Text = "Hub 2R RPM"
        '
        'SlHub1LTempToolStripMenuItem
        '
        Me.SlHub1LTempToolStripMenuItem.Name = "SlHub1LTempToolStripMenuItem"
        Me.SlHub1LTempToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub1LTempToolStripMenuItem.Tag = "Hub 1L Temp"
        Me.SlHub1LTempToolStripMenuItem.Text = "Hub 1L Temp"
        '
        'SlHub1RTempToolStripMenuItem
        '
        Me.SlHub1RTempToolStripMenuItem.Name = "SlHub1RTempToolStripMenuItem"
        Me.SlHub1RTempToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub1RTempToolStripMenuItem.Tag = "Hub 1R Temp"
        Me.SlHub1RTempToolStripMenuItem.Text = "Hub 1R Temp"
        '
        'SlHub2LTempToolStripMenuItem
        '
        Me.SlHub2LTempToolStripMenuItem.Name = "SlHub2LTempToolStripMenuItem"
        Me.SlHub2LTempToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub2LTempToolStripMenuItem.Tag = "Hub 2L Temp"
        Me.SlHub2LTempToolStripMenuItem.Text = "Hub 2L Temp"
        '
        'SlHub2RTempToolStripMenuItem
        '
        Me.SlHub2RTempToolStripMenuItem.Name = "SlHub2RTempToolStripMenuItem"
        Me.SlHub2RTempToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub2RTempToolStripMenuItem.Tag = "Hub 2R Temp"
        Me.SlHub2RTempToolStripMenuItem.Text = "Hub 2R Temp"
        '
        'SlHub1LTorqueToolStripMenuItem
        '
        Me.SlHub1LTorqueToolStripMenuItem.Name = "SlHub1LTorqueToolStripMenuItem"
        Me.SlHub1LTorqueToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub1LTorqueToolStripMenuItem.Tag = "Hub 1L Torque"
        Me.SlHub1LTorqueToolStripMenuItem.Text = "Hub 1L Torque"
        '
        'SlHub1RTorqueToolStripMenuItem
        '
        Me.SlHub1RTorqueToolStripMenuItem.Name = "SlHub1RTorqueToolStripMenuItem"
        Me.SlHub1RTorqueToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub1RTorqueToolStripMenuItem.Tag = "Hub 1R Torque"
        Me.SlHub1RTorqueToolStripMenuItem.Text = "Hub 1R Torque"
        '
        'SlHub2LTorqueToolStripMenuItem
        '
        Me.SlHub2LTorqueToolStripMenuItem.Name = "SlHub2LTorqueToolStripMenuItem"
        Me.SlHub2LTorqueToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub2LTorqueToolStripMenuItem.Tag = "Hub 2L Torque"
        Me.SlHub2LTorqueToolStripMenuItem.Text = "Hub 2L Torque"
        '
        'SlHub2RTorqueToolStripMenuItem
        '
        Me.SlHub2RTorqueToolStripMenuItem.Name = "SlHub2RTorqueToolStripMenuItem"
        Me.SlHub2RTorqueToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub2RTorqueToolStripMenuItem.Tag = "Hub 2R Torque"
        Me.SlHub2RTorqueToolStripMenuItem.Text = "Hub 2R Torque"
        '
        'SlHUb1LBrakeDutyToolStripMenuItem
        '
        Me.SlHUb1LBrakeDutyToolStripMenuItem.Name = "SlHUb1LBrakeDutyToolStripMenuItem"
        Me.SlHUb1LBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHUb1LBrakeDutyToolStripMenuItem.Tag = "Hub 1L Brake Duty"
        Me.SlHUb1LBrakeDutyToolStripMenuItem.Text = "Hub 1L Brake Duty"
        '
        'SlHub1RBrakeDutyToolStripMenuItem
        '
        Me.SlHub1RBrakeDutyToolStripMenuItem.Name = "SlHub1RBrakeDutyToolStripMenuItem"
        Me.SlHub1RBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub1RBrakeDutyToolStripMenuItem.Tag = "Hub 1R Brake Duty"
        Me.SlHub1RBrakeDutyToolStripMenuItem.Text = "Hub 1R Brake Duty"
        '
        'SlHub2LBrakeDutyToolStripMenuItem
        '
        Me.SlHub2LBrakeDutyToolStripMenuItem.Name = "SlHub2LBrakeDutyToolStripMenuItem"
        Me.SlHub2LBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub2LBrakeDutyToolStripMenuItem.Tag = "Hub 2L Brake Duty"
        Me.SlHub2LBrakeDutyToolStripMenuItem.Text = "Hub 2L Brake Duty"
        '
        'SlHub2RBrakeDutyToolStripMenuItem
        '
        Me.SlHub2RBrakeDutyToolStripMenuItem.Name = "SlHub2RBrakeDutyToolStripMenuItem"
        Me.SlHub2RBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlHub2RBrakeDutyToolStripMenuItem.Tag = "Hub 2R Brake Duty"
        Me.SlHub2RBrakeDutyToolStripMenuItem.Text = "Hub 2R Brake Duty"
        '
        'SlVehicleSpeedToolStripMenuItem
        '
        Me.SlVehicleSpeedToolStripMenuItem.Name = "SlVehicleSpeedToolStripMenuItem"
        Me.SlVehicleSpeedToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SlVehicleSpeedToolStripMenuItem.Tag = "Vehichle Speed KM/H"
        Me.SlVehicleSpeedToolStripMenuItem.Text = "Vehichle Speed KM/H"
        '
        'ToolStripMenuItem135
        '
        Me.ToolStripMenuItem135.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.ToolStripMenuItem20, Me.ToolStripMenuItem19, Me.ToolStripMenuItem18, Me.ToolStripMenuItem136, Me.ToolStripMenuItem137, Me.ToolStripMenuItem138, Me.ToolStripMenuItem139, Me.ToolStripMenuItem140, Me.ToolStripMenuItem141, Me.ToolStripMenuItem142, Me.ToolStripMenuItem143, Me.ToolStripMenuItem144, Me.ToolStripMenuItem145, Me.ToolStripMenuItem146, Me.ToolStripMenuItem147, Me.ToolStripMenuItem148, Me.AirTemperatureToolStripMenuItem2, Me.BaroPressureToolStripMenuItem3, Me.LrHubTargetSpeedToolStripMenuItem, Me.LrHub1LSpeedToolStripMenuItem, Me.LrHub1RSpeedToolStripMenuItem, Me.LrHub2LSpeedToolStripMenuItem, Me.LrHub2RSpeedToolStripMenuItem, Me.LrHub1LTempToolStripMenuItem, Me.LrHub1RTempToolStripMenuItem, Me.LrHub2LTempToolStripMenuItem, Me.LrHub2RTempToolStripMenuItem, Me.LrHub1LTorqueToolStripMenuItem, Me.LrHub1RTorqueToolStripMenuItem, Me.LrHub2LTorqueToolStripMenuItem, Me.LrHub2RTorqueToolStripMenuItem, Me.LrHub1LBrakeDutyToolStripMenuItem, Me.LrHub1RBrakeDutyToolStripMenuItem, Me.LrHub2LBrakeDutyToolStripMenuItem, Me.LrHub2RBrakeDutyToolStripMenuItem, Me.LrVehicleSpeedToolStripMenuItem})
        Me.ToolStripMenuItem135.Name = "ToolStripMenuItem135"
        Me.ToolStripMenuItem135.Size = New System.Drawing.Size(243, 22)
        Me.ToolStripMenuItem135.Text = "Small Lower Right custom value"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem21.Tag = "Lambda 1"
        Me.ToolStripMenuItem21.Text = "CAN Lambda 1"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem20.Tag = "Lambda 2"
        Me.ToolStripMenuItem20.Text = "CAN Lambda 2"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem19.Tag = "Lambda 3"
        Me.ToolStripMenuItem19.Text = "CAN Lambda 3"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem18.Tag = "Lambda 4"
        Me.ToolStripMenuItem18.Text = "CAN Lambda 4"
        '
        'ToolStripMenuItem136
        '
        Me.ToolStripMenuItem136.Name = "ToolStripMenuItem136"
        Me.ToolStripMenuItem136.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem136.Tag = "Analog 1"
        Me.ToolStripMenuItem136.Text = "Analog 1"
        '
        'ToolStripMenuItem137
        '
        Me.ToolStripMenuItem137.Name = "ToolStripMenuItem137"
        Me.ToolStripMenuItem137.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem137.Tag = "Analog 2"
        Me.ToolStripMenuItem137.Text = "Analog 2"
        '
        'ToolStripMenuItem138
        '
        Me.ToolStripMenuItem138.Name = "ToolStripMenuItem138"
        Me.ToolStripMenuItem138.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem138.Tag = "Analog 3"
        Me.ToolStripMenuItem138.Text = "Analog 3"
        '
        'ToolStripMenuItem139
        '
        Me.ToolStripMenuItem139.Name = "ToolStripMenuItem139"
        Me.ToolStripMenuItem139.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem139.Tag = "Analog 4"
        Me.ToolStripMenuItem139.Text = "Analog 4"
        '
        'ToolStripMenuItem140
        '
        Me.ToolStripMenuItem140.Name = "ToolStripMenuItem140"
        Me.ToolStripMenuItem140.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem140.Tag = "Math 1"
        Me.ToolStripMenuItem140.Text = "Math 1"
        '
        'ToolStripMenuItem141
        '
        Me.ToolStripMenuItem141.Name = "ToolStripMenuItem141"
        Me.ToolStripMenuItem141.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem141.Tag = "Math 2"
        Me.ToolStripMenuItem141.Text = "Math 2"
        '
        'ToolStripMenuItem142
        '
        Me.ToolStripMenuItem142.Name = "ToolStripMenuItem142"
        Me.ToolStripMenuItem142.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem142.Tag = "Math 3"
        Me.ToolStripMenuItem142.Text = "Math 3"
        '
        'ToolStripMenuItem143
        '
        Me.ToolStripMenuItem143.Name = "ToolStripMenuItem143"
        Me.ToolStripMenuItem143.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem143.Tag = "Math 4"
        Me.ToolStripMenuItem143.Text = "Math 4"
        '
        'ToolStripMenuItem144
        '
        Me.ToolStripMenuItem144.Name = "ToolStripMenuItem144"
        Me.ToolStripMenuItem144.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem144.Tag = "Math 5"
        Me.ToolStripMenuItem144.Text = "Math 5"
        '
        'ToolStripMenuItem145
        '
        Me.ToolStripMenuItem145.Name = "ToolStripMenuItem145"
        Me.ToolStripMenuItem145.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem145.Tag = "Math 6"
        Me.ToolStripMenuItem145.Text = "Math 6"
        '
        'ToolStripMenuItem146
        '
        Me.ToolStripMenuItem146.Name = "ToolStripMenuItem146"
        Me.ToolStripMenuItem146.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem146.Tag = "Proportional"
        Me.ToolStripMenuItem146.Text = "Proportional of PID"
        '
        'ToolStripMenuItem147
        '
        Me.ToolStripMenuItem147.Name = "ToolStripMenuItem147"
        Me.ToolStripMenuItem147.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem147.Tag = "Integral"
        Me.ToolStripMenuItem147.Text = "Integral of PID"
        '
        'ToolStripMenuItem148
        '
        Me.ToolStripMenuItem148.Name = "ToolStripMenuItem148"
        Me.ToolStripMenuItem148.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem148.Tag = "Differential"
        Me.ToolStripMenuItem148.Text = "Differential of PID"
        '
        'AirTemperatureToolStripMenuItem2
        '
        Me.AirTemperatureToolStripMenuItem2.Name = "AirTemperatureToolStripMenuItem2"
        Me.AirTemperatureToolStripMenuItem2.Size = New System.Drawing.Size(181, 22)
        Me.AirTemperatureToolStripMenuItem2.Tag = "Air Temperature"
        Me.AirTemperatureToolStripMenuItem2.Text = "Air Temperature"
        '
        'BaroPressureToolStripMenuItem3
        '
        Me.BaroPressureToolStripMenuItem3.Name = "BaroPressureToolStripMenuItem3"
        Me.BaroPressureToolStripMenuItem3.Size = New System.Drawing.Size(181, 22)
        Me.BaroPressureToolStripMenuItem3.Tag = "Baro Pressure"
        Me.BaroPressureToolStripMenuItem3.Text = "Baro Pressure"
        '
        'LrHubTargetSpeedToolStripMenuItem
        '
        Me.LrHubTargetSpeedToolStripMenuItem.Name = "LrHubTargetSpeedToolStripMenuItem"
        Me.LrHubTargetSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHubTargetSpeedToolStripMenuItem.Tag = "Hub Target Speed"
        Me.LrHubTargetSpeedToolStripMenuItem.Text = "Hub Target Speed"
        '
        'LrHub1LSpeedToolStripMenuItem
        '
        Me.LrHub1LSpeedToolStripMenuItem.Name = "LrHub1LSpeedToolStripMenuItem"
        Me.LrHub1LSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub1LSpeedToolStripMenuItem.Tag = "Hub 1L RPM"
        Me.LrHub1LSpeedToolStripMenuItem.Text = "Hub 1L RPM"
        '
        'LrHub1RSpeedToolStripMenuItem
        '
        Me.LrHub1RSpeedToolStripMenuItem.Name = "LrHub1RSpeedToolStripMenuItem"
        Me.LrHub1RSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub1RSpeedToolStripMenuItem.Tag = "Hub 1R RPM"
        Me.LrHub1RSpeedToolStripMenuItem.Text = "Hub 1R RPM"
        '
        'LrHub2LSpeedToolStripMenuItem
        '
        Me.LrHub2LSpeedToolStripMenuItem.Name = "LrHub2LSpeedToolStripMenuItem"
        Me.LrHub2LSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub2LSpeedToolStripMenuItem.Tag = "Hub 2L RPM"
        Me.LrHub2LSpeedToolStripMenuItem.Text = "Hub 2L RPM"
        '
        'LrHub2RSpeedToolStripMenuItem
        '
        Me.LrHub2RSpeedToolStripMenuItem.Name = "LrHub2RSpeedToolStripMenuItem"
        Me.LrHub2RSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub2RSpeedToolStripMenuItem.Tag = "Hub 2R RPM"
        Me.LrHub2RSpeedToolStripMenuItem.Text = "Hub 2R RPM"
        '
        'LrHub1LTempToolStripMenuItem
        '
        Me.LrHub1LTempToolStripMenuItem.Name = "LrHub1LTempToolStripMenuItem"
        Me.LrHub1LTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub1LTempToolStripMenuItem.Tag = "Hub 1L Temp"
        Me.LrHub1LTempToolStripMenuItem.Text = "Hub 1L Temp"
        '
        'LrHub1RTempToolStripMenuItem
        '
        Me.LrHub1RTempToolStripMenuItem.Name = "LrHub1RTempToolStripMenuItem"
        Me.LrHub1RTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub1RTempToolStripMenuItem.Tag = "Hub 1R Temp"
        Me.LrHub1RTempToolStripMenuItem.Text = "Hub 1R Temp"
        '
        'LrHub2LTempToolStripMenuItem
        '
        Me.LrHub2LTempToolStripMenuItem.Name = "LrHub2LTempToolStripMenuItem"
        Me.LrHub2LTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub2LTempToolStripMenuItem.Tag = "Hub 2L Temp"
        Me.LrHub2LTempToolStripMenuItem.Text = "Hub 2L Temp"
        '
        'LrHub2RTempToolStripMenuItem
        '
        Me.LrHub2RTempToolStripMenuItem.Name = "LrHub2RTempToolStripMenuItem"
        Me.LrHub2RTempToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub2RTempToolStripMenuItem.Tag = "Hub 2R Temp"
        Me.LrHub2RTempToolStripMenuItem.Text = "Hub 2R Temp"
        '
        'LrHub1LTorqueToolStripMenuItem
        '
        Me.LrHub1LTorqueToolStripMenuItem.Name = "LrHub1LTorqueToolStripMenuItem"
        Me.LrHub1LTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub1LTorqueToolStripMenuItem.Tag = "Hub 1L Torque"
        Me.LrHub1LTorqueToolStripMenuItem.Text = "Hub 1L Torque"
        '
        'LrHub1RTorqueToolStripMenuItem
        '
        Me.LrHub1RTorqueToolStripMenuItem.Name = "LrHub1RTorqueToolStripMenuItem"
        Me.LrHub1RTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub1RTorqueToolStripMenuItem.Tag = "Hub 1R Torque"
        Me.LrHub1RTorqueToolStripMenuItem.Text = "Hub 1R Torque"
        '
        'LrHub2LTorqueToolStripMenuItem
        '
        Me.LrHub2LTorqueToolStripMenuItem.Name = "LrHub2LTorqueToolStripMenuItem"
        Me.LrHub2LTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub2LTorqueToolStripMenuItem.Tag = "Hub 2L Torque"
        Me.LrHub2LTorqueToolStripMenuItem.Text = "Hub 2L Torque"
        '
        'LrHub2RTorqueToolStripMenuItem
        '
        Me.LrHub2RTorqueToolStripMenuItem.Name = "LrHub2RTorqueToolStripMenuItem"
        Me.LrHub2RTorqueToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub2RTorqueToolStripMenuItem.Tag = "Hub 2R Torque"
        Me.LrHub2RTorqueToolStripMenuItem.Text = "Hub 2R Torque"
        '
        'LrHub1LBrakeDutyToolStripMenuItem
        '
        Me.LrHub1LBrakeDutyToolStripMenuItem.Name = "LrHub1LBrakeDutyToolStripMenuItem"
        Me.LrHub1LBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub1LBrakeDutyToolStripMenuItem.Tag = "Hub 1L Brake Duty"
        Me.LrHub1LBrakeDutyToolStripMenuItem.Text = "Hub 1L Brake Duty"
        '
        'LrHub1RBrakeDutyToolStripMenuItem
        '
        Me.LrHub1RBrakeDutyToolStripMenuItem.Name = "LrHub1RBrakeDutyToolStripMenuItem"
        Me.LrHub1RBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub1RBrakeDutyToolStripMenuItem.Tag = "Hub 1R Brake Duty"
        Me.LrHub1RBrakeDutyToolStripMenuItem.Text = "Hub 1R Brake Duty"
        '
        'LrHub2LBrakeDutyToolStripMenuItem
        '
        Me.LrHub2LBrakeDutyToolStripMenuItem.Name = "LrHub2LBrakeDutyToolStripMenuItem"
        Me.LrHub2LBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub2LBrakeDutyToolStripMenuItem.Tag = "Hub 2L Brake Duty"
        Me.LrHub2LBrakeDutyToolStripMenuItem.Text = "Hub 2L Brake Duty"
        '
        'LrHub2RBrakeDutyToolStripMenuItem
        '
        Me.LrHub2RBrakeDutyToolStripMenuItem.Name = "LrHub2RBrakeDutyToolStripMenuItem"
        Me.LrHub2RBrakeDutyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrHub2RBrakeDutyToolStripMenuItem.Tag = "Hub 2R Brake Duty"
        Me.LrHub2RBrakeDutyToolStripMenuItem.Text = "Hub 2R Brake Duty"
        '
        'LrVehicleSpeedToolStripMenuItem
        '
        Me.LrVehicleSpeedToolStripMenuItem.Name = "LrVehicleSpeedToolStripMenuItem"
        Me.LrVehicleSpeedToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.LrVehicleSpeedToolStripMenuItem.Tag = "Vehicle Speed KM/H"
        Me.LrVehicleSpeedToolStripMenuItem.Text = "Vehicle Speed KM/H"
        '
        'GraphsToolStripMenuItem1
        '
        Me.GraphsToolStripMenuItem1.Name = "GraphsToolStripMenuItem1"
        Me.GraphsToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.GraphsToolStripMenuItem1.Size = New System.Drawing.Size(218, 22)
        Me.GraphsToolStripMenuItem1.Text = "Graphs"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem37, Me.ToolStripMenuItem59, Me.ToolStripMenuItem79})
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(218, 22)
        Me.ToolStripMenuItem36.Text = "Graphs settings"
        Me.ToolStripMenuItem36.Visible = False
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem40, Me.ToolStripMenuItem2, Me.ToolStripMenuItem41, Me.ToolStripMenuItem173, Me.ToolStripMenuItem172, Me.ToolStripMenuItem171, Me.ToolStripMenuItem42, Me.ToolStripMenuItem43, Me.ToolStripMenuItem44, Me.ToolStripMenuItem45, Me.ToolStripMenuItem46, Me.ToolStripMenuItem47, Me.ToolStripMenuItem48, Me.ToolStripMenuItem49, Me.ToolStripMenuItem50, Me.ToolStripMenuItem51, Me.ToolStripMenuItem52, Me.ToolStripMenuItem56, Me.ToolStripMenuItem57, Me.ToolStripMenuItem58, Me.AirTemperatureToolStripMenuItem3, Me.BaroPressureToolStripMenuItem6, Me.HubTargetSpeed1ToolStripMenuItem282, Me.Hub1LSpeed1ToolStripMenuItem283, Me.Hub1RSpeed1ToolStripMenuItem284, Me.Hub2LSpeed1ToolStripMenuItem285, Me.Hub2RSpeed1ToolStripMenuItem286, Me.Hub1LTemp1ToolStripMenuItem, Me.Hub1RTemp1ToolStripMenuItem, Me.Hub2LTemp1ToolStripMenuItem, Me.Hub2RTemp1ToolStripMenuItem, Me.Hub1LTorque1ToolStripMenuItem291, Me.Hub1RTorque1ToolStripMenuItem292, Me.Hub2LTorque1ToolStripMenuItem293, Me.Hub2RTorque1ToolStripMenuItem294, Me.Hub1LBrakeDuty1ToolStripMenuItem295, Me.Hub1RBrakeDuty1ToolStripMenuItem296, Me.Hub2LBrakeDuty1ToolStripMenuItem297, Me.Hub2RBrakeDuty1ToolStripMenuItem298, Me.VehicleSpeed1ToolStripMenuItem})
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(364, 22)
        Me.ToolStripMenuItem37.Text = "Lower graph First value (primary automatic scale)"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem40.Tag = "None"
        Me.ToolStripMenuItem40.Text = "None"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem2.Tag = "Din Weather Factor"
        Me.ToolStripMenuItem2.Text = "DIN Weather Factor"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem41.Tag = "Target"
        Me.ToolStripMenuItem41.Text = "Target"
        '
        'ToolStripMenuItem173
        '
        Me.ToolStripMenuItem173.Name = "ToolStripMenuItem173"
        Me.ToolStripMenuItem173.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem173.Tag = "Lambda 1"
        Me.ToolStripMenuItem173.Text = "CAN Lambda 1"
        '
        'ToolStripMenuItem172
        '
        Me.ToolStripMenuItem172.Name = "ToolStripMenuItem172"
        Me.ToolStripMenuItem172.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem172.Tag = "Lambda 2"
        Me.ToolStripMenuItem172.Text = "CAN Lambda 2"
        '
        'ToolStripMenuItem171
        '
        Me.ToolStripMenuItem171.Name = "ToolStripMenuItem171"
        Me.ToolStripMenuItem171.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem171.Tag = "Lambda 3"
        Me.ToolStripMenuItem171.Text = "CAN Lambda 3"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem42.Tag = "Lambda 4"
        Me.ToolStripMenuItem42.Text = "CAN Lambda 4"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem43.Tag = "Analog 1"
        Me.ToolStripMenuItem43.Text = "Analog 1"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem44.Tag = "Analog 2"
        Me.ToolStripMenuItem44.Text = "Analog 2"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem45.Tag = "Analog 3"
        Me.ToolStripMenuItem45.Text = "Analog 3"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem46.Tag = "Analog 4"
        Me.ToolStripMenuItem46.Text = "Analog 4"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem47.Tag = "Math 1"
        Me.ToolStripMenuItem47.Text = "Math 1"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem48.Tag = "Math 2"
        Me.ToolStripMenuItem48.Text = "Math 2"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem49.Tag = "Math 3"
        Me.ToolStripMenuItem49.Text = "Math 3"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem50.Tag = "Math 4"
        Me.ToolStripMenuItem50.Text = "Math 4"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem51.Tag = "Math 5"
        Me.ToolStripMenuItem51.Text = "Math 5"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem52.Tag = "Math 6"
        Me.ToolStripMenuItem52.Text = "Math 6"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem56.Tag = "Proportional"
        Me.ToolStripMenuItem56.Text = "Proportional of PID"
        '
        'ToolStripMenuItem57
        '
        Me.ToolStripMenuItem57.Name = "ToolStripMenuItem57"
        Me.ToolStripMenuItem57.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem57.Tag = "Integral"
        Me.ToolStripMenuItem57.Text = "Integral of PID"
        '
        'ToolStripMenuItem58
        '
        Me.ToolStripMenuItem58.Name = "ToolStripMenuItem58"
        Me.ToolStripMenuItem58.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem58.Tag = "Differential"
        Me.ToolStripMenuItem58.Text = "Differential of PID"
        '
        'AirTemperatureToolStripMenuItem3
        '
        Me.AirTemperatureToolStripMenuItem3.Name = "AirTemperatureToolStripMenuItem3"
        Me.AirTemperatureToolStripMenuItem3.Size = New System.Drawing.Size(181, 22)
        Me.AirTemperatureToolStripMenuItem3.Tag = "Air Temperature"
        Me.AirTemperatureToolStripMenuItem3.Text = "Air Temperature"
        '
        'BaroPressureToolStripMenuItem6
        '
        Me.BaroPressureToolStripMenuItem6.Name = "BaroPressureToolStripMenuItem6"
        Me.BaroPressureToolStripMenuItem6.Size = New System.Drawing.Size(181, 22)
        Me.BaroPressureToolStripMenuItem6.Tag = "Baro Pressure"
        Me.BaroPressureToolStripMenuItem6.Text = "Baro Pressure"
        '
        'HubTargetSpeed1ToolStripMenuItem282
        '
        Me.HubTargetSpeed1ToolStripMenuItem282.Name = "HubTargetSpeed1ToolStripMenuItem282"
        Me.HubTargetSpeed1ToolStripMenuItem282.Size = New System.Drawing.Size(181, 22)
        Me.HubTargetSpeed1ToolStripMenuItem282.Tag = "Hub Target Speed"
        Me.HubTargetSpeed1ToolStripMenuItem282.Text = "Hub Target Speed"
        '
        'Hub1LSpeed1ToolStripMenuItem283
        '
        Me.Hub1LSpeed1ToolStripMenuItem283.Name = "Hub1LSpeed1ToolStripMenuItem283"
        Me.Hub1LSpeed1ToolStripMenuItem283.Size = New System.Drawing.Size(181, 22)
        Me.Hub1LSpeed1ToolStripMenuItem283.Tag = "Hub 1L RPM"
        Me.Hub1LSpeed1ToolStripMenuItem283.Text = "Hub 1L RPM"
        '
        'Hub1RSpeed1ToolStripMenuItem284
        '
        Me.Hub1RSpeed1ToolStripMenuItem284.Name = "Hub1RSpeed1ToolStripMenuItem284"
        Me.Hub1RSpeed1ToolStripMenuItem284.Size = New System.Drawing.Size(181, 22)
        Me.Hub1RSpeed1ToolStripMenuItem284.Tag = "Hub 1R RPM"
        Me.Hub1RSpeed1ToolStripMenuItem284.Text = "Hub 1R RPM"
        '
        'Hub2LSpeed1ToolStripMenuItem285
        '
        Me.Hub2LSpeed1ToolStripMenuItem285.Name = "Hub2LSpeed1ToolStripMenuItem285"
        Me.Hub2LSpeed1ToolStripMenuItem285.Size = New System.Drawing.Size(181, 22)
        Me.Hub2LSpeed1ToolStripMenuItem285.Tag = "Hub 2L RPM"
        Me.Hub2LSpeed1ToolStripMenuItem285.Text = "Hub 2L RPM"
        '
        'Hub2RSpeed1ToolStripMenuItem286
        '
        Me.Hub2RSpeed1ToolStripMenuItem286.Name = "Hub2RSpeed1ToolStripMenuItem286"
        Me.Hub2RSpeed1ToolStripMenuItem286.Size = New System.Drawing.Size(181, 22)
        Me.Hub2RSpeed1ToolStripMenuItem286.Tag = "Hub 2R RPM"
        Me.Hub2RSpeed1ToolStripMenuItem286.Text = "Hub 2R RPM"
        '
        'Hub1LTemp1ToolStripMenuItem
        '
        Me.Hub1LTemp1ToolStripMenuItem.Name = "Hub1LTemp1ToolStripMenuItem"
        Me.Hub1LTemp1ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Hub1LTemp1ToolStripMenuItem.Tag = "Hub 1L Temp"
        Me.Hub1LTemp1ToolStripMenuItem.Text = "Hub 1L Temp"
        '
        'Hub1RTemp1ToolStripMenuItem
        '
        Me.Hub1RTemp1ToolStripMenuItem.Name = "Hub1RTemp1ToolStripMenuItem"
        Me.Hub1RTemp1ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Hub1RTemp1ToolStripMenuItem.Tag = "Hub 1R Temp"
        Me.Hub1RTemp1ToolStripMenuItem.Text = "Hub 1R Temp"
        '
        'Hub2LTemp1ToolStripMenuItem
        '
        Me.Hub2LTemp1ToolStripMenuItem.Name = "Hub2LTemp1ToolStripMenuItem"
        Me.Hub2LTemp1ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Hub2LTemp1ToolStripMenuItem.Tag = "Hub 2L Temp"
        Me.Hub2LTemp1ToolStripMenuItem.Text = "Hub 2L Temp"
        '
        'Hub2RTemp1ToolStripMenuItem
        '
        Me.Hub2RTemp1ToolStripMenuItem.Name = "Hub2RTemp1ToolStripMenuItem"
        Me.Hub2RTemp1ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.Hub2RTemp1ToolStripMenuItem.Tag = "Hub 2R Temp"
        Me.Hub2RTemp1ToolStripMenuItem.Text = "Hub 2R Temp"
        '
        'Hub1LTorque1ToolStripMenuItem291
        '
        Me.Hub1LTorque1ToolStripMenuItem291.Name = "Hub1LTorque1ToolStripMenuItem291"
        Me.Hub1LTorque1ToolStripMenuItem291.Size = New System.Drawing.Size(181, 22)
        Me.Hub1LTorque1ToolStripMenuItem291.Tag = "Hub 1L Torque"
        Me.Hub1LTorque1ToolStripMenuItem291.Text = "Hub 1L Torque"
        '
        'Hub1RTorque1ToolStripMenuItem292
        '
        Me.Hub1RTorque1ToolStripMenuItem292.Name = "Hub1RTorque1ToolStripMenuItem292"
        Me.Hub1RTorque1ToolStripMenuItem292.Size = New System.Drawing.Size(181, 22)
        Me.Hub1RTorque1ToolStripMenuItem292.Tag = "Hub 1R Torque"
        Me.Hub1RTorque1ToolStripMenuItem292.Text = "Hub 1R Torque"
        '
        'Hub2LTorque1ToolStripMenuItem293
        '
        Me.Hub2LTorque1ToolStripMenuItem293.Name = "Hub2LTorque1ToolStripMenuItem293"
        Me.Hub2LTorque1ToolStripMenuItem293.Size = New System.Drawing.Size(181, 22)
        Me.Hub2LTorque1ToolStripMenuItem293.Tag = "Hub 2L Torque"
        Me.Hub2LTorque1ToolStripMenuItem293.Text = "Hub 2L Torque"
        '
        'Hub2RTorque1ToolStripMenuItem294
        '
        Me.Hub2RTorque1ToolStripMenuItem294.Name = "Hub2RTorque1ToolStripMenuItem294"
        Me.Hub2RTorque1ToolStripMenuItem294.Size = New System.Drawing.Size(181, 22)
        Me.Hub2RTorque1ToolStripMenuItem294.Tag = "Hub 2R Torque"
        Me.Hub2RTorque1ToolStripMenuItem294.Text = "Hub 2R Torque"
        '
        'Hub1LBrakeDuty1ToolStripMenuItem295
        '
        Me.Hub1LBrakeDuty1ToolStripMenuItem295.Name = "Hub1LBrakeDuty1ToolStripMenuItem295"
        Me.Hub1LBrakeDuty1ToolStripMenuItem295.Size = New System.Drawing.Size(181, 22)
        Me.Hub1LBrakeDuty1ToolStripMenuItem295.Tag = "Hub 1L Brake Duty"
        Me.Hub1LBrakeDuty1ToolStripMenuItem295.Text = "Hub 1L Brake Duty"
        '
        'Hub1RBrakeDuty1ToolStripMenuItem296
        '
        Me.Hub1RBrakeDuty1ToolStripMenuItem296.Name = "Hub1RBrakeDuty1ToolStripMenuItem296"
        Me.Hub1RBrakeDuty1ToolStripMenuItem296.Size = New System.Drawing.Size(181, 22)
        Me.Hub1RBrakeDuty1ToolStripMenuItem296.Tag = "Hub 1R Brake Duty"
        Me.Hub1RBrakeDuty1ToolStripMenuItem296.Text = "Hub 1R Brake Duty"
        '
        'Hub2LBrakeDuty1ToolStripMenuItem297
        '
        Me.Hub2LBrakeDuty1ToolStripMenuItem297.Name = "Hub2LBrakeDuty1ToolStripMenuItem297"
        Me.Hub2LBrakeDuty1ToolStripMenuItem297.Size = New System.Drawing.Size(181, 22)
        Me.Hub2LBrakeDuty1ToolStripMenuItem297.Tag = "Hub 2L Brake Duty"
        Me.Hub2LBrakeDuty1ToolStripMenuItem297.Text = "Hub 2L Brake Duty"
        '
        'Hub2RBrakeDuty1ToolStripMenuItem298
        '
        Me.Hub2RBrakeDuty1ToolStripMenuItem298.Name = "Hub2RBrakeDuty1ToolStripMenuItem298"
        Me.Hub2RBrakeDuty1ToolStripMenuItem298.Size = New System.Drawing.Size(181, 22)
        Me.Hub2RBrakeDuty1ToolStripMenuItem298.Tag = "Hub 2R Brake Duty"
        Me.Hub2RBrakeDuty1ToolStripMenuItem298.Text = "Hub 2R Brake Duty"
        '
        'VehicleSpeed1ToolStripMenuItem
        '
        Me.VehicleSpeed1ToolStripMenuItem.Name = "VehicleSpeed1ToolStripMenuItem"
        Me.VehicleSpeed1ToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.VehicleSpeed1ToolStripMenuItem.Tag = "Vehicle Speed KM/H"
        Me.VehicleSpeed1ToolStripMenuItem.Text = "Vehicle Speed KM/H"
        '
        'ToolStripMenuItem59
        '
        Me.ToolStripMenuItem59.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem60, Me.ToolStripMenuItem3, Me.ToolStripMenuItem61, Me.ToolStripMenuItem176, Me.ToolStripMenuItem175, Me.ToolStripMenuItem174, Me.ToolStripMenuItem62, Me.ToolStripMenuItem63, Me.ToolStripMenuItem64, Me.ToolStripMenuItem65, Me.ToolStripMenuItem66, Me.ToolStripMenuItem67, Me.ToolStripMenuItem68, Me.ToolStripMenuItem69, Me.ToolStripMenuItem73, Me.ToolStripMenuItem74, Me.ToolStripMenuItem75, Me.ToolStripMenuItem76, Me.ToolStripMenuItem77, Me.ToolStripMenuItem78, Me.AirTemperatureToolStripMenuItem4, Me.BaroPressureToolStripMenuItem5, Me.HubTargetSpeed2ToolStripMenuItem299, Me.Hub1LSpeed2ToolStripMenuItem300, Me.Hub1RSpeed2ToolStripMenuItem301, Me.Hub2LSpeed2ToolStripMenuItem302, Me.Hub2RSpeed2ToolStripMenuItem303, Me.Hub1LTemp2ToolStripMenuItem, Me.Hub1RTemp2ToolStripMenuItem, Me.Hub2LTemp2ToolStripMenuItem, Me.Hub2RTemp2ToolStripMenuItem, Me.Hub1LTorque2ToolStripMenuItem308, Me.Hub1RTorque2ToolStripMenuItem309, Me.Hub2LTorque2ToolStripMenuItem310, Me.Hub2RTorque2ToolStripMenuItem311, Me.Hub1LBrakeDuty2ToolStripMenuItem312, Me.Hub1RBrakeDuty2ToolStripMenuItem313, Me.Hub2LBrakeDuty2ToolStripMenuItem314, Me.Hub2RBrakeDuty2ToolStripMenuItem315, Me.VehicleSpeed2ToolStripMenuItem})
        Me.ToolStripMenuItem59.Name = "ToolStripMenuItem59"
        Me.ToolStripMenuItem59.Size = New System.Drawing.Size(364, 22)
        Me.ToolStripMenuItem59.Text = "Lower graph Second value (secondary automatic scale)"
        '
        'ToolStripMenuItem60
        '
        Me.ToolStripMenuItem60.Name = "ToolStripMenuItem60"
        Me.ToolStripMenuItem60.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem60.Tag = "None"
        Me.ToolStripMenuItem60.Text = "None"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem3.Tag = "DIN Weather Factor"
        Me.ToolStripMenuItem3.Text = "DIN Weather Factor"
        '
        'ToolStripMenuItem61
        '
        Me.ToolStripMenuItem61.Name = "ToolStripMenuItem61"
        Me.ToolStripMenuItem61.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem61.Tag = "Target"
        Me.ToolStripMenuItem61.Text = "Target"
        '
        'ToolStripMenuItem176
        '
        Me.ToolStripMenuItem176.Name = "ToolStripMenuItem176"
        Me.ToolStripMenuItem176.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem176.Tag = "Lambda 1"
        Me.ToolStripMenuItem176.Text = "CAN Lambda 1"
        '
        'ToolStripMenuItem175
        '
        Me.ToolStripMenuItem175.Name = "ToolStripMenuItem175"
        Me.ToolStripMenuItem175.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem175.Tag = "Lambda 2"
        Me.ToolStripMenuItem175.Text = "CAN Lambda 2"
        '
        'ToolStripMenuItem174
        '
        Me.ToolStripMenuItem174.Name = "ToolStripMenuItem174"
        Me.ToolStripMenuItem174.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem174.Tag = "Lambda 3"
        Me.ToolStripMenuItem174.Text = "CAN Lambda 3"
        '
        'ToolStripMenuItem62
        '
        Me.ToolStripMenuItem62.Name = "ToolStripMenuItem62"
        Me.ToolStripMenuItem62.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem62.Tag = "Lambda 4"
        Me.ToolStripMenuItem62.Text = "CAN Lambda 4"
        '
        'ToolStripMenuItem63
        '
        Me.ToolStripMenuItem63.Name = "ToolStripMenuItem63"
        Me.ToolStripMenuItem63.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem63.Tag = "Analog 1"
        Me.ToolStripMenuItem63.Text = "Analog 1"
        '
        'ToolStripMenuItem64
        '
        Me.ToolStripMenuItem64.Name = "ToolStripMenuItem64"
        Me.ToolStripMenuItem64.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem64.Tag = "Analog 2"
        Me.ToolStripMenuItem64.Text = "Analog 2"
        '
        'ToolStripMenuItem65
        '
        Me.ToolStripMenuItem65.Name = "ToolStripMenuItem65"
        Me.ToolStripMenuItem65.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem65.Tag = "Analog 3"
        Me.ToolStripMenuItem65.Text = "Analog 3"
        '
        'ToolStripMenuItem66
        '
        Me.ToolStripMenuItem66.Name = "ToolStripMenuItem66"
        Me.ToolStripMenuItem66.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem66.Tag = "Analog 4"
        Me.ToolStripMenuItem66.Text = "Analog 4"
        '
        'ToolStripMenuItem67
        '
        Me.ToolStripMenuItem67.Name = "ToolStripMenuItem67"
        Me.ToolStripMenuItem67.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem67.Tag = "Math 1"
        Me.ToolStripMenuItem67.Text = "Math 1"
        '
        'ToolStripMenuItem68
        '
        Me.ToolStripMenuItem68.Name = "ToolStripMenuItem68"
        Me.ToolStripMenuItem68.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem68.Tag = "Math 2"
        Me.ToolStripMenuItem68.Text = "Math 2"
        '
        'ToolStripMenuItem69
        '
        Me.ToolStripMenuItem69.Name = "ToolStripMenuItem69"
        Me.ToolStripMenuItem69.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem69.Tag = "Math 3"
        Me.ToolStripMenuItem69.Text = "Math 3"
        '
        'ToolStripMenuItem73
        '
        Me.ToolStripMenuItem73.Name = "ToolStripMenuItem73"
        Me.ToolStripMenuItem73.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem73.Tag = "Math 4"
        Me.ToolStripMenuItem73.Text = "Math 4"
        '
        'ToolStripMenuItem74
        '
        Me.ToolStripMenuItem74.Name = "ToolStripMenuItem74"
        Me.ToolStripMenuItem74.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem74.Tag = "Math 5"
        Me.ToolStripMenuItem74.Text = "Math 5"
        '
        'ToolStripMenuItem75
        '
        Me.ToolStripMenuItem75.Name = "ToolStripMenuItem75"
        Me.ToolStripMenuItem75.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem75.Tag = "Math 6"
        Me.ToolStripMenuItem75.Text = "Math 6"
        '
        'ToolStripMenuItem76
        '
        Me.ToolStripMenuItem76.Name = "ToolStripMenuItem76"
        Me.ToolStripMenuItem76.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem76.Tag = "Proportional"
        Me.ToolStripMenuItem76.Text = "Proportional of PID"
        '
        'ToolStripMenuItem77
        '
        Me.ToolStripMenuItem77.Name = "ToolStripMenuItem77"
        Me.ToolStripMenuItem77.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem77.Tag = "Integral"
        Me.ToolStripMenuItem77.Text = "Integral of PID"
        '
        'ToolStripMenuItem78
        '
        Me.ToolStripMenuItem78.Name = "ToolStripMenuItem78"
        Me.ToolStripMenuItem78.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem78.Tag = "Differential"
        Me.ToolStripMenuItem78.Text = "Differential of PID"
        '
        'AirTemperatureToolStripMenuItem4
        '
        Me.AirTemperatureToolStripMenuItem4.Name = "AirTemperatureToolStripMenuItem4"
        Me.AirTemperatureToolStripMenuItem4.Size = New System.Drawing.Size(181, 22)
        Me.AirTemperatureToolStripMenuItem4.Tag = "Air Temperature"
        Me.AirTemperatureToolStripMenuItem4.Text = "Air Temperature"
        '
        'BaroPressureToolStripMenuItem5
        '
        Me.BaroPressureToolStripMenuItem5.Name = "BaroPressureToolStripMenuItem5"
    End Sub
End Class
