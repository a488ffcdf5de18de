' Maps names chosen in the form to live readings, turns lambda readings into display text, scales
' an external RPM reading by a user-chosen factor, and converts a sensor voltage to a temperature.
' Valeur and LambdaValeur only pick and format values already held in the class's fields. They
' compute nothing from raw input, so they reflect whatever the fields held when called.
' ExternalRPMMath and BoschTemp work only from their argument and the form controls.
Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports System.Net.Mail
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Math
Imports System.Security.Cryptography
Imports System.Net.NetworkInformation
Imports System.Runtime.Serialization.Formatters.Binary
Imports Microsoft.Win32
Imports System.Windows.Forms

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cases are tested top to bottom and the first match wins, so the fixed names shadow any
    ''' user-typed math or analog name equal to them. For example, a math channel named "RPM"
    ''' returns EngineRPM.
    ''' </summary>
    Private Function Valeur(ByVal VariableName As String) As Double 'Fonction traitant la valeur des variables

        Select Case VariableName
            Case "RPM" : Return CcDbl(CStr(EngineRPM))
            ' Format gives a rounded string that is converted back to Double, so these hub values
            ' lose their fraction. For example, 1234.6 becomes "1235" and then 1235.
            Case "Hub 1L RPM" : Return Format(CcDbl(CStr(RPM1L)), "#0")
            Case "Hub 1R RPM" : Return Format(CcDbl(CStr(RPM1R)), "#0")
            Case "Hub 2L RPM" : Return Format(CcDbl(CStr(RPM2L)), "#0")
            Case "Hub 2R RPM" : Return Format(CcDbl(CStr(RPM2R)), "#0")

            Case "Hub 1L Brake Duty" : Return Format(CcDbl(CStr(BrakeDuty1L)), "#0")
            Case "Hub 1R Brake Duty" : Return Format(CcDbl(CStr(BrakeDuty1R)), "#0")
            Case "Hub 2L Brake Duty" : Return Format(CcDbl(CStr(BrakeDuty2L)), "#0")
            Case "Hub 2R Brake Duty" : Return Format(CcDbl(CStr(BrakeDuty2R)), "#0")

            Case "Hub 1L Temp" : Return Format(CcDbl(CStr(BrakeTemp1L)), "#0")
            Case "Hub 1R Temp" : Return Format(CcDbl(CStr(BrakeTemp1R)), "#0")
            Case "Hub 2L Temp" : Return Format(CcDbl(CStr(BrakeTemp2L)), "#0")
            Case "Hub 2R Temp" : Return Format(CcDbl(CStr(BrakeTemp2R)), "#0")

            Case "Constant" : Return CcDbl(TextDecimal1.Text)
            Case "Target" : Return CcDbl(EasytuneTargetTextBox.Text)
            Case "Lambda 1" : Return CcDbl(CStr(Lambda1))
            Case "Lambda 2" : Return CcDbl(CStr(Lambda2))
            Case "Lambda 3" : Return CcDbl(CStr(Lambda3))
            Case "Lambda 4" : Return CcDbl(CStr(Lambda4))
            Case "Lambda 5" : Return CcDbl(CStr(Lambda5))
            Case "Lambda 6" : Return CcDbl(CStr(Lambda6))
            Case "Lambda 7" : Return CcDbl(CStr(Lambda7))
            Case "Lambda 8" : Return CcDbl(CStr(Lambda8))
            Case "Lambda 9" : Return CcDbl(CStr(Lambda9))
            Case "Lambda 10" : Return CcDbl(CStr(Lambda10))
            Case "Lambda 11" : Return CcDbl(CStr(Lambda11))
            Case "Lambda 12" : Return CcDbl(CStr(Lambda12))
            Case "Weather Correction Factor", "Din Weather Factor" : Return CcDbl(CStr(DINValue))
            Case "Baro Temperature" : Return CcDbl(CStr(AirTemp))
            Case "Baro Pressure" : Return CcDbl(CStr(BaroPress))
            ' These cases compare against the name boxes' current text at call time, so renaming a
            ' channel changes which names resolve. A name box is checked before the matching "Math
            ' n" literal.
            Case Math1NameTextBox.Text : Return CcDbl(CStr(Math1))
            Case Math2NameTextBox.Text : Return CcDbl(CStr(Math2))
            Case Math3NameTextBox.Text : Return CcDbl(CStr(Math3))
            Case Math4NameTextBox.Text : Return CcDbl(CStr(Math4))
            Case Math5NameTextBox.Text : Return CcDbl(CStr(Math5))
            Case Math6NameTextBox.Text : Return CcDbl(CStr(Math6))
            Case "Math 1" : Return CcDbl(CStr(Math1))
            Case "Math 2" : Return CcDbl(CStr(Math2))
            Case "Math 3" : Return CcDbl(CStr(Math3))
            Case "Math 4" : Return CcDbl(CStr(Math4))
            Case "Math 5" : Return CcDbl(CStr(Math5))
            Case "Math 6" : Return CcDbl(CStr(Math6))
            ' Works like the math names: the analog name boxes are tried before the "Analog n"
            ' literals.
            Case TextBoxAnalogName1.Text : Return CcDbl(CStr(ConvAna1))
            Case TextBoxAnalogName2.Text : Return CcDbl(CStr(ConvAna2))
            Case TextBoxAnalogName3.Text : Return CcDbl(CStr(ConvAna3))
            Case TextBoxAnalogName4.Text : Return CcDbl(CStr(ConvAna4))
            Case "Analog 1" : Return CcDbl(CStr(ConvAna1))
            Case "Analog 2" : Return CcDbl(CStr(ConvAna2))
            Case "Analog 3" : Return CcDbl(CStr(ConvAna3))
            Case "Analog 4" : Return CcDbl(CStr(ConvAna4))
            Case "Proportional" : Return CcDbl(CStr(PVal))
            Case "Integral" : Return CcDbl(CStr(IVal))
            Case "Differential" : Return CcDbl(CStr(DVal))
            Case "Hub Brake Target RPM" : Return Format(CcDbl(CStr(BrakeTarget)), "#0")
            Case "Vehicle Speed KM/H" : Return Format(CcDbl(CStr(VehicleSpeed)), "#0")
            Case "Hub 1L Torque" : Return Format(CcDbl(CStr(TotalHubTorque1L)), "#0")
            Case "Hub 1R Torque" : Return Format(CcDbl(CStr(TotalHubTorque1R)), "#0")
            Case "Hub 2L Torque" : Return Format(CcDbl(CStr(TotalHubTorque2L)), "#0")
            Case "Hub 2R Torque" : Return Format(CcDbl(CStr(TotalHubTorque2R)), "#0")
            Case "totalpower" : Return Format(CcDbl(CStr(TotalPower)), "#0")

            Case "Run Time" : Return CcDbl(Runtime)
            ' Distance and the knock values are returned as they are, without the CcDbl
            ' conversion.
            Case "Distance" : Return RunDistance
            Case "Measured Eng. RPM" : Return CcDbl(CStr(EngineRPMExternal))
            Case "Calculated Eng. RPM" : Return Format(CcDbl(CStr(EngineRPM)), "#0")

            Case "Knock Level 1" : Return KnockLevel1
            Case "Knock Level 2" : Return KnockLevel2
            Case "Knock Treshold" : Return KnockTreshold


            ' An unrecognised name yields 1 rather than 0.
            Case Else : Return 1
        End Select

    End Function

    ''' <summary>
    ''' Returns text instead of a number, so a zero lambda shows as "Error". A name that is not a
    ''' lambda channel returns an empty string, letting the caller tell the two cases apart.
    ''' </summary>
    Private Function LambdaValeur(ByVal VariableName As String) As String 'Fonction traitant la valeur des variables
        Select Case VariableName
            Case "Lambda 1" : If Lambda1 <> 0 Then Return Lambda1 Else Return "Error"
            Case "Lambda 2" : If Lambda2 <> 0 Then Return Lambda2 Else Return "Error"
            Case "Lambda 3" : If Lambda3 <> 0 Then Return Lambda3 Else Return "Error"
            Case "Lambda 4" : If Lambda4 <> 0 Then Return Lambda4 Else Return "Error"
            Case "Lambda 5" : If Lambda5 <> 0 Then Return Lambda5 Else Return "Error"
            Case "Lambda 6" : If Lambda6 <> 0 Then Return Lambda6 Else Return "Error"
            Case "Lambda 7" : If Lambda7 <> 0 Then Return Lambda7 Else Return "Error"
            Case "Lambda 8" : If Lambda8 <> 0 Then Return Lambda8 Else Return "Error"
            Case "Lambda 9" : If Lambda9 <> 0 Then Return Lambda9 Else Return "Error"
            Case "Lambda 10" : If Lambda10 <> 0 Then Return Lambda10 Else Return "Error"
            Case "Lambda 11" : If Lambda11 <> 0 Then Return Lambda11 Else Return "Error"
            Case "Lambda 12" : If Lambda12 <> 0 Then Return Lambda12 Else Return "Error"
            Case Else : Return ""
        End Select
    End Function
    ''' <summary>
    ''' Integer divided or multiplied by the Decimal control value gives a Decimal. Convert.ToInt32
    ''' rounds it to the nearest integer, with halves going to the even value. For example, 6001
    ''' divided by 2 is 3000.5, which becomes 3000.
    ''' </summary>
    Public Function ExternalRPMMath(ByVal rpmIn As Integer) As Integer
        If ComboBoxExternalRPMMathSel.SelectedItem = "No Math Enabled" Then
            Return rpmIn
        ElseIf ComboBoxExternalRPMMathSel.SelectedItem = "Divide RPM By" Then
            Return Convert.ToInt32(rpmIn / NumericUpDownExternalRPMMathVal.Value)
        ElseIf ComboBoxExternalRPMMathSel.SelectedItem = "Multiply RPM By" Then
            Return Convert.ToInt32(rpmIn * NumericUpDownExternalRPMMathVal.Value)
        End If
    End Function
    ''' <summary>
    ''' Uses the divider formula R = Rx·V/(5−V), with a fixed 988 Ω resistor and a 5 V supply, to
    ''' find the sensor resistance. It then interpolates linearly between the neighbouring points of
    ''' the resistance/temperature table.
    ''' </summary>
    Public Function BoschTemp(inVolt As Decimal) As Decimal
        Dim Rx As Decimal = 988
        ' The two arrays are paired by index. Resistance falls as temperature rises in 10-degree
        ' steps from -40 to 130.
        Dim Rt As Decimal() = {45313, 26114, 15462, 9397, 5896, 3792, 2500, 1707, 1175, 834, 596, 436, 323, 243, 187, 144, 113, 89}
        Dim Temp As Decimal() = {-40, -30, -20, -10, 0, 10, 20, 30, 40, 50, 60, 70, 80, 90, 100, 110, 120, 130}
        ' This is computed before the zero check. Double division by zero gives Infinity rather
        ' than an exception, so at 5 V the result is Infinity and clamps to -40.
        Dim Rtn As Double = CDbl(Rx) / (5 / CDbl(inVolt) - 1)

        ' 0 V returns 255, a value outside the table's range.
        If inVolt = 0 Then
            Return 255
        ElseIf Rtn >= Rt(0) Then
            Return Temp(0)
        ElseIf Rtn <= Rt(Rt.Length - 1) Then
            Return Temp(Temp.Length - 1)
        End If

        ' The clamps above guarantee Rt(0) > Rtn > Rt(last), so the scan stops by the last index.
        ' It halts at the first entry with Rt(i) <= Rtn.
        Dim i As Integer = 1
        Do While Rtn < Rt(i)
            i = i + 1

        Loop
        If Rtn = Rt(i) Then
            Return Temp(i)
        Else
            ' For example, 2.5 V gives Rtn = 988, which lies between 1175 (40) and 834 (50). The
            ' result is (988−1175)·10/(834−1175)+40 = 45.48, rounded to two decimals by
            ' FormatNumber.
            Return FormatNumber((((Rtn - Rt(i - 1)) * (Temp(i) - Temp(i - 1))) / (Rt(i) - Rt(i - 1))) + Temp(i - 1), 2)
        End If


    End Function

End Class
