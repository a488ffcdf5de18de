' Declares the per-instance state of the main form, which inherits from the Windows Forms Form
' class. The fields hold readings and derived values as plain numbers, and most start at 0. The
' readings include RPM, load cell, torque, brake duty and temperature for four positions labelled
' 1L, 1R, 2L and 2R, plus weather, analog, lambda and timer values. The constructor builds the
' form's controls, and Dispose releases the designer's component container before the base form is
' disposed.
Imports System.Net.Sockets
Imports System.Net.NetworkInformation
Imports System.IO.Ports
Imports System.Diagnostics
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Data.SqlClient
Imports Microsoft.SqlServer.Server
Imports System.Windows
Imports System.Windows.Forms.VisualStyles
Imports System.Runtime.CompilerServices
Imports System.Deployment.Application    'for My.Application.Deployment
Imports System.Security.Principal
Imports Microsoft.VisualBasic.FileIO
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths


    ''' <summary>
    ''' These three values are ReadOnly, so they can only be set here or in a constructor and cannot
    ''' change after that.
    ''' </summary>
    Private ReadOnly m_Baudrate As Integer = 28
    Private ReadOnly m_PcanHandle As Integer = 81
    Private ReadOnly m_HwType As Integer = 1
    Private disconnectTimer As Integer = 0
    Private RPM1L As Double = 0
    Private RPM1R As Double = 0
    Private RPM2L As Double = 0
    Private RPM2R As Double = 0
    Private A1 As Double = 0
    Private B1 As Double = 0
    ''' <summary>
    ''' DINValue starts at 1, while its neighbouring readings start at 0.
    ''' </summary>
    Private DINValue As Double = 1
    Private RPM1LOld As Double = 0
    Private RPM1ROld As Double = 0
    Private RPM2LOld As Double = 0
    Private RPM2ROld As Double = 0
    Private RPM1Max As Double = 0
    Private RPM1Min As Double = 0
    Private RPM2Max As Double = 0
    Private RPM2Min As Double = 0
    Private RPMMax As Double = 0
    Private RPMMin As Double = 0
    Private UsedHubs As Integer = 0
    Private HubsWithTorque As Integer = 0
    Private RPMAverage As Double = 0
    Private EngineRPM As Double = 0
    Private EngineRPMExternal As Double = 0
    ''' <summary>
    ''' Typed as Object, so this field holds a boxed Integer 0, and any arithmetic or comparison on
    ''' it is resolved at run time rather than checked at compile time.
    ''' </summary>
    Private RPMStartLog As Object = 0
    ''' <summary>
    ''' Both ratio fields start at 1 rather than 0.
    ''' </summary>
    Private RatioDatafile2 As Double = 1
    Private RatioDatafile3 As Double = 1
    Private LoadCell1L As Double = 0
    Private LoadCell1R As Double = 0
    Private LoadCell2L As Double = 0
    Private LoadCell2R As Double = 0
    Private BrakeTorque1L As Double = 0
    Private BrakeTorque1R As Double = 0
    Private BrakeTorque2L As Double = 0
    Private BrakeTorque2R As Double = 0
    Private DynamicTorque1L As Double = 0
    Private DynamicTorque1R As Double = 0
    Private DynamicTorque2L As Double = 0
    Private DynamicTorque2R As Double = 0
    Private TotalHubTorque1R As Double = 0
    Private TotalHubTorque1L As Double = 0
    Private TotalHubTorque2L As Double = 0
    Private TotalHubTorque2R As Double = 0
    Private TotalTorque As Double = 0
    Private TotalPower As Double = 0
    Private BrakeDuty1L As Double = 0
    Private BrakeDuty1R As Double = 0
    Private BrakeDuty2L As Double = 0
    Private BrakeDuty2R As Double = 0
    Private BrakeTemp1L As Double = 0
    Private BrakeTemp1R As Double = 0
    Private BrakeTemp2L As Double = 0
    Private BrakeTemp2R As Double = 0
    Private AirTemp As Double = 0
    Private BaroPress As Double = 0
    Private Humidity As Double = 0
    Private CarbonMono As Double = 0
    Private PVal As Double = 0
    Private IVal As Double = 0
    Private DVal As Double = 0
    Private BrakeTarget As Double = 0
    Private Analog1 As Double = 0
    Private Analog2 As Double = 0
    Private Analog3 As Double = 0
    Private Analog4 As Double = 0
    Private ConvAna1 As Double = 0
    Private ConvAna2 As Double = 0
    Private ConvAna3 As Double = 0
    Private ConvAna4 As Double = 0
    ''' <summary>
    ''' Analog5–Analog8 and EGT1–EGT8 are ReadOnly, so they keep the value 0 unless a constructor of
    ''' this class assigns them.
    ''' </summary>
    Private ReadOnly Analog5 As Double = 0
    Private ReadOnly Analog6 As Double = 0
    Private ReadOnly Analog7 As Double = 0
    Private ReadOnly Analog8 As Double = 0
    Private ReadOnly EGT1 As Double = 0
    Private ReadOnly EGT2 As Double = 0
    Private ReadOnly EGT3 As Double = 0
    Private ReadOnly EGT4 As Double = 0
    Private ReadOnly EGT5 As Double = 0
    Private ReadOnly EGT6 As Double = 0
    Private ReadOnly EGT7 As Double = 0
    Private ReadOnly EGT8 As Double = 0
    Private Math1 As Double = 0
    Private Math2 As Double = 0
    Private Math3 As Double = 0
    Private Math4 As Double = 0
    Private Math5 As Double = 0
    Private Math6 As Double = 0
    Private Lambda1 As Double = 0
    Private Lambda2 As Double = 0
    Private Lambda3 As Double = 0
    Private Lambda4 As Double = 0
    Private Lambda5 As Double = 0
    Private Lambda6 As Double = 0
    Private Lambda7 As Double = 0
    Private Lambda8 As Double = 0
    Private Lambda9 As Double = 0
    Private Lambda10 As Double = 0
    Private Lambda11 As Double = 0
    Private Lambda12 As Double = 0

    Private ChipID As Long = 0
    Private Timer1L As Double = 0
    Private Timer1LOld As Double = 0
    ''' <summary>
    ''' Each Sub field starts at 1, while its paired timer value and Old value start at 0.
    ''' </summary>
    Private Timer1LSub As Double = 1
    Private Timer1R As Double = 0
    Private Timer1ROld As Double = 0
    Private Timer1RSub As Double = 1
    Private Timer2L As Double = 0
    Private Timer2LOld As Double = 0
    Private Timer2LSub As Double = 1
    Private Timer2R As Double = 0
    Private Timer2ROld As Double = 0
    Private Timer2RSub As Double = 1
    Private HWVersion As Double = 0
    Private SWVersion As Double = 0
    Private FirstOpening As Boolean = True
    Private SlowDownCounter As Integer = 0
    ''' <summary>
    ''' Like RPMStartLog, this is an Object holding a boxed Integer, so operations on it are
    ''' late-bound.
    ''' </summary>
    Private SlowDownAccumulatorTorque As Object = 0
    Private LicenseFound As Boolean = False
    ''' <summary>
    ''' This value is ReadOnly and fixed at 4 for the form's lifetime.
    ''' </summary>
    Private ReadOnly Lambdaraja As Double = 4
    Private MousePressed As Boolean = False
    Private exX As Integer = 0
    Private DataSelection As Integer = 0
    Private ScaleVisible As Boolean = False
    Private Ongoing As Boolean = False
    ''' <summary>
    ''' ReadOnly fixes only the reference: both annotation objects are created with the form and
    ''' cannot be replaced, but their properties can still be changed.
    ''' </summary>
    Private ReadOnly VerticalLine1 As New VerticalLineAnnotation
    Private ReadOnly VerticalLine2 As New VerticalLineAnnotation
    ''' <summary>
    ''' CStr(0) stores the text "0", not a number.
    ''' </summary>
    Private Runtime As String = CStr(0)
    Private RunDistance As Integer = 0
    Private RunDistanceDBL As Double = 0
    ''' <summary>
    ''' WeatherStatus starts True, and WeatherStatusDisplayed starts False.
    ''' </summary>
    Private WeatherStatus As Boolean = True
    Private WeatherStatusDisplayed As Boolean = False
    Private Msg As String = "Problem reading weather station. Default values will be used."
    Private NoEXTRPM As Boolean = True

    ''' <summary>
    ''' InitializeComponent creates the form's controls, so any code that touches a control must run
    ''' after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this method instead of stopping inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the component
        ' container throws.
        Try
            ' Components are released only when disposing is True, which is the case for an
            ' explicit Dispose rather than finalization; the Nothing check covers a form whose
            ' component container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#Region "Form Generated"

#End Region

End Class
