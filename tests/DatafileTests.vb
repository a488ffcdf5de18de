Imports System.Drawing.Printing

Public Class DatafileTests

    <Fact>
    Public Sub NewFoldersAreMadeListedAndNotMadeTwice()
        ' Each test starts from a newly copied data root, so folders made by earlier tests never
        ' appear in the lists.
        NewDataRoot()
        Dim form = StartMain()
        Try
            form.ComboBoxMake.Text = "Alpine"
            Raise(form.ButtonNewMake, "OnClick", EventArgs.Empty)
            form.ComboBoxModel.Text = "A110"
            Raise(form.ButtonNewModel, "OnClick", EventArgs.Empty)
            form.ComboBoxName.Text = "Jean"
            Raise(form.ButtonNewName, "OnClick", EventArgs.Empty)
            form.ComboBoxSession.Text = "Track day"
            Raise(form.ButtonNewSession, "OnClick", EventArgs.Empty)
            ' Each New button makes a folder one level below the previous choice, which gives the
            ' path make, model, name, session under Datafiles.
            Assert.True(Directory.Exists(Path.Combine(Root, "Datafiles", "Alpine", "A110", "Jean", "Track day")))

            ' The message box is modal, so its answer is set up before the click that shows it,
            ' and its text is read only after that click returns.
            Dim message = DismissMessageBox()
            Raise(form.ButtonNewSession, "OnClick", EventArgs.Empty)
            Assert.Contains("Already exists.", message())
            ' The repeated click neither makes a second folder nor adds the session to the list a
            ' second time.
            Assert.Equal(1, form.ComboBoxSession.Items.Count)

            ' Choosing a make lists its models, and so on down to the sessions.
            form.ComboBoxMake.SelectedIndex = -1
            form.ComboBoxMake.SelectedItem = "Alpine"
            Assert.Equal({"A110"}, form.ComboBoxModel.Items.Cast(Of String)().ToArray())
            form.ComboBoxModel.SelectedItem = "A110"
            form.ComboBoxName.SelectedItem = "Jean"
            Assert.Equal({"Track day"}, form.ComboBoxSession.Items.Cast(Of String)().ToArray())
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SavedDatafileOpensAgainWithTheSameValues()
        NewDataRoot()
        WriteDatafile("UnnammedTests/LastTest.SelviliaDatafile")
        Directory.CreateDirectory(Path.Combine(Root, "Datafiles", "Alpine", "A110", "Jean", "S1"))
        ' A controller whose chip id (1000000) ends in 000, which the shipped licence file must not unlock.
        Bus("740 00 00 00 00 00 0F 42 40")
        Dim form = StartMain()
        Dim saved As String
        Try
            ' The connect tick and one read tick take in the controller frame before the form is
            ' filled in.
            Tick(form.ConnectTimer)
            Tick(form.readTimer)
            form.ComboBoxMake.SelectedItem = "Alpine"
            form.ComboBoxModel.SelectedItem = "A110"
            form.ComboBoxName.SelectedItem = "Jean"
            ' A new session, typed and not picked from the list.
            form.ComboBoxSession.Text = "S2"
            form.TextBoxCompany.Text = "Hub Works"
            form.TextBoxAnalogName1.Text = "Oil temp"
            form.RichTextBoxNotes.Text = "Second pull"
            form.TabControl1.SelectedIndex = 7
            Raise(form.TabEndOfTest, "OnEnter", EventArgs.Empty)
            ' Entering the end-of-test page proposes a file name inside the typed session folder,
            ' although only S1 exists on disk at this point.
            Assert.StartsWith("c:\Selvilia\Datafiles\Alpine\A110\Jean\S2\", form.RichTextBoxNameFile.Text)
            ' Saving stays behind the licence: the test enables the button itself.
            Assert.False(form.ButtonSaveDatafile.Enabled)
            form.ButtonSaveDatafile.Enabled = True
            Raise(form.ButtonSaveDatafile, "OnClick", EventArgs.Empty)
            ' Single fails unless the save wrote exactly one file, and it must be in the new
            ' session folder.
            saved = Directory.GetFiles(Path.Combine(Root, "Datafiles", "Alpine", "A110", "Jean", "S2")).Single()
        Finally
            form.Close()
        End Try

        Dim again = StartMain()
        Try
            ' The new form must not already show the saved company, so the values checked below
            ' can only come from the file.
            Assert.NotEqual("Hub Works", again.TextBoxCompany.Text)
            ' The file dialog is modal, so its answer is queued before the menu click that opens
            ' it.
            ChooseFile(saved)
            again.DataFile1ToolStripMenuItem.PerformClick()
            Assert.Equal("Hub Works", again.TextBoxCompany.Text)
            Assert.Equal("Oil temp", again.TextBoxAnalogName1.Text)
            Assert.Equal("Second pull", again.RichTextBoxNotes.Text.TrimEnd())
            Assert.Equal("S2", again.ComboBoxSession.Text)
            Assert.Equal(251, again.Chart1.Series(0).Points.Count)
            ' Rows run from 250 in steps of 5, so 251 rows cover 250 to 1500, and row 140 is 250 +
            ' 5 × 140 = 950.
            Assert.Equal(950.0, again.Chart1.Series(0).Points(140).XValue)
        Finally
            again.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Datafile2IsComparedOnTheGraphPageAndCleared()
        NewDataRoot()
        WriteDatafile("UnnammedTests/LastTest.SelviliaDatafile")
        Dim second = WriteDatafile("Datafiles/Alpine/run2.SelviliaDatafile", 80)
        ' A line is put after #NOTES so that the second file's notes can be recognised once it is
        ' loaded.
        IO.File.WriteAllText(second, IO.File.ReadAllText(second).Replace("#NOTES" & vbCrLf, "#NOTES" & vbCrLf & "Run two" & vbCrLf))
        Dim form = StartMain()
        Try
            ChooseFile(second)
            form.Datafile2ToolStripMenuItem.PerformClick()
            Assert.Equal(3, form.TabControl1.SelectedIndex)
            ' Loaded again, as file 2 and twice as file 3, each keeps one copy of the notes.
            Dim notes = form.RichTextBoxNotes2.Text
            Assert.StartsWith("Run two", notes)
            ' Loading the same file again must replace the notes, not append to them, and file 3
            ' is loaded twice to check this for its box as well.
            For Each item In {form.Datafile2ToolStripMenuItem, form.Datafile3ToolStripMenuItem, form.Datafile3ToolStripMenuItem}
                ChooseFile(second)
                item.PerformClick()
            Next
            Assert.Equal(notes, form.RichTextBoxNotes2.Text)
            Assert.Equal(notes, form.RichTextBoxNotes3.Text)
            Raise(form.TabGraph, "OnEnter", EventArgs.Empty)
            Assert.Equal(251, form.Chart1.Series(4).Points.Count)
            Dim peak1 = form.Chart1.Series(1).Points.Max(Function(p) p.YValues(0))
            Dim peak2 = form.Chart1.Series(5).Points.Max(Function(p) p.YValues(0))
            ' File 2 was written with scale 80 against 100, so its peak is near 0.8 of file 1's,
            ' and the band leaves room for the losses and smoothing.
            Assert.InRange(peak2, peak1 * 0.75, peak1 * 0.85)
            Assert.Matches("^\d+ HP @ \d+ RPM", form.LabelP2.Text)

            ' This item clears file 2: its two series become empty while file 1's power stays
            ' drawn.
            form.Datafile2ToolStripMenuItem1.PerformClick()
            Raise(form.TabGraph, "OnEnter", EventArgs.Empty)
            Assert.Equal(0, form.Chart1.Series(4).Points.Count)
            Assert.Equal(0, form.Chart1.Series(5).Points.Count)
            Assert.True(form.Chart1.Series(1).Points.Count > 0)
        Finally
            form.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DynoSheetPrintsLogosDetailsAndBothCharts()
        Dim form = GraphPage()
        Try
            ' The page is drawn as a landscape sheet, in hundredths of an inch, into a bitmap.
            Using sheet As New Bitmap(1100, 850), g = Graphics.FromImage(sheet)
                g.Clear(Color.White)
                Dim bounds As New Rectangle(0, 0, 1100, 850)
                Raise(form.PrintDocument1, "OnPrintPage", New PrintPageEventArgs(g, bounds, bounds, Nothing))
                ' Printing the page also leaves both charts as EMF files in the Charts folder of
                ' the data root.
                Assert.True(IO.File.Exists(Path.Combine(Root, "Charts", "Chart1.Emf")))
                Assert.True(IO.File.Exists(Path.Combine(Root, "Charts", "Chart2.Emf")))
                ' The charts' dark plots fill much of the sheet's lower part; the header is light.
                Dim dark = Function(top As Integer, bottom As Integer) Enumerable.Range(0, 110).Sum(
                    Function(i) Enumerable.Range(top \ 10, (bottom - top) \ 10).Count(Function(j) sheet.GetPixel(i * 10, j * 10).GetBrightness() < 0.3))
                ' dark samples every tenth pixel in both directions, over 110 columns and (bottom
                ' − top) / 10 rows, and counts those with brightness below 0.3. The band from 300
                ' to 850 gives 110 × 55 = 6050 samples, and the header band from 0 to 100 gives
                ' 1100.
                Assert.True(dark(300, 850) > 1000, dark(300, 850).ToString())
                Assert.True(dark(0, 100) < 100, dark(0, 100).ToString())
            End Using
        Finally
            form.Close()
        End Try
    End Sub
End Class
