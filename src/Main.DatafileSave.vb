' Writes the form's current test setup and the points of the first chart series to a
' semicolon-separated text file, and lets the user pick such a file to load. The save button
' handler passes the name typed in RichTextBoxNameFile to SaveDatafile, then switches tabs.
' SaveDatafile makes sure the make/model/name/session folder exists, opens file number 1 with the
' Visual Basic file functions, and writes a header, one tagged line per section in a fixed order,
' the chart points, the notes and an end marker before closing the file. The menu handler opens a
' file dialog in that same session folder when all four boxes are filled, and hands the chosen
' path to OpenDatafile1.
Imports System.IO
Imports System.IO.File
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class Main
    Inherits System.Windows.Forms.Form


#Region "/ - Fonctions de Configurations - /"

    ''' <summary>
    ''' The typed name is passed unchanged and is not joined to the session folder, so the folder
    ''' created in SaveDatafile only helps if the name already points inside it.
    ''' </summary>
    Private Sub ButtonSaveDatafile_Click(sender As Object, e As EventArgs) Handles ButtonSaveDatafile.Click

        SaveDatafile(RichTextBoxNameFile.Text)
        ' SelectedIndex is zero-based, so 3 shows the fourth tab. This runs only after
        ' SaveDatafile returns, so an exception during the save leaves the current tab in place.
        TabControl1.SelectedIndex = 3

    End Sub

    ''' <summary>
    ''' Every value is read from controls or form fields at the moment of the call. Each section
    ''' line is the tag followed by its fields joined with ";", written in a fixed order. File
    ''' number 1 must not already be open elsewhere when this runs, or FileOpen throws.
    ''' </summary>
    Private Sub SaveDatafile(fileName As String)

        ' CreateDirectory also creates every missing parent level, so a new make creates the make,
        ' model, name and session folders in one call.
        If Not Directory.Exists(LocalPath("c:\Selvilia\Datafiles\" + ComboBoxMake.Text + "\" + ComboBoxModel.Text + "\" + ComboBoxName.Text + "\" + ComboBoxSession.Text)) Then

            Directory.CreateDirectory(LocalPath("c:\Selvilia\Datafiles\" + ComboBoxMake.Text + "\" + ComboBoxModel.Text + "\" + ComboBoxName.Text + "\" + ComboBoxSession.Text))

        End If


        ' OpenMode.Output creates the file or empties an existing one, so a save always replaces
        ' the previous contents rather than appending.
        FileOpen(1, LocalPath(fileName), OpenMode.Output)

        PrintLine(1, "SELVILIA DATAFILE")

        ' Field values are written exactly as typed, without quoting, so a ";" inside a box would
        ' be read as an extra separator.
        Dim Line As String = "#COMPANY"
        Line = Line + ";"
        Line = Line + TextBoxCompany.Text
        Line = Line + ";"
        Line = Line + TextBoxStreet.Text
        Line = Line + ";"
        Line = Line + TextBoxZIP.Text
        Line = Line + ";"
        Line = Line + TextBoxCountry.Text
        Line = Line + ";"
        Line = Line + TextBoxPhone.Text
        Line = Line + ";"
        Line = Line + TextBoxMail.Text
        Line = Line + ";"
        Line = Line + TextBoxWebsite.Text
        PrintLine(1, Line)

        ' The list positions are stored, not the unit names, so picking the second entry writes
        ' "1" and an empty selection writes "-1". & is used because + between this text and an
        ' Integer would try numeric addition instead of joining.
        Line = "#UNITS"
        Line = Line + ";"
        Line = Line & ComboBoxPowerUnit.SelectedIndex
        Line = Line + ";"
        Line = Line & ComboBoxTorqueUnit.SelectedIndex
        Line = Line + ";"
        Line = Line & ComboBoxTemperatureUnit.SelectedIndex
        Line = Line + ";"
        Line = Line & ComboBoxMixtureUnit.SelectedIndex
        Line = Line + ";"
        Line = Line & ComboBoxSpeedUnit.SelectedIndex
        PrintLine(1, Line)

        Line = "#DYNOHOURS"
        Line = Line + ";"
        Line = Line + LabelDynoHours.Text
        PrintLine(1, Line)

        ' Each hub line has 15 fields after the tag: inertia, then the seven raw readings, then
        ' the seven torque values. The three other hub lines below use the same layout, so a raw
        ' value and its torque sit seven fields apart.
        Line = "#HUB1LCALIBRATION"
        Line = Line + ";"
        Line = Line + TextBoxInertia1L.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LRaw1.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LRaw2.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LRaw3.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LRaw4.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LRaw5.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LRaw6.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LRaw7.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LTorque1.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LTorque2.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LTorque3.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LTorque4.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LTorque5.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LTorque6.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1LTorque7.Text
        PrintLine(1, Line)

        Line = "#HUB1RCALIBRATION"
        Line = Line + ";"
        Line = Line + TextBoxInertia1R.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RRaw1.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RRaw2.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RRaw3.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RRaw4.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RRaw5.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RRaw6.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RRaw7.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RTorque1.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RTorque2.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RTorque3.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RTorque4.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RTorque5.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RTorque6.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell1RTorque7.Text
        PrintLine(1, Line)

        Line = "#HUB2LCALIBRATION"
        Line = Line + ";"
        Line = Line + TextBoxInertia2L.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LRaw1.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LRaw2.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LRaw3.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LRaw4.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LRaw5.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LRaw6.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LRaw7.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LTorque1.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LTorque2.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LTorque3.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LTorque4.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LTorque5.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LTorque6.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2LTorque7.Text
        PrintLine(1, Line)

        Line = "#HUB2RCALIBRATION"
        Line = Line + ";"
        Line = Line + TextBoxInertia2R.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RRaw1.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RRaw2.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RRaw3.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RRaw4.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RRaw5.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RRaw6.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RRaw7.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RTorque1.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RTorque2.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RTorque3.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RTorque4.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RTorque5.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RTorque6.Text
        Line = Line + ";"
        Line = Line + TextBoxLoadCell2RTorque7.Text
        PrintLine(1, Line)


        ' Each analog line carries a name and then V1, V2, C1, C2, which gives five fields after
        ' the tag for each of the four channels.
        Line = "#ANALOG1"
        Line = Line + ";"
        Line = Line + TextBoxAnalogName1.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog1V1.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog1V2.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog1C1.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog1C2.Text
        PrintLine(1, Line)

        Line = "#ANALOG2"
        Line = Line + ";"
        Line = Line + TextBoxAnalogName2.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog2V1.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog2V2.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog2C1.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog2C2.Text
        PrintLine(1, Line)

        Line = "#ANALOG3"
        Line = Line + ";"
        Line = Line + TextBoxAnalogName3.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog3V1.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog3V2.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog3C1.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog3C2.Text
        PrintLine(1, Line)

        Line = "#ANALOG4"
        Line = Line + ";"
        Line = Line + TextBoxAnalogName4.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog4V1.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog4V2.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog4C1.Text
        Line = Line + ";"
        Line = Line + TextBoxAnalog4C2.Text
        PrintLine(1, Line)

        ' These three sections are written as a bare tag with no fields.
        PrintLine(1, "#MIXTURE")

        PrintLine(1, "#EGT")

        PrintLine(1, "#CAN/OBD")

        ' SelectedItem is an Object, so & converts it to text, and an empty selection gives an
        ' empty field. Each math line therefore always has five fields after the tag.
        Line = "#MATH1"
        Line = Line + ";"
        Line = Line + Math1NameTextBox.Text
        Line = Line + ";"
        Line = Line & ComboBoxA1.SelectedItem
        Line = Line + ";"
        Line = Line & ComboBoxO1.SelectedItem
        Line = Line + ";"
        Line = Line & ComboBoxB1.SelectedItem
        Line = Line + ";"
        Line = Line + TextDecimal1.Text
        PrintLine(1, Line)

        Line = "#MATH2"
        Line = Line + ";"
        Line = Line + Math2NameTextBox.Text
        Line = Line + ";"
        Line = Line & ComboBoxA2.SelectedItem
        Line = Line + ";"
        Line = Line & ComboBoxO2.SelectedItem
        Line = Line + ";"
        Line = Line & ComboBoxB2.SelectedItem
        Line = Line + ";"
        Line = Line + TextDecimal2.Text
        PrintLine(1, Line)

        Line = "#MATH3"
        Line = Line + ";"
        Line = Line + Math3NameTextBox.Text
        Line = Line + ";"
        Line = Line & ComboBoxA3.SelectedItem
        Line = Line + ";"
        Line = Line & ComboBoxO3.SelectedItem
        Line = Line + ";"
        Line = Line & ComboBoxB3.SelectedItem
        Line = Line + ";"
        Line = Line + TextDecimal3.Text
        PrintLine(1, Line)

        Line = "#MATH4"
        Line = Line + ";"
        Line = Line + Math4NameTextBox.Text
        Line = Line + ";"
        Line = Line & ComboBoxA4.SelectedItem
        Line = Line + ";"
        Line = Line & ComboBoxO4.SelectedItem
        Line = Line + ";"
        Line = Line & ComboBoxB4.SelectedItem
        Line = Line + ";"
        Line = Line + TextDecimal4.Text
        PrintLine(1, Line)

        Line = "#MATH5"
        Line = Line + ";"
        Line = Line + Math5NameTextBox.Text
        Line = Line + ";"
        Line = Line & ComboBoxA5.SelectedItem
        Line = Line + ";"
        Line = Line & ComboBoxO5.SelectedItem
        Line = Line + ";"
        Line = Line & ComboBoxB5.SelectedItem
        Line = Line + ";"
        Line = Line + TextDecimal5.Text
        PrintLine(1, Line)

        Line = "#MATH6"
        Line = Line + ";"
        Line = Line + Math6NameTextBox.Text
        Line = Line + ";"
        Line = Line & ComboBoxA6.SelectedItem
        Line = Line + ";"
        Line = Line & ComboBoxO6.SelectedItem
        Line = Line + ";"
        Line = Line & ComboBoxB6.SelectedItem
        Line = Line + ";"
        Line = Line + TextDecimal6.Text
        PrintLine(1, Line)

        ' These fields come from Text, the same as the folder path above, so a name typed but not
        ' picked from the list is saved as well.
        Line = "#CUSTOMER"
        Line = Line + ";"
        Line = Line + ComboBoxMake.Text
        Line = Line + ";"
        Line = Line + ComboBoxModel.Text
        Line = Line + ";"
        Line = Line + ComboBoxName.Text
        Line = Line + ";"
        Line = Line + ComboBoxSession.Text
        PrintLine(1, Line)

        ' The eight test detail fields are written in the same order as they are read from the
        ' form.
        Line = "#TESTDETAILS"
        Line = Line + ";"
        Line = Line + TextBoxOperator.Text
        Line = Line + ";"
        Line = Line + TextBoxVin.Text
        Line = Line + ";"
        Line = Line + TextBoxFuel.Text
        Line = Line + ";"
        Line = Line + TextBoxGearbox.Text
        Line = Line + ";"
        Line = Line + TextBoxRegister.Text
        Line = Line + ";"
        Line = Line + TextBoxECU.Text
        Line = Line + ";"
        Line = Line + TextBoxMAP.Text
        Line = Line + ";"
        Line = Line + TextBoxTurbo.Text
        PrintLine(1, Line)

        ' These six values come from form-level fields rather than controls, so they hold whatever
        ' was last assigned to them elsewhere in the class.
        Line = "#REALTIME"
        Line = Line + ";"
        Line = Line + UpperLeft
        Line = Line + ";"
        Line = Line + UpperRight
        Line = Line + ";"
        Line = Line + LowerLeft
        Line = Line + ";"
        Line = Line + LowerRight
        Line = Line + ";"
        Line = Line + BigUpper
        Line = Line + ";"
        Line = Line + BigLower
        PrintLine(1, Line)

        ' After the three graph fields, the minimum and maximum-power boxes, two constant "0"
        ' fields close the line, so it always has seven fields after the tag.
        Line = "#GRAPHS"
        Line = Line + ";"
        Line = Line + FirstGraph
        Line = Line + ";"
        Line = Line + SecondGraph
        Line = Line + ";"
        Line = Line + ThirdGraph
        Line = Line + ";"
        Line = Line + TextBoxRegMin.Text
        Line = Line + ";"
        Line = Line + TextBoxEngineMaxPower.Text
        Line = Line + ";" + "0;0"
        PrintLine(1, Line)

        ' Only the first chart series is saved, one line per point in the form X;Y;Tag, with no
        ' count written. With an empty series no point lines appear, and #RPMSETTINGS follows
        ' directly. The numbers are converted with the current culture, so 125.4 may be written as
        ' "125,4", which does not clash with the ";" separator.
        PrintLine(1, "#DATAS")
        For index As Integer = 0 To Chart1.Series(0).Points.Count - 1
            Line = Chart1.Series(0).Points(index).XValue
            Line = Line + ";"
            Line = Line & Chart1.Series(0).Points(index).YValues(0)
            Line = Line + ";"
            Line = Line + Chart1.Series(0).Points(index).Tag
            PrintLine(1, Line)
        Next

        ' Four separators follow the tag before the first value, so the line looks like
        ' "#RPMSETTINGS;;;;3000;1.5". Split on ";", that gives three empty fields, the target RPM
        ' at position 4 and the ratio at position 5. NumericUpDown.Value is a Decimal and is
        ' joined with & for the same reason as the unit indexes.
        Line = "#RPMSETTINGS"
        Line = Line + ";"
        Line = Line + ";"
        Line = Line + ";"
        Line = Line + ";"
        Line = Line & NumericUpDownTargetRPM.Value
        Line = Line + ";"
        Line = Line & NumericUpDownRatio.Value
        PrintLine(1, Line)

        ' Two fields: the engine maximum RPM text and the waiting time text.
        Line = "#OTHERSETTINGS"
        Line = Line + ";"
        Line = Line + TextBoxEngineMaxRPM.Text
        Line = Line + ";"
        Line = Line + TextBoxWaitingTime.Text
        PrintLine(1, Line)

        Line = "#BRAKEREGULATION"
        Line = Line + ";"
        Line = Line + TextBoxPValue.Text
        Line = Line + ";"
        Line = Line + TextBoxIValue.Text
        Line = Line + ";"
        Line = Line + TextBoxDValue.Text
        Line = Line + ";"
        Line = Line + TextBoxBrakeMaxRPM.Text
        Line = Line + ";"
        Line = Line & FrontalAreaNumericUpDown1.Value
        Line = Line + ";"
        Line = Line & AirFrictionCoeffNumericUpDown2.Value
        Line = Line + ";"
        Line = Line & WeightNumericUpDown3.Value
        Line = Line + ";"
        Line = Line & TireRadiusNumericUpDown4.Value
        Line = Line + ";"
        Line = Line & TireDragCoeffNumericUpDown5.Value
        PrintLine(1, Line)

        ' The notes follow their tag as-is, so notes with several lines take up several file lines
        ' until the end marker.
        PrintLine(1, "#NOTES")

        PrintLine(1, RichTextBoxNotes.Text)

        PrintLine(1, "#ENDOFFILE")


        ' Closing releases file number 1 and flushes the written lines, so the next save can reuse
        ' the same number.
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Builds a file picker for datafiles and starts it in the current session folder when one is
    ''' fully specified.
    ''' </summary>
    Private Sub DataFile1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DataFile1ToolStripMenuItem.Click

        Dim MyDialog As New OpenFileDialog()

        ' Only the .SelviliaDatafile extension is listed, and SaveDatafile does not add it, so a
        ' file saved under a name without it does not show here.
        MyDialog.Filter = "Fichier Selvilia Datafile (*.SelviliaDatafile)|*.SelviliaDatafile"

        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing does not change where later relative paths resolve.
        MyDialog.RestoreDirectory = True

        ' The session folder is used only when all four texts are non-empty; if any one is blank,
        ' the dialog starts at the Datafiles root. The folder's existence is not checked here.
        If ComboBoxMake.Text <> "" And ComboBoxModel.Text <> "" And ComboBoxName.Text <> "" And ComboBoxSession.Text <> "" Then

            MyDialog.InitialDirectory = LocalPath("c:\Selvilia\Datafiles\" + ComboBoxMake.Text + "\" + ComboBoxModel.Text + "\" + ComboBoxName.Text + "\" + ComboBoxSession.Text)

        Else

            MyDialog.InitialDirectory = LocalPath("c:\Selvilia\Datafiles\")

        End If


        ' Cancelling or closing the dialog returns anything but OK, so nothing is loaded.
        If MyDialog.ShowDialog() = DialogResult.OK Then

            OpenDatafile1(MyDialog.FileName)

        End If

    End Sub

#End Region


End Class
