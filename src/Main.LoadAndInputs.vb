' Loads saved dyno runs into the charts, filters and clamps typed numbers, restores settings at
' startup, and keeps a four-level folder tree of make, model, name and session under the datafiles
' root. A datafile is plain text split into sections by lines that start with '#': a header up to
' #DATAS, then semicolon-separated rows, then sections such as #RPMSETTINGS and #NOTES. The four
' combo boxes cascade: choosing a level refills the level below it from the folder names on disk
' and empties every level further down. Chart views refresh by switching the tab control to tab 0
' and then to tab 3, so tab 3 is selected again even when it is already current.
Imports System.IO
Imports System.IO.Ports
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports Microsoft.Win32

Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Loads a datafile into the third overlay slot: the curve goes into Chart1 series 8, the ratio
    ''' into RatioDatafile3, and the notes into the third notes box.
    ''' </summary>
    Private Sub Datafile3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Datafile3ToolStripMenuItem.Click
        Dim Dialog As New Windows.Forms.OpenFileDialog With {.Filter = "Fichier Selvilia Datafile (*.SelviliaDatafile)|*.SelviliaDatafile", .RestoreDirectory = True}
        ' The dialog opens in the current session folder only when all four levels are filled in;
        ' otherwise it opens at the datafiles root.
        If ComboBoxMake.Text <> "" And ComboBoxModel.Text <> "" And ComboBoxName.Text <> "" And ComboBoxSession.Text <> "" Then
            Dialog.InitialDirectory = LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text & "\" & ComboBoxModel.Text & "\" & ComboBoxName.Text & "\" & ComboBoxSession.Text)
        Else
            Dialog.InitialDirectory = LocalPath("c:\Selvilia\Datafiles\")
        End If
        If Dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim Reader As IO.StreamReader = IO.File.OpenText(Dialog.FileName)
            Dim LineFromFile As String = Nothing

            ' Clear first so a second load replaces this series and its notes instead of appending
            ' to them.
            Chart1.Series(8).Points.Clear()
            RichTextBoxNotes3.Text = ""

            ' Skips the header. If no #DATAS line exists, this loop reaches the end of the file
            ' and the loops below read nothing.
            Do Until Reader.Peek = -1 Or LineFromFile = "#DATAS"
                LineFromFile = Reader.ReadLine
            Loop

            ' 35 is the code for '#', so data rows stop just before the next section line, which
            ' stays unread for the section loop. Each row needs at least three fields, or the
            ' indexing below throws.
            Do Until Reader.Peek = -1 Or Reader.Peek = 35
                LineFromFile = Reader.ReadLine
                Dim SplitContents() As String
                SplitContents = Split(LineFromFile, ";")
                ' Field 0 is X and field 1 is Y. Field 2 and every later field are joined back
                ' into the point's Tag, each followed by ';'.
                Chart1.Series(8).Points.AddXY(CcDbl(SplitContents(0)), CcDbl(SplitContents(1)))
                Chart1.Series(8).Points(Chart1.Series(8).Points.Count - 1).Tag = SplitContents(2) & ";"
                For i = 3 To SplitContents.Length - 1 Step 1
                    ' Column 14 gets special handling: a value below 800 is stored as 1020. For
                    ' example, "650" adds "1020;" to the tag, while "950" adds "950;".
                    If i = 14 Then
                        If CcDbl(SplitContents(14)) < 800 Then
                            Chart1.Series(8).Points(Chart1.Series(8).Points.Count - 1).Tag += "1020;"
                        Else
                            Chart1.Series(8).Points(Chart1.Series(8).Points.Count - 1).Tag += SplitContents(i) & ";"
                        End If
                    Else
                        Chart1.Series(8).Points(Chart1.Series(8).Points.Count - 1).Tag += SplitContents(i) & ";"
                    End If
                Next
            Loop

            ' Only lines that start with '#' are acted on; any other line in this part of the file
            ' is read and ignored.
            Do Until Reader.Peek = -1
                LineFromFile = Reader.ReadLine

                If LineFromFile = "" Then
                    ' A blank line becomes a single space so that Substring(0, 1) has a character
                    ' to read.
                    LineFromFile = " "
                End If

                If LineFromFile.Substring(0, 1) = "#" Then
                    Dim SplitContents() As String
                    SplitContents = Split(LineFromFile, ";")
                    Select Case SplitContents(0)
                        Case "#RPMSETTINGS"
                            ' The ratio is the sixth field of the #RPMSETTINGS line, so that line
                            ' needs at least six fields.
                            RatioDatafile3 = CcDbl(SplitContents(5))
                            Continue Do
                        Case "#NOTES"
                            ' Notes run until the next '#' line or the end of the file, each line
                            ' followed by a carriage return.
                            Do Until Reader.Peek = -1 Or Reader.Peek = 35
                                LineFromFile = Reader.ReadLine
                                RichTextBoxNotes3.AppendText(LineFromFile & Chr(13))
                            Loop
                    End Select
                End If
            Loop

            Reader.Close()
            ' Selecting tab 0 and then tab 3 forces a selection change, so tab 3's handlers run
            ' again and redraw the newly loaded curve.
            TabControl1.SelectedIndex = 0
            TabControl1.SelectedIndex = 3
        End If
    End Sub
    ''' <summary>
    ''' Suggests a ratio: target RPM times the number of hubs in use, divided by the sum of the four
    ''' hub RPMs, rounded to two decimals. For example, a target of 3000 with 2 hubs and RPMs 1000 +
    ''' 1000 + 0 + 0 gives 6000 / 2000 = 3.00. The guard avoids dividing by zero and handles the
    ''' case where no hub is in use.
    ''' </summary>
    Private Sub ButtonRatio_Click(sender As Object, e As EventArgs) Handles ButtonRatio.Click
        If UsedHubs > 0 And (RPM1L + RPM1R + RPM2L + RPM2R) > 0 Then
            NumericUpDownRatio.Value = FormatNumber(Convert.ToDouble(NumericUpDownTargetRPM.Value * UsedHubs) / (RPM1L + RPM1R + RPM2L + RPM2R), 2)
        Else
            MsgBox("Impossible to calculate.")
        End If
    End Sub
    ''' <summary>
    ''' KeyPress filter for decimal fields. It accepts digits, backspace, comma (44) and period
    ''' (46). TextBoxEngineMaxPower is also wired to the integer filter, which rejects comma and
    ''' period, so that box takes digits only.
    ''' </summary>
    Private Sub TextBoxDecimal_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextDecimal1.KeyPress, TextDecimal2.KeyPress, TextDecimal3.KeyPress, TextDecimal4.KeyPress, TextDecimal5.KeyPress, TextDecimal6.KeyPress, TextBoxPValue.KeyPress, TextBoxIValue.KeyPress, TextBoxDValue.KeyPress, TextBoxInertia1L.KeyPress, TextBoxInertia2L.KeyPress, TextBoxInertia1R.KeyPress, TextBoxInertia2R.KeyPress, TextBoxAnalog1V1.KeyPress, TextBoxAnalog1C1.KeyPress, TextBoxAnalog1V2.KeyPress, TextBoxAnalog1C2.KeyPress, TextBoxAnalog2V1.KeyPress, TextBoxAnalog2C1.KeyPress, TextBoxAnalog2V2.KeyPress, TextBoxAnalog2C2.KeyPress, TextBoxAnalog3V1.KeyPress, TextBoxAnalog3C1.KeyPress, TextBoxAnalog3V2.KeyPress, TextBoxAnalog3C2.KeyPress, TextBoxAnalog4V1.KeyPress, TextBoxAnalog4C1.KeyPress, TextBoxAnalog4V2.KeyPress, TextBoxAnalog4C2.KeyPress, TextBoxEngineMaxPower.KeyPress, NumericUpDownRatio.KeyPress
        ' A backspace on the last remaining character is cancelled and the character is selected
        ' instead. The box never empties, and the next keystroke replaces the selected character.
        If (Asc(e.KeyChar) = Keys.Back) And sender.Text.Length = 1 Then
            e.KeyChar = ""
            sender.Select(0, 1)
            e.Handled = True
        Else
            If Not (Asc(e.KeyChar) = Keys.Back) And Not (Asc(e.KeyChar) = 44) And Not (Asc(e.KeyChar) = 46) Then
                If (Asc(e.KeyChar) < Keys.D0) Or (Asc(e.KeyChar) > Keys.D9) Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' KeyPress filter for whole-number fields. It accepts digits and backspace, and uses the same
    ''' last-character backspace rule as the decimal filter.
    ''' </summary>
    Private Sub TextBoxInteger_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxEngineMaxRPM.KeyPress, TextBoxBrakeMaxRPM.KeyPress, NumericUpDownTargetRPM.KeyPress, TextBoxBrakeRamp.KeyPress, TextBoxWaitingTime.KeyPress, TextBoxDINCorrectionFactor.KeyPress, TextBoxRPMStep.KeyPress, NumericUpDownFiltering.KeyPress, TextBoxRegMin.KeyPress, TextBoxEngineMaxPower.KeyPress, TextBoxHumidity.KeyPress, TextBoxAirTemp.KeyPress, TextBoxBaroPress.KeyPress, TextBoxLoadCell1LTorque1.KeyPress, TextBoxLoadCell1LTorque2.KeyPress, TextBoxLoadCell1LTorque3.KeyPress, TextBoxLoadCell1LTorque4.KeyPress, TextBoxLoadCell1LTorque5.KeyPress, TextBoxLoadCell1LTorque6.KeyPress, TextBoxLoadCell1LTorque7.KeyPress, TextBoxLoadCell1LRaw1.KeyPress, TextBoxLoadCell1LRaw2.KeyPress, TextBoxLoadCell1LRaw3.KeyPress, TextBoxLoadCell1LRaw4.KeyPress, TextBoxLoadCell1LRaw5.KeyPress, TextBoxLoadCell1LRaw6.KeyPress, TextBoxLoadCell1LRaw7.KeyPress, TextBoxLoadCell2LTorque1.KeyPress, TextBoxLoadCell2LTorque2.KeyPress, TextBoxLoadCell2LTorque3.KeyPress, TextBoxLoadCell2LTorque4.KeyPress, TextBoxLoadCell2LTorque5.KeyPress, TextBoxLoadCell2LTorque6.KeyPress, TextBoxLoadCell2LTorque7.KeyPress, TextBoxLoadCell2LRaw1.KeyPress, TextBoxLoadCell2LRaw2.KeyPress, TextBoxLoadCell2LRaw3.KeyPress, TextBoxLoadCell2LRaw4.KeyPress, TextBoxLoadCell2LRaw5.KeyPress, TextBoxLoadCell2LRaw6.KeyPress, TextBoxLoadCell2LRaw7.KeyPress, TextBoxLoadCell1RTorque1.KeyPress, TextBoxLoadCell1RTorque2.KeyPress, TextBoxLoadCell1RTorque3.KeyPress, TextBoxLoadCell1RTorque4.KeyPress, TextBoxLoadCell1RTorque5.KeyPress, TextBoxLoadCell1RTorque6.KeyPress, TextBoxLoadCell1RTorque7.KeyPress, TextBoxLoadCell1RRaw1.KeyPress, TextBoxLoadCell1RRaw2.KeyPress, TextBoxLoadCell1RRaw3.KeyPress, TextBoxLoadCell1RRaw4.KeyPress, TextBoxLoadCell1RRaw5.KeyPress, TextBoxLoadCell1RRaw6.KeyPress, TextBoxLoadCell1RRaw7.KeyPress, TextBoxLoadCell2RTorque1.KeyPress, TextBoxLoadCell2RTorque2.KeyPress, TextBoxLoadCell2RTorque3.KeyPress, TextBoxLoadCell2RTorque4.KeyPress, TextBoxLoadCell2RTorque5.KeyPress, TextBoxLoadCell2RTorque6.KeyPress, TextBoxLoadCell2RTorque7.KeyPress, TextBoxLoadCell2RRaw1.KeyPress, TextBoxLoadCell2RRaw2.KeyPress, TextBoxLoadCell2RRaw3.KeyPress, TextBoxLoadCell2RRaw4.KeyPress, TextBoxLoadCell2RRaw5.KeyPress, TextBoxLoadCell2RRaw6.KeyPress, TextBoxLoadCell2RRaw7.KeyPress
        If (Asc(e.KeyChar) = Keys.Back) And sender.Text.Length = 1 Then
            e.KeyChar = ""
            sender.Select(0, 1)
            e.Handled = True
        Else
            If Not (Asc(e.KeyChar) = Keys.Back) Then
                If (Asc(e.KeyChar) < Keys.D0) Or (Asc(e.KeyChar) > Keys.D9) Then
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs after every edit of a field where zero is valid. The text goes through CtP and the
    ''' caret moves to the end. A non-numeric result becomes a selected "0", and a value above a
    ''' positive Tag is cut down to the Tag. Each assignment to Text raises TextChanged again; the
    ''' nested pass finds valid text and changes nothing more.
    ''' </summary>
    Private Sub TextBoxZeroAllowed_TextChanged(sender As Object, e As EventArgs) Handles TextBoxEngineMaxPower.TextChanged, TextBoxRegMin.TextChanged, TextBoxPValue.TextChanged, TextBoxIValue.TextChanged, TextBoxDValue.TextChanged, TextBoxInertia1L.TextChanged, TextBoxInertia2L.TextChanged, TextBoxInertia1R.TextChanged, TextBoxInertia2R.TextChanged, TextBoxAnalog1V1.TextChanged, TextBoxAnalog1C1.TextChanged, TextBoxAnalog1V2.TextChanged, TextBoxAnalog1C2.TextChanged, TextBoxAnalog2V1.TextChanged, TextBoxAnalog2C1.TextChanged, TextBoxAnalog2V2.TextChanged, TextBoxAnalog2C2.TextChanged, TextBoxAnalog3V1.TextChanged, TextBoxAnalog3C1.TextChanged, TextBoxAnalog3V2.TextChanged, TextBoxAnalog3C2.TextChanged, TextBoxAnalog4V1.TextChanged, TextBoxAnalog4C1.TextChanged, TextBoxAnalog4V2.TextChanged, TextBoxAnalog4C2.TextChanged, TextBoxRPMStep.TextChanged, TextDecimal1.TextChanged, TextDecimal2.TextChanged, TextDecimal3.TextChanged, TextDecimal4.TextChanged, TextDecimal5.TextChanged, TextDecimal6.TextChanged, TextBoxAirTemp.TextChanged, TextBoxLoadCell1LRaw1.TextChanged, TextBoxLoadCell1LRaw2.TextChanged, TextBoxLoadCell1LTorque1.TextChanged, TextBoxLoadCell1LTorque2.TextChanged, TextBoxLoadCell1RRaw1.TextChanged, TextBoxLoadCell1RRaw2.TextChanged, TextBoxLoadCell1RTorque1.TextChanged, TextBoxLoadCell1RTorque2.TextChanged, TextBoxLoadCell2LRaw1.TextChanged, TextBoxLoadCell2LRaw2.TextChanged, TextBoxLoadCell2LTorque1.TextChanged, TextBoxLoadCell2LTorque2.TextChanged, TextBoxLoadCell2RRaw1.TextChanged, TextBoxLoadCell2RRaw2.TextChanged, TextBoxLoadCell2RTorque1.TextChanged, TextBoxLoadCell2RTorque2.TextChanged
        sender.text = CtP(sender.Text)
        sender.select(Len(sender.text), 0)
        If IsNumeric(sender.Text) = False Then
            sender.Text = "0"
            sender.Select(0, 1)
        End If
        ' The Tag holds the field's maximum; a Tag of zero or less means no limit. For example,
        ' with Tag "100", typing "150" resets the text to "100" and shows a message.
        If CcDbl(sender.Tag) > 0 And CcDbl(CtP(sender.Text)) > CcDbl(sender.Tag) Then
            sender.Text = CStr(sender.Tag)
            MsgBox("Maximum value is " & sender.Text)
            sender.Select(0, sender.ToString.Length)
        End If
    End Sub
    ''' <summary>
    ''' Same as the zero-allowed handler, except that non-numeric text falls back to "1" instead of
    ''' "0", because these fields must not be zero.
    ''' </summary>
    Private Sub TextBoxZeroForbidden_TextChanged(sender As Object, e As EventArgs) Handles TextBoxEngineMaxRPM.TextChanged, TextBoxBrakeMaxRPM.TextChanged, NumericUpDownTargetRPM.TextChanged, TextBoxBrakeRamp.TextChanged, TextBoxDINCorrectionFactor.TextChanged, TextBoxWaitingTime.TextChanged, TextBoxHumidity.TextChanged, TextBoxBaroPress.TextChanged, NumericUpDownRatio.TextChanged
        sender.text = CtP(sender.Text)
        sender.select(Len(sender.text), 0)
        If IsNumeric(sender.Text) = False Then
            sender.Text = "1"
            sender.Select(0, 1)
        End If
        If CcDbl(sender.Tag) > 0 And CcDbl(sender.Text) > CcDbl(sender.Tag) Then
            sender.Text = CStr(sender.Tag)
            MsgBox("Maximum value is " & sender.Text)
            sender.Select(0, sender.ToString.Length)
        End If
    End Sub
    Private Sub NumericUpDownRatioChanged() Handles NumericUpDownRatio.ValueChanged
        ' Keeps RatioTempValue in step with the ratio spinner each time its value changes.
        RatioTempValue = Convert.ToDouble(NumericUpDownRatio.Value)
    End Sub
    ''' <summary>
    ''' Runs when the end-of-test tab is entered, and also whenever humidity, pressure, temperature,
    ''' the correction mode or the standard changes, so the factor and file name stay current.
    ''' </summary>
    Private Sub TabEndOfTest_Enter(sender As Object, e As EventArgs) Handles TabEndOfTest.Enter, TextBoxHumidity.TextChanged, TextBoxBaroPress.TextChanged, TextBoxAirTemp.TextChanged, RadioButtonDIN.CheckedChanged, RadioButtonManualFactor.CheckedChanged, ComboBoxStandardSel.SelectedValueChanged
        ' Manual mode lets the user type air temperature and pressure, while DIN mode locks those
        ' boxes. If neither button is checked, the boxes keep their current state.
        If RadioButtonManualFactor.Checked = True Then
            TextBoxAirTemp.Enabled = True
            TextBoxBaroPress.Enabled = True
        ElseIf RadioButtonDIN.Checked = True Then
            TextBoxAirTemp.Enabled = False
            TextBoxBaroPress.Enabled = False
        End If

        If FirstOpening = False Then
            ' The correction factor is recomputed from pressure and temperature and shown with
            ' three decimals. Nothing is recomputed while FirstOpening is still True.
            TextBoxDINCorrectionFactor.Text = FormatNumber(PowerCorrection(CcDbl(TextBoxBaroPress.Text), CcDbl(TextBoxAirTemp.Text)), 3)
            If ComboBoxMake.Text <> "" And ComboBoxModel.Text <> "" And ComboBoxName.Text <> "" And ComboBoxSession.Text <> "" Then
                ' Proposes a save path in the current session folder. The timestamp has the form
                ' yyyy-MM-dd@HH"H"mm"min"ss"sec"; for example, 14:05:09 gives "@14H05min09sec". If
                ' any level is empty, the file goes to UnnammedTests instead.
                RichTextBoxNameFile.Text = "c:\Selvilia\Datafiles\" & ComboBoxMake.Text & "\" & ComboBoxModel.Text & "\" & ComboBoxName.Text & "\" & ComboBoxSession.Text & "\" & DateTime.Now.ToString("yyyy-MM-dd@HH") & "H" & DateTime.Now.ToString("mm") & "min" & DateTime.Now.ToString("ss") & "sec" & ".SelviliaDatafile"
            Else
                RichTextBoxNameFile.Text = "c:\Selvilia\UnnammedTests\" & DateTime.Now.ToString("yyyy-MM-dd@HH") & "H" & DateTime.Now.ToString("mm") & "min" & DateTime.Now.ToString("ss") & "sec" & ".SelviliaDatafile"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Startup sequence: subscribe to settings changes, fill the make list from the folder names,
    ''' read the licence, restore the stored settings from the registry, clear the result labels,
    ''' reload the last test, and finally show the deployed version.
    ''' </summary>
    Private Sub Main_Initialize(sender As Object, e As EventArgs) Handles MyBase.Load
        AddHandler My.Settings.PropertyChanged, AddressOf HandlePropChanged
        RadioButton17.Checked = True

        ComboBoxMake.Items.Clear()
        ComboBoxModel.Items.Clear()
        ComboBoxName.Items.Clear()
        ComboBoxSession.Items.Clear()

        For Each Directory In IO.Directory.GetDirectories(LocalPath("c:\Selvilia\Datafiles"))
            ComboBoxMake.Items.Add(IO.Path.GetFileName(Directory))
        Next

        ' Only the first line of the licence file is kept. If the file is missing, this throws
        ' during form load.
        Dim Reader As IO.StreamReader = IO.File.OpenText(LocalPath("c:\Selvilia\Licence\Licence.SelviliaLicence"))
        Licence = Reader.ReadLine
        Reader.Close()

        ' Creates the application's registry key on first run so that the reads and later writes
        ' have a key to use.
        If Not SelviliaKeyExists() Then My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\Selvilia").Close()
        If Registry.CurrentUser.GetValue("SOFTWARE\Selvilia", "WeatherTempCorrectionFactor", RegistryValueOptions.None) IsNot Nothing Then
            ' Every value falls back to the default given here when absent from the key. Each is read
            ' through a handle of its own: under Mono, the change handlers closing theirs would leave
            ' a shared handle reading only the defaults.
            TempCorrNumericUpDown1.Value = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "WeatherTempCorrectionFactor", 0.0)
            BarocorrNumericUpDown1.Value = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "BaroPressureCorrectionFactor", 0.0)
            AnalogVoltCorrNumericUpDown1.Value = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "AnalogVoltageCorrection", 0.0)
            FrictioncoeffNumericUpDown1.Value = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "FrictioncoeffCorrection", 0.0)
            ComboBoxAnalog1CalibSel.SelectedItem = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "Analog1CalibrationSelection", "Manual 2 point calibration")
            ComboBoxAnalog2CalibSel.SelectedItem = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "Analog2CalibrationSelection", "Manual 2 point calibration")
            ComboBoxAnalog3CalibSel.SelectedItem = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "Analog3CalibrationSelection", "Manual 2 point calibration")
            ComboBoxAnalog4CalibSel.SelectedItem = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "Analog4CalibrationSelection", "Manual 2 point calibration")
            ComboBoxLossMode.SelectedItem = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "LossMode", "Basic")
            ' The stored value is text such as "True" or "False" and is converted to Boolean on
            ' assignment. An absent value leaves the box unchecked.
            CheckBoxCANPlex.Checked = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "CheckBoxCANPlex", "False")
            NumericUpDownCANPlexBaseID.Value = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "NumericUpDownCANPlexBaseID", 1680)
            ComboBoxExternalRPMSource.SelectedItem = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "ExternalRPMSource", "None")
            ComboBoxExternalRPMMathSel.SelectedItem = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "ExternalRPMMathSel", "No Math Enabled")
            NumericUpDownExternalRPMMathVal.Value = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "ExternalRPMMathVal", 1)
            ComboBoxStandardSel.SelectedItem = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\Selvilia", "ComboBoxStandardSel", "DIN 70020")
        End If

        ' Clears the result labels before the last test is loaded.
        LabelP1.Text = ""
        LabelP2.Text = ""
        LabelP3.Text = ""
        LabelT1.Text = ""
        LabelT2.Text = ""
        LabelT3.Text = ""

        ' Reopens the most recent test, which is kept under a fixed name in UnnammedTests.
        OpenDatafile1("c:\Selvilia\UnnammedTests\LastTest.SelviliaDatafile")

        ' CurrentVersion throws when the application was not installed through ClickOnce. The jump
        ' to Version0 skips the assignment and leaves the menu text as designed.
        On Error GoTo Version0

        SelviliaMonitorToolStripMenuItem.Text = "Selvilia Monitor v" & My.Application.Deployment.CurrentVersion.ToString

Version0:

    End Sub
    ''' <summary>
    ''' Choosing a make empties the model, name and session lists, then fills the models from that
    ''' make's subfolders.
    ''' </summary>
    Private Sub Model_Initialize(sender As Object, e As EventArgs) Handles ComboBoxMake.SelectedIndexChanged
        ComboBoxModel.Items.Clear()
        ComboBoxName.Items.Clear()
        ComboBoxSession.Items.Clear()

        For Each Directory In IO.Directory.GetDirectories(LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text & "\"))
            ComboBoxModel.Items.Add(IO.Path.GetFileName(Directory))
        Next
    End Sub
    ''' <summary>
    ''' Choosing a model empties the name and session lists, then fills the names from that model's
    ''' subfolders.
    ''' </summary>
    Private Sub Name_Initialize(sender As Object, e As EventArgs) Handles ComboBoxModel.SelectedIndexChanged
        ComboBoxName.Items.Clear()
        ComboBoxSession.Items.Clear()

        For Each Directory In IO.Directory.GetDirectories(LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text & "\" & ComboBoxModel.Text))
            ComboBoxName.Items.Add(IO.Path.GetFileName(Directory))
        Next
    End Sub
    ''' <summary>
    ''' Choosing a name refills the session list from that name's subfolders.
    ''' </summary>
    Private Sub Session_Initialize(sender As Object, e As EventArgs) Handles ComboBoxName.SelectedIndexChanged
        ComboBoxSession.Items.Clear()

        For Each Directory In IO.Directory.GetDirectories(LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text & "\" & ComboBoxModel.Text & "\" & ComboBoxName.Text))
            ComboBoxSession.Items.Add(IO.Path.GetFileName(Directory))
        Next
    End Sub
    ''' <summary>
    ''' Creates a folder for the make typed in the box, unless it already exists. Selecting the new
    ''' item raises SelectedIndexChanged, which runs Model_Initialize and empties the lower levels.
    ''' </summary>
    Private Sub ButtonNewMake_Click(sender As Object, e As EventArgs) Handles ButtonNewMake.Click
        If IO.Directory.Exists(LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text)) = False Then
            IO.Directory.CreateDirectory(LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text))
            ComboBoxMake.Items.Add(ComboBoxMake.Text)
            ComboBoxMake.SelectedIndex = ComboBoxMake.Items.Count - 1
        Else
            MsgBox("Already exists.")
        End If
    End Sub
    ''' <summary>
    ''' Creates a model folder under the current make. Selecting the new item runs Name_Initialize,
    ''' which empties the name and session lists.
    ''' </summary>
    Private Sub ButtonNewModel_Click(sender As Object, e As EventArgs) Handles ButtonNewModel.Click
        If IO.Directory.Exists(LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text & "\" & ComboBoxModel.Text)) = False Then
            IO.Directory.CreateDirectory(LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text & "\" & ComboBoxModel.Text))
            ComboBoxModel.Items.Add(ComboBoxModel.Text)
            ComboBoxModel.SelectedIndex = ComboBoxModel.Items.Count - 1
        Else
            MsgBox("Already exists.")
        End If
    End Sub
    ''' <summary>
    ''' Creates a name folder under the current make and model. Selecting the new item runs
    ''' Session_Initialize, which empties the session list.
    ''' </summary>
    Private Sub ButtonNewName_Click(sender As Object, e As EventArgs) Handles ButtonNewName.Click
        If IO.Directory.Exists(LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text & "\" & ComboBoxModel.Text & "\" & ComboBoxName.Text)) = False Then
            IO.Directory.CreateDirectory(LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text & "\" & ComboBoxModel.Text & "\" & ComboBoxName.Text))
            ComboBoxName.Items.Add(ComboBoxName.Text)
            ComboBoxName.SelectedIndex = ComboBoxName.Items.Count - 1
        Else
            MsgBox("Already exists.")
        End If
    End Sub
    ''' <summary>
    ''' Creates a session folder under the current make, model and name. This is the last level, so
    ''' selecting the new item cascades no further.
    ''' </summary>
    Private Sub ButtonNewSession_Click(sender As Object, e As EventArgs) Handles ButtonNewSession.Click
        If IO.Directory.Exists(LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text & "\" & ComboBoxModel.Text & "\" & ComboBoxName.Text & "\" & ComboBoxSession.Text)) = False Then
            IO.Directory.CreateDirectory(LocalPath("c:\Selvilia\Datafiles\" & ComboBoxMake.Text & "\" & ComboBoxModel.Text & "\" & ComboBoxName.Text & "\" & ComboBoxSession.Text))
            ComboBoxSession.Items.Add(ComboBoxSession.Text)
            ComboBoxSession.SelectedIndex = ComboBoxSession.Items.Count - 1
        Else
            MsgBox("Already exists.")
        End If
    End Sub
    ''' <summary>
    ''' Unloads the second overlay slot by clearing Chart1 series 4 to 7 and Chart2 series 3 to 5.
    ''' It then flips the tabs so the charts redraw without that data.
    ''' </summary>
    Private Sub Datafile2ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Datafile2ToolStripMenuItem1.Click
        Chart1.Series(4).Points.Clear()
        Chart1.Series(5).Points.Clear()
        Chart1.Series(6).Points.Clear()
        Chart1.Series(7).Points.Clear()
        Chart2.Series(3).Points.Clear()
        Chart2.Series(4).Points.Clear()
        Chart2.Series(5).Points.Clear()

        TabControl1.SelectedIndex = 0
        TabControl1.SelectedIndex = 3
    End Sub
End Class
