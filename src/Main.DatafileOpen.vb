' Loads the program's semicolon-separated datafiles into the main form. OpenDatafile1 reads a
' whole file into the settings controls, Globals, chart series 0 and the first notes box. The menu
' handler loads a second, user-chosen file only into chart series 4, the second notes box and
' RatioDatafile2, so it can be compared with the first. Both use the same layout: a line starting
' with '#' names a section, and the #DATAS and #NOTES sections own the lines that follow it up to
' the next '#' line. Each data row becomes a chart point whose Tag carries the row's remaining
' fields.
#Region "IMPORTS"

Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.IO



#End Region


Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "SETUP FUNCTIONS"

    ''' <summary>
    ''' Loads a second datafile for comparison. It skips everything up to #DATAS, plots the rows on
    ''' series 4, and then reads only #RPMSETTINGS and #NOTES from the rest of the file. Settings
    ''' controls and Globals are never touched.
    ''' </summary>
    Private Sub Datafile2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Datafile2ToolStripMenuItem.Click
        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing here does not change relative paths used elsewhere.
        Dim OFD As New OpenFileDialog With {
            .Filter = "Fichier Selvilia Datafile (*.SelviliaDatafile)|*.SelviliaDatafile",
            .RestoreDirectory = True
        }
        ' The customer folder is used only when all four combos hold text. For make X, model Y,
        ' name Z and session S, the path passed to LocalPath is c:\Selvilia\Datafiles\X\Y\Z\S. If
        ' any combo is empty, the dialog opens at the Datafiles root.
        If (ComboBoxMake.Text <> "" And ComboBoxModel.Text <> "" And ComboBoxName.Text <> "" And ComboBoxSession.Text <> "") Then
            OFD.InitialDirectory = LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text & "\" & ComboBoxModel.Text & "\" & ComboBoxName.Text & "\" & ComboBoxSession.Text)
        Else
            OFD.InitialDirectory = LocalPath("c:\Selvilia\Datafiles\")
        End If
        Dim ReadText As StreamReader
        Dim ReadLine As String
        Dim lineReaded() As String

        If OFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ReadText = File.OpenText(OFD.FileName) 'tant que je suis pas à la fin du fichier

            ' Starting from Nothing makes the skip loop's first test pass, because Nothing differs
            ' from "#DATAS".
            ReadLine = Nothing
            ' Series 4 and the notes are cleared only after the dialog returns OK, so cancelling
            ' keeps the current comparison.
            Chart1.Series(4).Points.Clear()
            RichTextBoxNotes2.Text = ""

            'I'm reading up to reach "#DATAS";
            While ReadText.Peek <> -1 And ReadLine <> "#DATAS"

                ' Lines are consumed up to and including the #DATAS line. Any #NOTES or
                ' #RPMSETTINGS section placed before #DATAS is therefore skipped and never read by
                ' the later loop. If the file has no #DATAS line, the whole file is consumed and
                ' only the cleared chart and notes remain.
                ReadLine = ReadText.ReadLine
            End While

            ' Peek returns 35, the code of '#', when the next line starts a new section. The data
            ' rows therefore end at the first '#' line without consuming it, which leaves that
            ' section header for the loop below.
            While ReadText.Peek <> -1 And ReadText.Peek <> 35
                'read datafile
                ReadLine = ReadText.ReadLine
                ' Each row must have at least two fields, because fields 0 and 1 are read
                ' unconditionally. A blank line inside the data block splits into a single empty
                ' field and fails on index 1.
                lineReaded = Split(ReadLine, ";")

                ' Field 0 becomes X and field 1 becomes Y. The new point is always the last one in
                ' the series, which is why Count - 1 addresses it in the Tag lines below.
                Chart1.Series(4).Points.AddXY(CcDbl(lineReaded(0)), CcDbl(lineReaded(1)))
                ' The Tag is built as a flat string of fields 2 onward, each followed by ';'. For
                ' the row "3000;120;80;95" the Tag becomes "80;95;", and readers of the Tag must
                ' split it again on ';'.
                Chart1.Series(4).Points(Chart1.Series(4).Points.Count - 1).Tag = lineReaded(2) & ";"
                For i = 3 To lineReaded.Length - 1
                    ' Field 14 is the only field rewritten. A value below 800 is replaced by the
                    ' literal "1020". For example, "650" is stored as "1020;", while "1013" is
                    ' kept as "1013;". Rows with fewer than 15 fields never reach this branch.
                    If i = 14 Then
                        If (CcDbl(lineReaded(14))) < 800 Then
                            Chart1.Series(4).Points(Chart1.Series(4).Points.Count - 1).Tag += "1020" & ";"
                        Else
                            Chart1.Series(4).Points(Chart1.Series(4).Points.Count - 1).Tag += lineReaded(i) & ";"
                        End If
                    Else
                        Chart1.Series(4).Points(Chart1.Series(4).Points.Count - 1).Tag += lineReaded(i) & ";"
                    End If
                Next

            End While

            While ReadText.Peek <> -1
                'read datafile
                ReadLine = ReadText.ReadLine
                ' In VB, comparing a string with Nothing by = is also true for an empty string.
                ' Blank lines are turned into " " so that Substring(0, 1) below does not fail on a
                ' zero-length line.
                If ReadLine = Nothing Then
                    ReadLine = " "
                End If
                If ReadLine.Substring(0, 1) = "#" Then
                    lineReaded = Split(ReadLine, ";")

                    Select Case lineReaded(0)

                        Case "#RPMSETTINGS"
                            ' Field 5 of #RPMSETTINGS is the same position OpenDatafile1 loads
                            ' into NumericUpDownRatio. For the second file it is kept only in
                            ' RatioDatafile2 and never shown in a control.
                            RatioDatafile2 = CcDbl(lineReaded(5))

                        Case "#NOTES"
                            ' Note lines are collected until the next line that starts with '#'. A
                            ' note line beginning with '#' therefore ends the notes and is treated
                            ' as a section header. Each line is appended with a carriage return.
                            While ReadText.Peek <> -1 And ReadText.Peek <> 35
                                ReadLine = ReadText.ReadLine
                                RichTextBoxNotes2.AppendText(ReadLine & vbCr)
                            End While

                        Case Else

                    End Select
                End If
            End While


            ReadText.Close()
            'TabControl 1 -----------------------------------------------------------------------------------

            TabControl1.SelectedIndex = 0 'reset to avoid datum changed caracters
            ' Setting SelectedIndex to its current value raises no SelectedIndexChanged event.
            ' Passing through tab 0 first makes the switch to tab 3 fire its handlers even when
            ' tab 3 was already selected.
            TabControl1.SelectedIndex = 3 'change sub 97 empty

        Else
            Exit Sub
        End If
    End Sub
#End Region

#Region "DATAFILE I/O FUNCTIONS"

    ''' <summary>
    ''' Loads a full datafile into the form. Sections can appear in any order, because each '#' line
    ''' is dispatched on its first field. Only series 0 and the notes box are cleared first. Every
    ''' other control keeps its previous value unless the file contains the section that sets it.
    ''' </summary>
    Private Sub OpenDatafile1(ByVal fileName As String)

        Dim ReadText As StreamReader
        Dim ReadLine As String
        Dim lineReaded() As String

        ' Data rows outside a #DATAS block are ignored. The outer loop below only acts on lines
        ' whose first character is '#'.
        ReadText = File.OpenText(LocalPath(fileName)) 'tant que je suis pas à la fin du fichier

        Chart1.Series(0).Points.Clear
        RichTextBoxNotes.Text = ""
        'Loop until the end of the file
        While ReadText.Peek <> -1
            'read datafile
            ReadLine = ReadText.ReadLine
            If ReadLine = Nothing Then
                ReadLine = " "
            End If
            ' Lines that do not start with '#' fall through here. Only the #DATAS and #NOTES
            ' branches consume the non-header lines that follow them.
            If ReadLine.Substring(0, 1) = "#" Then

                lineReaded = Split(ReadLine, ";")

                Select Case lineReaded(0)

                    Case "#COMPANY"
                        ' The #COMPANY line is read as fields 1 to 7: company, street, ZIP,
                        ' country, phone, mail and website, in that order.
                        If (lineReaded.Count > 4) Then
                            TextBoxCompany.Text = lineReaded(1)
                            TextBoxStreet.Text = lineReaded(2)
                            TextBoxZIP.Text = lineReaded(3)
                            TextBoxCountry.Text = lineReaded(4)
                            TextBoxPhone.Text = lineReaded(5)
                            TextBoxMail.Text = lineReaded(6)
                            TextBoxWebsite.Text = lineReaded(7)
                        End If

                    Case "#UNITS"
                        If (lineReaded.Count > 4) Then
                            ' SelectedIndex takes the text field through implicit conversion to an
                            ' integer. Each field must therefore be a number that is a valid index
                            ' in its combo.
                            ComboBoxPowerUnit.SelectedIndex = lineReaded(1)
                            ComboBoxTorqueUnit.SelectedIndex = lineReaded(2)
                            ComboBoxTemperatureUnit.SelectedIndex = lineReaded(3)
                            ComboBoxMixtureUnit.SelectedIndex = lineReaded(4)
                            ComboBoxSpeedUnit.SelectedIndex = lineReaded(5)
                        End If

                    Case "#DYNOHOURS"
                        LabelDynoHours.Text = lineReaded(1)

                    ' All four hub calibration sections share one layout. Field 1 is the inertia,
                    ' fields 2 to 8 are the seven raw load-cell points, and fields 9 to 15 are the
                    ' seven matching torque points. Each line therefore needs at least 16 fields.
                    Case "#HUB1LCALIBRATION"
                        TextBoxInertia1L.Text = lineReaded(1)
                        TextBoxLoadCell1LRaw1.Text = lineReaded(2)
                        TextBoxLoadCell1LRaw2.Text = lineReaded(3)
                        TextBoxLoadCell1LRaw3.Text = lineReaded(4)
                        TextBoxLoadCell1LRaw4.Text = lineReaded(5)
                        TextBoxLoadCell1LRaw5.Text = lineReaded(6)
                        TextBoxLoadCell1LRaw6.Text = lineReaded(7)
                        TextBoxLoadCell1LRaw7.Text = lineReaded(8)
                        TextBoxLoadCell1LTorque1.Text = lineReaded(9)
                        TextBoxLoadCell1LTorque2.Text = lineReaded(10)
                        TextBoxLoadCell1LTorque3.Text = lineReaded(11)
                        TextBoxLoadCell1LTorque4.Text = lineReaded(12)
                        TextBoxLoadCell1LTorque5.Text = lineReaded(13)
                        TextBoxLoadCell1LTorque6.Text = lineReaded(14)
                        TextBoxLoadCell1LTorque7.Text = lineReaded(15)

                    Case "#HUB1RCALIBRATION"
                        TextBoxInertia1R.Text = lineReaded(1)
                        TextBoxLoadCell1RRaw1.Text = lineReaded(2)
                        TextBoxLoadCell1RRaw2.Text = lineReaded(3)
                        TextBoxLoadCell1RRaw3.Text = lineReaded(4)
                        TextBoxLoadCell1RRaw4.Text = lineReaded(5)
                        TextBoxLoadCell1RRaw5.Text = lineReaded(6)
                        TextBoxLoadCell1RRaw6.Text = lineReaded(7)
                        TextBoxLoadCell1RRaw7.Text = lineReaded(8)
                        TextBoxLoadCell1RTorque1.Text = lineReaded(9)
                        TextBoxLoadCell1RTorque2.Text = lineReaded(10)
                        TextBoxLoadCell1RTorque3.Text = lineReaded(11)
                        TextBoxLoadCell1RTorque4.Text = lineReaded(12)
                        TextBoxLoadCell1RTorque5.Text = lineReaded(13)
                        TextBoxLoadCell1RTorque6.Text = lineReaded(14)
                        TextBoxLoadCell1RTorque7.Text = lineReaded(15)

                    Case "#HUB2LCALIBRATION"
                        TextBoxInertia2L.Text = lineReaded(1)
                        TextBoxLoadCell2LRaw1.Text = lineReaded(2)
                        TextBoxLoadCell2LRaw2.Text = lineReaded(3)
                        TextBoxLoadCell2LRaw3.Text = lineReaded(4)
                        TextBoxLoadCell2LRaw4.Text = lineReaded(5)
                        TextBoxLoadCell2LRaw5.Text = lineReaded(6)
                        TextBoxLoadCell2LRaw6.Text = lineReaded(7)
                        TextBoxLoadCell2LRaw7.Text = lineReaded(8)
                        TextBoxLoadCell2LTorque1.Text = lineReaded(9)
                        TextBoxLoadCell2LTorque2.Text = lineReaded(10)
                        TextBoxLoadCell2LTorque3.Text = lineReaded(11)
                        TextBoxLoadCell2LTorque4.Text = lineReaded(12)
                        TextBoxLoadCell2LTorque5.Text = lineReaded(13)
                        TextBoxLoadCell2LTorque6.Text = lineReaded(14)
                        TextBoxLoadCell2LTorque7.Text = lineReaded(15)

                    Case "#HUB2RCALIBRATION"
                        TextBoxInertia2R.Text = lineReaded(1)
                        TextBoxLoadCell2RRaw1.Text = lineReaded(2)
                        TextBoxLoadCell2RRaw2.Text = lineReaded(3)
                        TextBoxLoadCell2RRaw3.Text = lineReaded(4)
                        TextBoxLoadCell2RRaw4.Text = lineReaded(5)
                        TextBoxLoadCell2RRaw5.Text = lineReaded(6)
                        TextBoxLoadCell2RRaw6.Text = lineReaded(7)
                        TextBoxLoadCell2RRaw7.Text = lineReaded(8)
                        TextBoxLoadCell2RTorque1.Text = lineReaded(9)
                        TextBoxLoadCell2RTorque2.Text = lineReaded(10)
                        TextBoxLoadCell2RTorque3.Text = lineReaded(11)
                        TextBoxLoadCell2RTorque4.Text = lineReaded(12)
                        TextBoxLoadCell2RTorque5.Text = lineReaded(13)
                        TextBoxLoadCell2RTorque6.Text = lineReaded(14)
                        TextBoxLoadCell2RTorque7.Text = lineReaded(15)

                    ' Each of the four analog sections holds a name in field 1, then two V values
                    ' in fields 2 and 3 and two C values in fields 4 and 5.
                    Case "#ANALOG1"
                        If (lineReaded.Count > 4) Then
                            TextBoxAnalogName1.Text = lineReaded(1)
                            TextBoxAnalog1V1.Text = lineReaded(2)
                            TextBoxAnalog1V2.Text = lineReaded(3)
                            TextBoxAnalog1C1.Text = lineReaded(4)
                            TextBoxAnalog1C2.Text = lineReaded(5)
                        End If


                    Case "#ANALOG2"
                        If (lineReaded.Count > 4) Then
                            TextBoxAnalogName2.Text = lineReaded(1)
                            TextBoxAnalog2V1.Text = lineReaded(2)
                            TextBoxAnalog2V2.Text = lineReaded(3)
                            TextBoxAnalog2C1.Text = lineReaded(4)
                            TextBoxAnalog2C2.Text = lineReaded(5)
                        End If

                    Case "#ANALOG3"
                        If (lineReaded.Count > 4) Then
                            TextBoxAnalogName3.Text = lineReaded(1)
                            TextBoxAnalog3V1.Text = lineReaded(2)
                            TextBoxAnalog3V2.Text = lineReaded(3)
                            TextBoxAnalog3C1.Text = lineReaded(4)
                            TextBoxAnalog3C2.Text = lineReaded(5)
                        End If

                    Case "#ANALOG4"
                        If (lineReaded.Count > 4) Then
                            TextBoxAnalogName4.Text = lineReaded(1)
                            TextBoxAnalog4V1.Text = lineReaded(2)
                            TextBoxAnalog4V2.Text = lineReaded(3)
                            TextBoxAnalog4C1.Text = lineReaded(4)
                            TextBoxAnalog4C2.Text = lineReaded(5)
                        End If

                    Case "#MIXTURE"
                        If lineReaded.Count > 2 Then
                        End If

                    Case "#EGT"
                        If lineReaded.Count > 2 Then
                        End If

                    Case "#CAN/OBD"
                        If lineReaded.Count > 2 Then
                        End If
                    ' The six math sections share one layout. Field 1 is the name, fields 2 to 4
                    ' choose the A, O and B combo items by their text, and field 5 goes to the
                    ' decimal box.
                    Case "#MATH1"
                        If lineReaded.Length > 4 Then
                            Math1NameTextBox.Text = lineReaded(1)
                            ComboBoxA1.SelectedItem = lineReaded(2)
                            ComboBoxO1.SelectedItem = lineReaded(3)
                            ComboBoxB1.SelectedItem = lineReaded(4)
                            TextDecimal1.Text = lineReaded(5)
                        End If
                    Case "#MATH2"
                        If lineReaded.Length > 4 Then
                            Math2NameTextBox.Text = lineReaded(1)
                            ComboBoxA2.SelectedItem = lineReaded(2)
                            ComboBoxO2.SelectedItem = lineReaded(3)
                            ComboBoxB2.SelectedItem = lineReaded(4)
                            TextDecimal2.Text = lineReaded(5)
                        End If
                    Case "#MATH3"
                        If lineReaded.Length > 4 Then
                            Math3NameTextBox.Text = lineReaded(1)
                            ComboBoxA3.SelectedItem = lineReaded(2)
                            ComboBoxO3.SelectedItem = lineReaded(3)
                            ComboBoxB3.SelectedItem = lineReaded(4)
                            TextDecimal3.Text = lineReaded(5)
                        End If
                    Case "#MATH4"
                        If lineReaded.Length > 4 Then
                            Math4NameTextBox.Text = lineReaded(1)
                            ComboBoxA4.SelectedItem = lineReaded(2)
                            ComboBoxO4.SelectedItem = lineReaded(3)
                            ComboBoxB4.SelectedItem = lineReaded(4)
                            TextDecimal4.Text = lineReaded(5)
                        End If
                    Case "#MATH5"
                        If lineReaded.Length > 4 Then
                            Math5NameTextBox.Text = lineReaded(1)
                            ComboBoxA5.SelectedItem = lineReaded(2)
                            ComboBoxO5.SelectedItem = lineReaded(3)
                            ComboBoxB5.SelectedItem = lineReaded(4)
                            TextDecimal5.Text = lineReaded(5)
                        End If
                    Case "#MATH6"
                        If lineReaded.Length > 4 Then
                            Math6NameTextBox.Text = lineReaded(1)
                            ComboBoxA6.SelectedItem = lineReaded(2)
                            ComboBoxO6.SelectedItem = lineReaded(3)
                            ComboBoxB6.SelectedItem = lineReaded(4)
                            TextDecimal6.Text = lineReaded(5)
                        End If

                    Case "#CUSTOMER"
                        ' These four combo selections are the same values the comparison-file
                        ' handler uses to build its starting folder.
                        ComboBoxMake.SelectedItem = lineReaded(1)
                        ComboBoxModel.SelectedItem = lineReaded(2)
                        ComboBoxName.SelectedItem = lineReaded(3)
                        ComboBoxSession.SelectedItem = lineReaded(4)

                    Case "#TESTDETAILS"
                        TextBoxOperator.Text = lineReaded(1)
                        TextBoxVin.Text = lineReaded(2)
                        TextBoxFuel.Text = lineReaded(3)
                        TextBoxGearbox.Text = lineReaded(4)
                        TextBoxRegister.Text = lineReaded(5)
                        TextBoxECU.Text = lineReaded(6)
                        TextBoxMAP.Text = lineReaded(7)
                        TextBoxTurbo.Text = lineReaded(8)

                    Case "#REALTIME"

                        If lineReaded.Count > 2 Then
                            ' The two guards are checked independently. A line with more than two
                            ' fields sets the four corner entries in Globals from fields 1 to 4.
                            ' Only a line with more than five fields also sets the two big entries
                            ' from fields 5 and 6.
                            Globals.UpperLeft = lineReaded(1)
                            Globals.UpperRight = lineReaded(2)
                            Globals.LowerLeft = lineReaded(3)
                            Globals.LowerRight = lineReaded(4)

                        End If
                        If lineReaded.Count > 5 Then
                            Globals.BigUpper = lineReaded(5)
                            Globals.BigLower = lineReaded(6)
                        End If

                    Case "#GRAPHS"
                        If lineReaded.Count > 2 Then
                            ' Besides the three graph choices in Globals, field 4 goes to
                            ' TextBoxRegMin and field 5 to TextBoxEngineMaxPower.
                            Globals.FirstGraph = lineReaded(1)
                            Globals.SecondGraph = lineReaded(2)
                            Globals.ThirdGraph = lineReaded(3)
                            TextBoxRegMin.Text = lineReaded(4)
                            TextBoxEngineMaxPower.Text = lineReaded(5)
                        End If

                    Case "#DATAS"

                        ' The rows are parsed exactly as in the comparison loader, with the same
                        ' Tag format and the same field-14 substitution, but they go to series 0.
                        ' The loop stops before the next '#' line, so the outer loop dispatches
                        ' that header.
                        While ReadText.Peek <> -1 And ReadText.Peek <> 35
                            'read datafile
                            ReadLine = ReadText.ReadLine
                            lineReaded = Split(ReadLine, ";")

                            Chart1.Series(0).Points.AddXY(CcDbl(lineReaded(0)), CcDbl(lineReaded(1)))
                            Chart1.Series(0).Points(Chart1.Series(0).Points.Count - 1).Tag = lineReaded(2) & ";"
                            For i = 3 To lineReaded.Length - 1
                                If i = 14 Then
                                    If (CcDbl(lineReaded(14))) < 800 Then
                                        Chart1.Series(0).Points(Chart1.Series(0).Points.Count - 1).Tag += "1020" & ";"
                                    Else
                                        Chart1.Series(0).Points(Chart1.Series(0).Points.Count - 1).Tag += lineReaded(i) & ";"
                                    End If
                                Else
                                    Chart1.Series(0).Points(Chart1.Series(0).Points.Count - 1).Tag += lineReaded(i) & ";"
                                End If
                            Next
                            ' These two boxes are overwritten on every row, so after the loop they
                            ' hold the last row's values. Each row needs at least 16 fields here.
                            ' If the last row has "650" in field 14, TextBoxBaroPress shows
                            ' "1020", matching what was stored in the Tag.
                            TextBoxAirTemp.Text = lineReaded(15)
                            If (CcDbl(lineReaded(14))) < 800 Then
                                TextBoxBaroPress.Text = "1020"
                            Else
                                TextBoxBaroPress.Text = lineReaded(14)
                            End If
                        End While

                    Case "#EASYTUNE"
                        'nothing

                    Case "#BRAKESETTINGS"
                        'nothing

                    Case "#RPMSETTINGS"
                        ' Assigning a NumericUpDown a Value outside its Minimum to Maximum range
                        ' throws ArgumentOutOfRangeException. Fields 4 and 5 must therefore fall
                        ' within the ranges set on these controls.
                        NumericUpDownTargetRPM.Value = CcDbl(lineReaded(4))
                        NumericUpDownRatio.Value = CcDbl(lineReaded(5))

                    Case "#OTHERSETTINGS"
                        ' Field 1 goes to TextBoxEngineMaxRPM and field 2 to TextBoxWaitingTime.
                        TextBoxEngineMaxRPM.Text = lineReaded(1)
                        TextBoxWaitingTime.Text = lineReaded(2)

                    Case "#BRAKEREGULATION"
                        TextBoxPValue.Text = lineReaded(1)
                        TextBoxIValue.Text = lineReaded(2)
                        TextBoxDValue.Text = lineReaded(3)
                        TextBoxBrakeMaxRPM.Text = lineReaded(4)
                        ' The five road-load values in fields 5 to 9 are optional. A line carrying
                        ' only the four brake-regulation values still loads and leaves these
                        ' controls unchanged.
                        If lineReaded.Length > 5 Then
                            FrontalAreaNumericUpDown1.Value = CcDbl(lineReaded(5))
                            AirFrictionCoeffNumericUpDown2.Value = CcDbl(lineReaded(6))
                            WeightNumericUpDown3.Value = CcDbl(lineReaded(7))
                            TireRadiusNumericUpDown4.Value = CcDbl(lineReaded(8))
                            TireDragCoeffNumericUpDown5.Value = CcDbl(lineReaded(9))
                        End If

                    ' Note lines are appended until the next line that starts with '#', the same
                    ' rule as in the comparison loader.
                    Case "#NOTES"
                        While ReadText.Peek <> -1 And ReadText.Peek <> 35
                            ReadLine = ReadText.ReadLine
                            RichTextBoxNotes.AppendText(ReadLine & vbCr)
                        End While

                    Case "#TESTPARAMETERS"
                        'Nothing.

                    Case "#ENDOFFILE"
                        'Nothing.

                    Case Else

                End Select

            End If
        End While
        ReadText.Close()
        ' The captured value is the ratio as it stands after loading. That is field 5 of
        ' #RPMSETTINGS when the file had that section, otherwise whatever the control already
        ' held.
        oldRatioData1 = CcDbl(NumericUpDownRatio.Text)

        'change sub 97 empty
        If FirstOpening = False Then
            ' On every call after the first, the same tab 0 then tab 3 switch as in the comparison
            ' loader forces the tab 3 handlers to run.
            TabControl1.SelectedIndex = 0 'reset to avoid datum changed caracters
            TabControl1.SelectedIndex = 3 'change sub 97 empty
        Else
            ' The first call only clears the flag and skips the tab switch. FirstOpening must be
            ' True before that call for this skip to happen.
            FirstOpening = False
        End If
    End Sub


#End Region

End Class
