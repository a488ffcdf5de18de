' Turns one record of text fields into numbers for named data channels and evaluates the
' user-defined math channels. GetData maps a channel name to a field index and converts that field
' with CcDbl. The name can be a fixed label, a label typed into a name box, or a name ending in an
' analog or math tag. CcDbl accepts either '.' or ',' as the decimal mark. Mathi combines two
' channel values, or one value and a per-channel constant from the TextDecimal boxes, with one of
' five operators, and Main_Move pins the form to the screen corner.
Imports System.Deployment.Application
Partial Public Class Main
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Values is one record already split into fields, and the result stays 0.0 when no case
    ''' matches. tempRPM is used only for the calculated engine RPM channel.
    ''' </summary>
    Private Function GetData(ByVal Value As String, ByVal Values As String(), tempRPM As Double) As Double
        GetData = 0.0
        Try
            ' Select Case stops at the first matching case in order. A name typed into
            ' TextBoxAnalogName or a MathNameTextBox that equals a fixed label such as "Analog 2"
            ' or "Lambda 1" therefore resolves through the fixed label's case.
            Select Case Value
                Case "Lambda 1"
                    GetData = CcDbl(Values(32))
                Case "Lambda 2"
                    GetData = CcDbl(Values(33))
                Case "Lambda 3"
                    GetData = CcDbl(Values(34))
                Case "Lambda 4"
                    GetData = CcDbl(Values(35))
                Case "Lambda 5"
                    GetData = CcDbl(Values(35))
                Case "Lambda 6"
                    GetData = CcDbl(Values(35))
                Case "Lambda 7"
                    GetData = CcDbl(Values(35))
                Case "Lambda 8"
                    GetData = CcDbl(Values(35))
                Case "Lambda 9"
                    GetData = CcDbl(Values(35))
                Case "Lambda 10"
                    GetData = CcDbl(Values(35))
                Case "Lambda 11"
                    GetData = CcDbl(Values(35))
                Case "Lambda 12"
                    GetData = CcDbl(Values(35))
                Case "Weather Correction Factor"
                    GetData = CcDbl(Values(52))
                Case "Baro Pressure"
                    GetData = CcDbl(Values(12))
                Case "Baro Temperature"
                    GetData = CcDbl(Values(13))
                Case "Proportional"
                    GetData = CcDbl(Values(36))
                Case "Integral"
                    GetData = CcDbl(Values(37))
                Case "Differential"
                    GetData = CcDbl(Values(38))
                Case "Hub Brake Target RPM"
                    GetData = CcDbl(Values(39))
                Case "Hub 1L RPM"
                    GetData = CcDbl(Values(4))
                Case "Hub 1R RPM"
                    GetData = CcDbl(Values(5))
                Case "Hub 2L RPM"
                    GetData = CcDbl(Values(6))
                Case "Hub 2R RPM"
                    GetData = CcDbl(Values(7))
                Case "Hub 1L Torque"
                    ' Fields 60 and above are read only when the record is long enough, so shorter
                    ' records give 0 for these channels instead of an index error. Indexes without
                    ' this guard that fall outside the record throw and end in the Catch.
                    If Values.Length > 60 Then
                        GetData = CcDbl(Values(60))
                    Else
                        GetData = 0
                    End If
                Case "Hub 1R Torque"
                    If Values.Length > 61 Then
                        GetData = CcDbl(Values(61))
                    Else
                        GetData = 0
                    End If
                Case "Hub 2L Torque"
                    If Values.Length > 62 Then
                        GetData = CcDbl(Values(62))
                    Else
                        GetData = 0
                    End If
                Case "Hub 2R Torque"
                    If Values.Length > 63 Then
                        GetData = CcDbl(Values(63))
                    Else
                        GetData = 0
                    End If
                Case "Hub 1L Brake Duty"
                    GetData = CcDbl(Values(40))
                Case "Hub 1R Brake Duty"
                    GetData = CcDbl(Values(41))
                Case "Hub 2L Brake Duty"
                    GetData = CcDbl(Values(42))
                Case "Hub 2R Brake Duty"
                    GetData = CcDbl(Values(43))
                Case "Vehicle Speed KM/H"
                    GetData = CcDbl(Values(59))
                Case "Hub 1L Temp"
                    GetData = CcDbl(Values(44))
                Case "Hub 1R Temp"
                    GetData = CcDbl(Values(45))
                Case "Hub 2L Temp"
                    GetData = CcDbl(Values(46))
                Case "Hub 2R Temp"
                    GetData = CcDbl(Values(47))
                Case "Run Time"
                    If Values.Length > 64 Then
                        GetData = CcDbl(Values(64))
                    Else
                        GetData = 0
                    End If
                Case "Distance"
                    If Values.Length > 65 Then
                        GetData = CcDbl(Values(65))
                    Else
                        GetData = 0
                    End If
                Case "Measured Eng. RPM"
                    If Values.Length > 66 Then
                        ' The raw field is converted through CcDbl with its separator swap.
                        GetData = CcDbl(Values(66))
                    Else
                        GetData = 0
                    End If
                Case "Calculated Eng. RPM"
                    ' Format rounds to a whole-number string, which is then converted back to
                    ' Double. For example, 1234.6 becomes "1235" and then 1235.
                    GetData = Format(tempRPM, "#0")
                Case "Knock Level 1"
                    If Values.Length > 67 Then
                        GetData = CcDbl(Values(67))
                    Else
                        GetData = 0
                    End If
                Case "Knock Level 2"
                    If Values.Length > 68 Then
                        GetData = CcDbl(Values(68))
                    Else
                        GetData = 0
                    End If
                Case "Knock Treshold"
                    If Values.Length > 69 Then
                        GetData = CcDbl(Values(69))
                    Else
                        GetData = 0
                    End If
                Case "Analog 1"
                    GetData = CcDbl(Values(48))
                Case "Analog 2"
                    GetData = CcDbl(Values(49))
                Case "Analog 3"
                    GetData = CcDbl(Values(50))
                Case "Analog 4"
                    GetData = CcDbl(Values(51))
                ' These cases compare against the current text of the name boxes on each call, so
                ' renaming a channel takes effect on the next record.
                Case TextBoxAnalogName1.Text
                    GetData = CcDbl(Values(48))
                Case TextBoxAnalogName2.Text
                    GetData = CcDbl(Values(49))
                Case TextBoxAnalogName3.Text
                    GetData = CcDbl(Values(50))
                Case TextBoxAnalogName4.Text
                    GetData = CcDbl(Values(51))
                Case "Math 1"
                    GetData = CcDbl(Values(53))
                Case "Math 2"
                    GetData = CcDbl(Values(54))
                Case "Math 3"
                    GetData = CcDbl(Values(55))
                Case "Math 4"
                    GetData = CcDbl(Values(56))
                Case "Math 5"
                    GetData = CcDbl(Values(57))
                Case "Math 6"
                    GetData = CcDbl(Values(58))
                Case Math1NameTextBox.Text
                    GetData = CcDbl(Values(53))
                Case Math2NameTextBox.Text
                    GetData = CcDbl(Values(54))
                Case Math3NameTextBox.Text
                    GetData = CcDbl(Values(55))
                Case Math4NameTextBox.Text
                    GetData = CcDbl(Values(56))
                Case Math5NameTextBox.Text
                    GetData = CcDbl(Values(57))
                Case Math6NameTextBox.Text
                    GetData = CcDbl(Values(58))
            End Select
            ' The suffix checks below run after the Select and overwrite its result when they
            ' match. Mid is 1-based, so start Sourcelen-8 is the ninth character from the end. For
            ' "Oil (Analog 1)" the length is 14, Mid(...,6,6) is "Analog" and Mid(...,6,8) is
            ' "Analog 1", which gives field 48. The tag must be followed by exactly one character,
            ' and the length guard keeps the start at 1 or more.
            Dim Sourcelen = Len(Value)
            If Sourcelen > 8 Then
                If Mid(Value, Sourcelen - 8, 6) = "Analog" Then
                    Select Case Mid(Value, Sourcelen - 8, 8)
                        Case "Analog 1"
                            GetData = CcDbl(Values(48))
                        Case "Analog 2"
                            GetData = CcDbl(Values(49))
                        Case "Analog 3"
                            GetData = CcDbl(Values(50))
                        Case "Analog 4"
                            GetData = CcDbl(Values(51))
                        Case TextBoxAnalogName1.Text
                            GetData = CcDbl(Values(48))
                        Case TextBoxAnalogName2.Text
                            GetData = CcDbl(Values(49))
                        Case TextBoxAnalogName3.Text
                            GetData = CcDbl(Values(50))
                        Case TextBoxAnalogName4.Text
                            GetData = CcDbl(Values(51))
                    End Select
                End If
            End If
            If Sourcelen > 6 Then
                ' This uses the same scheme, starting at the seventh character from the end. For
                ' "(Math 3)" the length is 8 and the start is 2, so "Math 3" selects field 55.
                If Mid(Value, Sourcelen - 6, 4) = "Math" Then
                    Select Case Mid(Value, Sourcelen - 6, 6)
                        Case "Math 1"
                            GetData = CcDbl(Values(53))
                        Case "Math 2"
                            GetData = CcDbl(Values(54))
                        Case "Math 3"
                            GetData = CcDbl(Values(55))
                        Case "Math 4"
                            GetData = CcDbl(Values(56))
                        Case "Math 5"
                            GetData = CcDbl(Values(57))
                        Case "Math 6"
                            GetData = CcDbl(Values(58))
                    End Select
                End If
            End If
        Catch ex As Exception
            ' Any failure shows the exception with the channel name in the title and yields 0.0,
            ' so one bad field does not stop the caller. Examples are a non-numeric field or an
            ' index past the end of the record.
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "TIEDONHAKUVIRHE:/" & Value & "/")
            GetData = 0.0
        End Try
    End Function

    ''' <summary>
    ''' Replaces both '.' and ',' with the current culture's decimal separator and returns the text
    ''' without converting it.
    ''' </summary>
    Private Function CtP(ByVal Value As String) As String
        Dim ds As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        CtP = Value.Replace(".", ds).Replace(",", ds)
    End Function

    Private Function CcDbl(ByVal value As String) As Double
        ' An empty string returns 0.0 without any conversion, and so does Nothing, because Len
        ' returns 0 for it.
        If Len(value) > 0 Then
            Dim ds As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            ' Assigning the string to the Double result converts it under the current culture. For
            ' example, "3.5" in a culture that uses ',' becomes "3,5" and then 3.5. Text that is
            ' not a number throws here.
            CcDbl = value.Replace(".", ds).Replace(",", ds)
        Else
            CcDbl = 0.0
        End If
    End Function

    ''' <param name="MathNo">1,2,3,4,5,6</param>
    Private Function Mathi(ByVal TietoA As String, ByVal TietoB As String, ByVal TietoN As String, ByVal MathNo As String) As Double
        ' TietoA and TietoB are channel names passed to Valeur, or the literal "Constant", which
        ' substitutes the TextDecimal value chosen by MathNo. When both are "Constant" this first
        ' branch is taken and Valeur receives "Constant". The operators are "+", "-", "x", "/" and
        ' "%", and any other operator gives 0.
        If TietoA = "Constant" Then
            Select Case TietoN
                Case "+" : Mathi = ValeurConstant(MathNo) + Valeur(TietoB)
                Case "-" : Mathi = ValeurConstant(MathNo) - Valeur(TietoB)
                Case "x" : Mathi = ValeurConstant(MathNo) * Valeur(TietoB)
                Case "/" : Mathi = ValeurConstant(MathNo) / Valeur(TietoB)
                ' "%" is the percent change relative to the first operand, (A - B) / A * 100. For
                ' example, A=200 and B=150 give 25. A zero in either operand returns 0 before any
                ' division.
                Case "%"
                    If Valeur(TietoB) = 0 Then Mathi = 0 : Exit Function
                    If ValeurConstant(MathNo) = 0 Then Mathi = 0 : Exit Function
                    Mathi = ((ValeurConstant(MathNo) - Valeur(TietoB)) / ValeurConstant(MathNo)) * 100
                    ' Results beyond plus or minus 3000 are clamped and returned without rounding.
                    ' For example, A=1 and B=50 give -4900, which becomes -3000.
                    If Mathi > 3000 Then
                        Mathi = 3000
                        Exit Function
                    ElseIf Mathi < -3000 Then
                        Mathi = -3000
                        Exit Function
                    End If
                    ' Format rounds to at most one decimal and the string is converted back, so
                    ' 33.333 becomes 33.3.
                    Mathi = Format(Mathi, "0.#")
                Case Else : Mathi = 0
            End Select
        ElseIf TietoB = "Constant" Then
            Select Case TietoN
                Case "+" : Mathi = Valeur(TietoA) + ValeurConstant(MathNo)
                Case "-" : Mathi = Valeur(TietoA) - ValeurConstant(MathNo)
                Case "x" : Mathi = Valeur(TietoA) * ValeurConstant(MathNo)
                Case "/" : Mathi = Valeur(TietoA) / ValeurConstant(MathNo)
                Case "%"
                    If Valeur(TietoA) = 0 Then Mathi = 0 : Exit Function
                    If ValeurConstant(MathNo) = 0 Then Mathi = 0 : Exit Function
                    ' Here the constant is the second operand, so the base of the percentage is
                    ' the channel value.
                    Mathi = ((Valeur(TietoA) - ValeurConstant(MathNo)) / Valeur(TietoA)) * 100

                    If Mathi > 3000 Then
                        Mathi = 3000
                        Exit Function
                    ElseIf Mathi < -3000 Then
                        Mathi = -3000
                        Exit Function
                    End If
                    Mathi = Format(Mathi, "0.#")
                Case Else : Mathi = 0
            End Select
        Else
            Select Case TietoN
                Case "+" : Mathi = Valeur(TietoA) + Valeur(TietoB)
                Case "-" : Mathi = Valeur(TietoA) - Valeur(TietoB)
                Case "x" : Mathi = Valeur(TietoA) * Valeur(TietoB)
                Case "/" : Mathi = Valeur(TietoA) / Valeur(TietoB)
                Case "%"
                    If Valeur(TietoA) = 0 Then Mathi = 0 : Exit Function
                    If Valeur(TietoB) = 0 Then Mathi = 0 : Exit Function
                    ' With two channel operands the same zero checks, clamp and one-decimal
                    ' rounding apply.
                    Mathi = ((Valeur(TietoA) - Valeur(TietoB)) / Valeur(TietoA)) * 100

                    If Mathi > 3000 Then
                        Mathi = 3000
                        Exit Function
                    ElseIf Mathi < -3000 Then
                        Mathi = -3000
                        Exit Function
                    End If
                    Mathi = Format(Mathi, "0.#")
                Case Else : Mathi = 0
            End Select
        End If
    End Function

    Private Function Valeurs(ByVal VariableName As String) As String

        ' Names starting with "Lambda" go to LambdaValeur and all others go to Valeur, and the
        ' result is returned as String.
        If Mid(VariableName, 1, 6) = "Lambda" Then
            Valeurs = LambdaValeur(VariableName)
        Else
            Valeurs = Valeur(VariableName)
        End If

    End Function

    Private Function ValeurConstant(ByVal VariableName As String) As Double

        ' The String argument is compared numerically against 1 to 6, so "3" reads TextDecimal3
        ' and any other number leaves the default 0. Each box is parsed with CcDbl, so an empty
        ' box also gives 0.
        Select Case VariableName
            Case 1
                ValeurConstant = CcDbl(TextDecimal1.Text)
            Case 2
                ValeurConstant = CcDbl(TextDecimal2.Text)
            Case 3
                ValeurConstant = CcDbl(TextDecimal3.Text)
            Case 4
                ValeurConstant = CcDbl(TextDecimal4.Text)
            Case 5
                ValeurConstant = CcDbl(TextDecimal5.Text)
            Case 6
                ValeurConstant = CcDbl(TextDecimal6.Text)
        End Select

    End Function

    ''' <summary>
    ''' Keeps the main window at 0,0, the top left corner of the screen
    ''' </summary>
    Private Sub Main_Move(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Move
        ' Every Move event puts the form back at the screen origin, so it cannot be dragged
        ' elsewhere.
        Me.Location = New Point(0, 0)
    End Sub

End Class
