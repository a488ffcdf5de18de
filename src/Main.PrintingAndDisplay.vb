' Manages the main form's chart display, its printed report, the readouts under the cursor and the
' menus that pick what each display slot and graph shows. ChangeBackground switches both charts
' and their labels between a white print scheme and a dark screen scheme. The print menu applies
' white, prints and then restores black. While white is active, PrintDocument1_PrintPage exports
' both charts to EMF, scales them onto a landscape page and draws header text, notes and the pull
' labels over them. GetPower fills the readout labels from the series that belong to the selected
' pull. The menu handlers store a selection; several then set the tab to 0 and back to 3 so that a
' tab change fires.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Deployment.Application
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class Main

    ''' <summary>
    ''' Recolors Chart1, Chart2 and the six pull labels for a new background. Color.White selects
    ''' the print scheme, with black text, a white secondary color and a black accent. Any other
    ''' color selects the screen scheme, with white text, dim gray and dark orange. Only the branch
    ''' decides which controls are shown. All chart colors are then applied the same way in both
    ''' cases.
    ''' </summary>
    Private Sub ChangeBackground(newColor As Color)
        'chart1 settings

        Dim backTextColor As Color
        Dim backSecondColor As Color
        Dim backAccentColor As Color

        If newColor = Color.White Then

            backTextColor = Color.Black
            backSecondColor = Color.White
            backAccentColor = Color.Black

            ' In the white scheme the readout labels, axis-range boxes, Label30 to Label42, and
            ' the scale, auto and power-source controls are hidden. A chart image saved while this
            ' scheme is active is then free of on-screen controls.
            LabelSeries.Visible = False
            LabelTemprpm.Visible = False
            LabelP1T.Visible = False
            LabelT1T.Visible = False
            LabelLosses.Visible = False
            LabelS0.Visible = False
            LabelS1.Visible = False
            LabelS2.Visible = False

            TextBoxY1Min.Visible = False
            TextBoxY1Max.Visible = False
            TextBoxY2Min.Visible = False
            TextBoxY2Max.Visible = False

            Label30.Visible = False
            Label31.Visible = False
            Label34.Visible = False
            Label35.Visible = False
            Label41.Visible = False
            Label42.Visible = False

            ButtonScale.Visible = False

            ButtonAuto1.Visible = False
            ButtonAuto2.Visible = False

            LabelPowerSource.Visible = False

        Else
            ' This branch re-shows fewer controls than the white branch hides. It does not touch
            ' the four Y-range text boxes, Label30 to Label42 or the two auto buttons, and it
            ' calls VisualizeScaling after setting what it does show.
            backTextColor = Color.White
            backSecondColor = Color.DimGray
            backAccentColor = Color.DarkOrange

            LabelSeries.Visible = True
            LabelTemprpm.Visible = True
            LabelP1T.Visible = True
            LabelT1T.Visible = True
            LabelLosses.Visible = True
            LabelS0.Visible = True
            LabelS1.Visible = True
            LabelS2.Visible = True

            ButtonScale.Visible = True

            LabelPowerSource.Visible = True

            VisualizeScaling()
        End If

        ' Both charts take newColor as their own background and border, so the border blends in.
        ' Legends, axes, grids and tick labels use the text color.
        Chart1.BackColor = newColor
        Chart1.BackSecondaryColor = backSecondColor
        Chart1.BorderlineColor = newColor
        Chart1.Legends.Item(0).BackColor = newColor
        Chart1.Legends.Item(0).ForeColor = backTextColor
        Chart1.ChartAreas.Item(0).BackColor = newColor
        Chart1.ChartAreas.Item(0).BackSecondaryColor = backSecondColor
        Chart1.ChartAreas.Item(0).AxisX.LineColor = backTextColor
        Chart1.ChartAreas.Item(0).AxisY.LineColor = backTextColor
        Chart1.ChartAreas.Item(0).AxisX.MajorGrid.LineColor = backTextColor
        Chart1.ChartAreas.Item(0).AxisY.MajorGrid.LineColor = backTextColor
        Chart1.ChartAreas.Item(0).AxisX.LabelStyle.ForeColor = backTextColor
        Chart1.ChartAreas.Item(0).AxisY.LabelStyle.ForeColor = backTextColor

        ' The pull labels get the same background so they blend with the chart behind them.
        ' PrintPage redraws them on white boxes.
        LabelP1.BackColor = newColor
        LabelT1.BackColor = newColor
        LabelP2.BackColor = newColor
        LabelT2.BackColor = newColor
        LabelP3.BackColor = newColor
        LabelT3.BackColor = newColor

        Chart2.BackColor = newColor
        Chart2.BackSecondaryColor = backSecondColor
        Chart2.BorderlineColor = newColor
        Chart2.Legends.Item(0).BackColor = newColor
        Chart2.Legends.Item(0).ForeColor = backTextColor
        Chart2.ChartAreas.Item(0).BackColor = newColor
        Chart2.ChartAreas.Item(0).BackSecondaryColor = backSecondColor
        Chart2.ChartAreas.Item(0).AxisX.LineColor = backTextColor
        Chart2.ChartAreas.Item(0).AxisY.LineColor = backTextColor
        ' Only Chart2 has a styled secondary Y axis. Its line and grid use the accent color (black
        ' in print, dark orange on screen) so they stand apart from the primary grid. Its labels
        ' still use the text color.
        Chart2.ChartAreas.Item(0).AxisY2.LineColor = backAccentColor
        Chart2.ChartAreas.Item(0).AxisY2.MajorGrid.LineColor = backAccentColor
        Chart2.ChartAreas.Item(0).AxisX.MajorGrid.LineColor = backTextColor
        Chart2.ChartAreas.Item(0).AxisY.MajorGrid.LineColor = backTextColor
        Chart2.ChartAreas.Item(0).AxisX.LabelStyle.ForeColor = backTextColor
        Chart2.ChartAreas.Item(0).AxisY.LabelStyle.ForeColor = backTextColor
        Chart2.ChartAreas.Item(0).AxisY2.LabelStyle.ForeColor = backTextColor

    End Sub

    ''' <summary>
    ''' Lays out one landscape page in the print graphics' default units. It draws two logos with
    ''' contact blocks under them, a customer and vehicle column, and three test-note columns 150
    ''' units apart. It then exports both charts to EMF and draws them cropped and scaled below the
    ''' header, with the pull labels on top. It expects ChangeBackground(Color.White) to have run
    ''' first, so the exported charts are in the print scheme.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' Each logo is disposed right after drawing because Image.FromFile keeps the file locked
        ' until Dispose. The own logo sits at x 35 and the customer logo at x 265. The matching
        ' text blocks start at y 100 below them.
        Dim image As Image = System.Drawing.Image.FromFile(LocalPath("C:\selvilia\logos\Selvilia.jpg"))
        e.Graphics.DrawImage(image, New Point(35, 0))
        image.Dispose()

        Dim image2 As Image = System.Drawing.Image.FromFile(LocalPath("C:\selvilia\logos\Customer.jpg"))
        e.Graphics.DrawImage(image2, New Point(265, 0))
        image2.Dispose()

        Dim fontnotes As New Font("Arial", 11, FontStyle.Regular)
        Dim fontdate As New Font("Arial", 8, FontStyle.Regular)
        Dim fontdetected As New Font("Arial", 13, FontStyle.Regular)

        e.Graphics.DrawString(TextBoxCompany.Text + Environment.NewLine + TextBoxStreet.Text + Environment.NewLine + TextBoxZIP.Text + " - " + TextBoxCountry.Text + Environment.NewLine +
                              "Phone: " + TextBoxPhone.Text + Environment.NewLine + "Email: " + TextBoxMail.Text + Environment.NewLine + TextBoxWebsite.Text, fontnotes, Brushes.Black, New PointF(265, 100))

        e.Graphics.DrawString("SELVILIA" + Environment.NewLine + "Main Street 1" + Environment.NewLine + "00000 Sample City, Country" + Environment.NewLine +
                              "Phone: + 000 00 0000 000" + Environment.NewLine + "Email: info@testbench.example" + Environment.NewLine + "www.testbench.example", fontnotes, Brushes.Black, New PointF(35, 100))

        e.Graphics.DrawString("CUSTOMER & CAR:", fontnotes, Brushes.Black, New PointF(495, 25))

        ' The timestamp is the date followed by @HH, "H", minutes, "min", seconds and "sec". For
        ' example, 14:07:33 ends in @14H07min33sec. The block is laid out in a 570 by 500
        ' rectangle at (495, 42), so long field values wrap inside it. The last item is an Object
        ' joined with &, so Nothing adds an empty string.
        e.Graphics.DrawString(((DateTime.Now.ToString("yyyy-MM-dd@HH")) _
                               + "H" + (DateTime.Now.ToString("mm")) _
                               + "min" + (DateTime.Now.ToString("ss"))) & "sec" + Environment.NewLine +
                               ComboBoxMake.Text + Environment.NewLine +
                               ComboBoxModel.Text + Environment.NewLine +
                               ComboBoxName.Text + Environment.NewLine +
                               ComboBoxSession.Text + Environment.NewLine +
                               "Operator: " & TextBoxOperator.Text + Environment.NewLine +
                               "VIN:" & TextBoxVin.Text + Environment.NewLine +
                               "Register:" & TextBoxRegister.Text + Environment.NewLine +
                               "Fuel:" & TextBoxFuel.Text + Environment.NewLine +
                               "Gearbox:" & TextBoxGearbox.Text + Environment.NewLine +
                               "ECU:" & TextBoxECU.Text + Environment.NewLine +
                               "Turbo:" & TextBoxTurbo.Text + Environment.NewLine +
                               "MAP:" & TextBoxMAP.Text + Environment.NewLine +
                               "Corr STD:" & ComboBoxStandardSel.SelectedItem, fontdate, Brushes.Black, New RectangleF(New PointF(495, 42), New SizeF(570, 500)))

        e.Graphics.DrawString("TEST 1 NOTES:", fontnotes, Brushes.Black, New PointF(655, 25))
        ' "#0.000" always gives at least one integer digit and three decimals, so 1.02349 prints
        ' as 1.023. The note text follows on the next line.
        e.Graphics.DrawString("Weather correction: " + Format(LastDINTest1, "#0.000") + Environment.NewLine + RichTextBoxNotes.Text, fontdate, Brushes.Black, New PointF(655, 42))

        e.Graphics.DrawString("TEST 2 NOTES:", fontnotes, Brushes.Black, New PointF(805, 25))
        e.Graphics.DrawString("Weather correction: " + Format(LastDINTest2, "#0.000") + Environment.NewLine + RichTextBoxNotes2.Text, fontdate, Brushes.Black, New PointF(805, 42))

        e.Graphics.DrawString("TEST 3 NOTES:", fontnotes, Brushes.Black, New PointF(955, 25))
        e.Graphics.DrawString("Weather correction: " + Format(LastDINTest3, "#0.000") + Environment.NewLine + RichTextBoxNotes3.Text, fontdate, Brushes.Black, New PointF(955, 42))

        ' A Chart2 series counts as data only if it has points and is not transparent. A series
        ' hidden by a transparent color therefore does not make room for Chart2 on the page.
        Dim DataDetected As Boolean = 0
        For Each S As Series In Chart2.Series
            If S.Color <> Color.Transparent And S.Points.Count > 0 Then
                DataDetected = 1
            End If
        Next

        ' Shadows are cleared on Chart1 series 0 to 11 and Chart2 series 0 to 8 so the exported
        ' images have none. These loops need at least 12 and 9 series to exist. The shadows are
        ' not restored afterward.
        For i = 0 To 11
            Chart1.Series(i).ShadowColor = Color.Transparent
        Next

        For i = 0 To 8
            Chart2.Series(i).ShadowColor = Color.Transparent
        Next

        ' SaveImage needs the target folder to exist, so it is created on first print.
        If System.IO.Directory.Exists(LocalPath("c:\Selvilia\Charts\")) = False Then
            System.IO.Directory.CreateDirectory(LocalPath("c:\Selvilia\Charts\"))
        End If

        ' The charts are saved as EMF, a vector format, so scaling them to the page keeps lines
        ' sharp. Each file is read back and stays locked until its image is disposed below.
        Chart1.SaveImage(LocalPath("C:\selvilia\charts\Chart1.Emf"), System.Drawing.Imaging.ImageFormat.Emf)
        Dim image3 As Image = System.Drawing.Image.FromFile(LocalPath("C:\Selvilia\Charts\Chart1.Emf"))

        Chart2.SaveImage(LocalPath("C:\selvilia\charts\Chart2.Emf"), System.Drawing.Imaging.ImageFormat.Emf)
        Dim image4 As Image = System.Drawing.Image.FromFile(LocalPath("C:\Selvilia\Charts\Chart2.Emf"))


        ' With Chart2 data present, Chart1 gets 400 units of height from y 225, leaving y 620 to
        ' 820 for Chart2. Without it, Chart1 is stretched to 600 units high from y 210.
        Dim destRect As Rectangle
        If DataDetected Then
            destRect = New Rectangle(0, 225, 1150, 400)
        Else
            destRect = New Rectangle(0, 210, 1150, 600)
        End If
        Dim destRect2 As New Rectangle(0, 620, 1150, 200)

        ' These values set the source region cut from the exported image in pixels. The region
        ' starts at 0, 0 and measures 1920 by 669. Whatever lies outside it is not printed, and
        ' the region is stretched to fill destRect.
        Dim srcX, srcY As Decimal
        srcX = 0
        srcY = 0
        Dim srcWidth, srcHeight As Decimal
        srcWidth = 1920
        srcHeight = 669

        Dim units As GraphicsUnit
        units = GraphicsUnit.Pixel

        e.Graphics.DrawImage(image3, destRect, CType(srcX, Single), CType(srcY, Single), CType(srcWidth, Single), CType(srcHeight, Single), units)

        ' The labels are drawn after the chart image so they sit on top of it.
        e.Graphics.DrawString(LabelPowerSource.Text, fontnotes, Brushes.Black, New PointF(70, 215))

        ' A label of zero or one character is treated as empty and skipped. Each pull gets a white
        ' box 47 units high, stacked at y 240, 287 and 334, so chart lines do not show through.
        ' The text colors follow the pull's series colors.
        If LabelP1.Text.Length > 1 Then
            Dim destRect12 As New Rectangle(72, 240, 200, 47)
            e.Graphics.FillRectangle(Brushes.White, destRect12)
            e.Graphics.DrawString(LabelP1.Text, fontdetected, Brushes.DeepSkyBlue, New PointF(70, 240))
            e.Graphics.DrawString(LabelT1.Text, fontdetected, Brushes.Orange, New PointF(70, 263))
        End If
        If LabelP2.Text.Length > 1 Then
            Dim destRect22 As New Rectangle(72, 287, 200, 47)
            e.Graphics.FillRectangle(Brushes.White, destRect22)
            e.Graphics.DrawString(LabelP2.Text, fontdetected, Brushes.MediumOrchid, New PointF(70, 286))
            e.Graphics.DrawString(LabelT2.Text, fontdetected, Brushes.OrangeRed, New PointF(70, 309))
        End If
        If LabelP3.Text.Length > 1 Then
            Dim destRect32 As New Rectangle(72, 334, 200, 47)
            e.Graphics.FillRectangle(Brushes.White, destRect32)
            e.Graphics.DrawString(LabelP3.Text, fontdetected, Brushes.SeaGreen, New PointF(70, 332))
            e.Graphics.DrawString(LabelT3.Text, fontdetected, Brushes.Gold, New PointF(70, 355))
        End If

        ' image3 can be released only after all overlays are drawn on the page. image4 is disposed
        ' whether or not Chart2 was drawn.
        image3.Dispose()

        ' For Chart2 only the top 351 source rows are taken and squeezed into the 1150 by 200
        ' strip under Chart1.
        If DataDetected Then
            srcHeight = 351
            e.Graphics.DrawImage(image4, destRect2, CType(srcX, Single), CType(srcY, Single), CType(srcWidth, Single), CType(srcHeight, Single), units)
        End If
        image4.Dispose()

        fontnotes.Dispose()
        fontdate.Dispose()
        fontdetected.Dispose()

    End Sub

    ''' <summary>
    ''' The white scheme is set before the dialog and black is restored after it, whether the user
    ''' prints or cancels. PrintDocument.Print raises PrintPage before it returns, so the charts are
    ''' exported while still white.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click_1(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click

        ChangeBackground(Color.White)

        If PrintDialog1.ShowDialog() = DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Landscape is set on every print, after the dialog's printer settings are copied in.
            Me.PrintDocument1.DefaultPageSettings.Landscape = True
            PrintDocument1.Print()

        End If

        ChangeBackground(Color.Black)

    End Sub

    ''' <summary>
    ''' Chr(13) breaks the message into lines. PrintPage places Customer.jpg at (265, 0) and starts
    ''' the text below it at y 100.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        MsgBox("The logo used for printing the dyno sheet Is in the directory 'C:\Selvilia\Logos'." + Chr(13) +
           "Please put your own logo in JPEG format, with the name 'Customer.jpg', in this directory." + Chr(13) +
           "The dimensions must be 200 pixels width and 100 pixels height.")
    End Sub

    ''' <summary>
    ''' Shows the values of the selected pull at a given rpm. In Chart1 it reads power, torque and
    ''' losses from three consecutive series starting at Series1. In Chart2 it reads three
    ''' consecutive series starting at Series2. Pull 1 uses Chart1 1 to 3 and Chart2 0 to 2. Pull 2
    ''' uses 5 to 7 and 3 to 5. Pull 3 uses 9 to 11 and 6 to 8. The label colors are set to match
    ''' the pull.
    ''' </summary>
    Private Sub GetPower(rpm As Integer)


        LabelSeries.Text = "Pull: " + CStr(DataSelection)

        Dim Power1, Temp1 As Double
        Dim PowerIndex, TempIndex As Integer
        Dim Series1, Series2 As Integer

        Select Case DataSelection

            Case 2

                Series1 = 5
                Series2 = 3

                LabelP1T.ForeColor = Color.MediumOrchid
                LabelT1T.ForeColor = Color.OrangeRed
                LabelLosses.ForeColor = Color.MediumOrchid
                LabelS0.ForeColor = Color.DarkOrchid
                LabelS1.ForeColor = Color.OrangeRed
                LabelS2.ForeColor = Color.Orchid

            Case 3
                Series1 = 9
                Series2 = 6

                LabelP1T.ForeColor = Color.SeaGreen
                LabelT1T.ForeColor = Color.Khaki
                LabelLosses.ForeColor = Color.SeaGreen
                LabelS0.ForeColor = Color.SeaGreen
                LabelS1.ForeColor = Color.Khaki
                LabelS2.ForeColor = Color.SpringGreen

            Case Else

                ' Any value other than 2 or 3, including 0, falls back to pull 1 and is written
                ' back to DataSelection. LabelSeries was already set above, so it shows the value
                ' from before this reset.
                DataSelection = 1
                Series1 = 1
                Series2 = 0

                LabelP1T.ForeColor = Color.DeepSkyBlue
                LabelT1T.ForeColor = Color.Orange
                LabelLosses.ForeColor = Color.DeepSkyBlue
                LabelS0.ForeColor = Color.DeepSkyBlue
                LabelS1.ForeColor = Color.Orange
                LabelS2.ForeColor = Color.PowderBlue
        End Select

        ' This is a linear scan for the first point whose X is at or above rpm. With X values
        ' 1000, 1500 and 2000 and an rpm of 1600, it stops at index 2. If no point reaches rpm,
        ' the For counter ends at Count, and the check below hides the label. An empty series
        ' leaves the index at 0 and is hidden the same way.
        For PowerIndex = 0 To Chart1.Series(Series1).Points.Count - 1
            If Chart1.Series(Series1).Points(PowerIndex).XValue >= rpm Then Exit For
        Next PowerIndex

        For TempIndex = 0 To Chart2.Series(Series2).Points.Count - 1
            If Chart2.Series(Series2).Points(TempIndex).XValue >= rpm Then Exit For
        Next TempIndex

        If Chart1.Series(Series1).Points.Count > PowerIndex Then
            Power1 = Chart1.Series(Series1).Points(PowerIndex).YValues(0)
            ' CInt rounds half to even, so 245.5 shows as 246 and 244.5 as 244. A value of zero or
            ' less leaves the label hidden.
            LabelP1T.Text = CStr(CInt(Power1)) + " " & ComboBoxPowerUnit.SelectedItem
            LabelP1T.Visible = Power1 > 0
        Else
            LabelP1T.Text = 0
            LabelP1T.Visible = False
        End If


        ' Torque reuses the index found in the power series. This assumes the power and torque
        ' series share the same X positions.
        If Chart1.Series(Series1 + 1).Points.Count > PowerIndex Then
            Temp1 = Chart1.Series(Series1 + 1).Points(PowerIndex).YValues(0)
            LabelT1T.Text = CStr(CInt(Temp1)) + " " & ComboBoxTorqueUnit.SelectedItem
            LabelT1T.Visible = Temp1 > 0
        Else
            LabelT1T.Text = 0
            LabelT1T.Visible = False
        End If

        ' PowerIndex is searched again for the losses series, so the losses step must follow the
        ' power and torque steps. Unlike power, a loss of zero or below is still shown.
        For PowerIndex = 0 To Chart1.Series(Series1 + 2).Points.Count - 1
            If Chart1.Series(Series1 + 2).Points(PowerIndex).XValue >= rpm Then Exit For
        Next PowerIndex

        If Chart1.Series(Series1 + 2).Points.Count > PowerIndex Then
            Dim cLoss As Double = Chart1.Series(Series1 + 2).Points(PowerIndex).YValues(0)
            LabelLosses.Text = cLoss.ToString("F3")
            LabelLosses.Visible = True
        Else
            LabelLosses.Text = 0
            LabelLosses.Visible = False
        End If


        ' All three Chart2 readouts use the index found in Series2 and show three decimals. Each
        ' value is followed by the unit string of its graph slot.
        If Chart2.Series(Series2).Points.Count > TempIndex Then
            LabelS0.Text = Chart2.Series(Series2).Points(TempIndex).YValues(0).ToString("F3") + " " + FirstGraphUnit
            LabelS0.Visible = True
        Else
            LabelS0.Text = 0
            LabelS0.Visible = False
        End If



        If Chart2.Series(Series2 + 1).Points.Count > TempIndex Then
            LabelS1.Text = Chart2.Series(Series2 + 1).Points(TempIndex).YValues(0).ToString("F3") + " " + SecondGraphUnit
            LabelS1.Visible = True
        Else
            LabelS1.Text = 0
            LabelS1.Visible = False
        End If


        If (Chart2.Series(Series2 + 2).Points.Count > TempIndex) Then
            LabelS2.Text = Chart2.Series(Series2 + 2).Points(TempIndex).YValues(0).ToString("F3") + " " + ThirdGraphUnit
            LabelS2.Visible = True
        Else
            LabelS2.Text = 0
            LabelS2.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Clears Chart1 series 8 to 11 and Chart2 series 6 to 8.
    ''' </summary>
    Private Sub Datafile3ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Datafile3ToolStripMenuItem1.Click

        ' Besides Chart1 series 8, these are the pull 3 series that GetPower reads.
        Chart1.Series(8).Points.Clear()
        Chart1.Series(9).Points.Clear()
        Chart1.Series(10).Points.Clear()
        Chart1.Series(11).Points.Clear()

        Chart2.Series(6).Points.Clear()
        Chart2.Series(7).Points.Clear()
        Chart2.Series(8).Points.Clear()

        ' Selecting tab 0 and then tab 3 makes the final change raise the tab's selection event
        ' even when tab 3 was already showing.
        TabControl1.SelectedIndex = 0
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub SaveDynoConfigurationFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveDynoConfigurationFileToolStripMenuItem.Click
        ' The path is passed as written, not through LocalPath as in the print code.
        SaveDatafile("c:\Selvilia\UnnammedTests\LastTest.SelviliaDatafile")
    End Sub

    Private Sub ToolStripMenuItem152_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem152.Click, ToolStripMenuItem153.Click, ToolStripMenuItem154.Click, ToolStripMenuItem155.Click, ToolStripMenuItem156.Click, ToolStripMenuItem157.Click, ToolStripMenuItem158.Click, ToolStripMenuItem159.Click, ToolStripMenuItem160.Click, ToolStripMenuItem161.Click, ToolStripMenuItem162.Click, ToolStripMenuItem163.Click, ToolStripMenuItem164.Click, ToolStripMenuItem165.Click, ToolStripMenuItem166.Click, ToolStripMenuItem167.Click, ToolStripMenuItem168.Click, ToolStripMenuItem169.Click, ToolStripMenuItem170.Click, BuHubTargetSpeedToolStripMenuItem180.Click, BuHub1LSpeedToolStripMenuItem.Click, BuHub1RSpeedToolStripMenuItem.Click, BuHub2LSpeedToolStripMenuItem.Click, BuHub2RSpeedToolStripMenuItem.Click, BuHub1LTempToolStripMenuItem.Click, BuHub1RTempToolStripMenuItem.Click, BuHub2LTempToolStripMenuItem.Click, BuHub2RTempToolStripMenuItem.Click, BuHub1LTorqueToolStripMenuItem.Click, BuHub1RTorqueToolStripMenuItem.Click, BuHub2LTorqueToolStripMenuItem.Click, BuHub2RTorqueToolStripMenuItem.Click, BuHub1LBrakeDutyToolStripMenuItem.Click, BuHub1RBrakeDutyToolStripMenuItem.Click, BuHub2LBrakeDutyToolStripMenuItem.Click, BuHub2RBrakeDutyToolStripMenuItem.Click, BuVehicleSpeedToolStripMenuItem.Click
        ' For a menu item, ToString returns its Text, so BigUpper holds the caption of the clicked
        ' entry. The five handlers that follow store captions the same way in their own slots.
        BigUpper = sender.ToString
    End Sub

    Private Sub ToolStripMenuItem23_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem23.Click, ToolStripMenuItem24.Click, ToolStripMenuItem25.Click, ToolStripMenuItem26.Click, ToolStripMenuItem27.Click, ToolStripMenuItem28.Click, ToolStripMenuItem29.Click, ToolStripMenuItem30.Click, ToolStripMenuItem31.Click, ToolStripMenuItem32.Click, ToolStripMenuItem33.Click, ToolStripMenuItem34.Click, ToolStripMenuItem35.Click, ToolStripMenuItem99.Click, ToolStripMenuItem100.Click, ToolStripMenuItem101.Click, ToolStripMenuItem102.Click, ToolStripMenuItem149.Click, ToolStripMenuItem150.Click, LlHubTargetSpeedToolStripMenuItem.Click, LlHub1LSpeedToolStripMenuItem.Click, LlHub1RSpeedToolStripMenuItem.Click, LlHub2LSpeedToolStripMenuItem.Click, LlHub2RSpeedToolStripMenuItem.Click, LlHub1LTempToolStripMenuItem.Click, LlHub1RTempToolStripMenuItem.Click, LlHub2LTempToolStripMenuItem.Click, LlHub2RTempToolStripMenuItem.Click, LlHub1LTorqueToolStripMenuItem.Click, LlHub1RTorqueToolStripMenuItem.Click, LlHub2LTorqueToolStripMenuItem.Click, LlHub2RTorqueToolStripMenuItem.Click, LlHub1LBrakeDutyToolStripMenuItem.Click, LlHub1RBrakeDutyToolStripMenuItem.Click, LlHub2LBrakedutyToolStripMenuItem.Click, LlHub2RBrakeDutyToolStripMenuItem.Click, LlVehiclespeedToolStripMenuItem.Click
        BigLower = sender.ToString
    End Sub

    Private Sub ToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem53.Click, ToolStripMenuItem54.Click, ToolStripMenuItem55.Click, ToolStripMenuItem70.Click, ToolStripMenuItem71.Click, ToolStripMenuItem72.Click, ToolStripMenuItem87.Click, ToolStripMenuItem88.Click, ToolStripMenuItem89.Click, ToolStripMenuItem103.Click, ToolStripMenuItem104.Click, ToolStripMenuItem105.Click, ToolStripMenuItem106.Click, AirTemperatureToolStripMenuItem6.Click, BaroPressureToolStripMenuItem.Click, ToolStripMenuItem9.Click, ToolStripMenuItem8.Click, ToolStripMenuItem7.Click, ToolStripMenuItem6.Click, UlHubTargetSpeedToolStripMenuItem.Click, UlHub1LSpeedToolStripMenuItem.Click, UlHub1RSpeedToolStripMenuItem.Click, UlHub2LSpeedToolStripMenuItem.Click, UlHub2RSpeedToolStripMenuItem.Click, UlHub1LTempToolStripMenuItem.Click, UlHub1RTempToolStripMenuItem.Click, UlHub2LTempToolStripMenuItem.Click, UlHub2RTempToolStripMenuItem.Click, UlHub1LTorqueToolStripMenuItem.Click, UlHub1RTorqueToolStripMenuItem.Click, UlHub2LTorqueToolStripMenuItem.Click, UlHub2RTorqueToolStripMenuItem.Click, UlHub1LBrakeDutyToolStripMenuItem.Click, UlHub1RBrakeDutyToolStripMenuItem.Click, UlHub2LBrakeDutyToolStripMenuItem.Click, UlHub2RBrakeDutyToolStripMenuItem.Click, UlVehiclespeedToolStripMenuItem.Click
        UpperLeft = sender.ToString
    End Sub

    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem108.Click, ToolStripMenuItem109.Click, ToolStripMenuItem110.Click, ToolStripMenuItem111.Click, ToolStripMenuItem112.Click, ToolStripMenuItem113.Click, ToolStripMenuItem114.Click, ToolStripMenuItem115.Click, ToolStripMenuItem116.Click, ToolStripMenuItem117.Click, ToolStripMenuItem118.Click, ToolStripMenuItem119.Click, ToolStripMenuItem120.Click, AirTemperatureToolStripMenuItem.Click, BaroPressureToolStripMenuItem1.Click, ToolStripMenuItem12.Click, ToolStripMenuItem11.Click, ToolStripMenuItem13.Click, ToolStripMenuItem10.Click, UrHubTargetSpeedToolStripMenuItem.Click, UrHub1LSpeedToolStripMenuItem.Click, UrHub1RSpeedToolStripMenuItem.Click, UrHub2LSpeedToolStripMenuItem.Click, UrHub2RSpeedToolStripMenuItem.Click, UrHub1LTempToolStripMenuItem.Click, UrHub1RTempToolStripMenuItem.Click, UrHub2LTempToolStripMenuItem.Click, UrHub2RTempToolStripMenuItem.Click, UrHub1LTorqueToolStripMenuItem.Click, UrHub1RTorqueToolStripMenuItem.Click, UrHub2LTorqueToolStripMenuItem.Click, UrHub2RTorqueToolStripMenuItem.Click, UrHub1LBrakeDutyToolStripMenuItem.Click, UrHub1RBrakedutyToolStripMenuItem.Click, UrHub2LBrakeDutyToolStripMenuItem.Click, UrHub2RBrakeDutyToolStripMenuItem.Click, UrVehicleSpeedToolStripMenuItem.Click
        UpperRight = sender.ToString
    End Sub

    Private Sub ToolStripMenuItem17_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem122.Click, ToolStripMenuItem123.Click, ToolStripMenuItem124.Click, ToolStripMenuItem125.Click, ToolStripMenuItem126.Click, ToolStripMenuItem127.Click, ToolStripMenuItem128.Click, ToolStripMenuItem129.Click, ToolStripMenuItem130.Click, ToolStripMenuItem131.Click, ToolStripMenuItem132.Click, ToolStripMenuItem133.Click, ToolStripMenuItem134.Click, AirTemperatureToolStripMenuItem1.Click, BaroPressureToolStripMenuItem2.Click, ToolStripMenuItem17.Click, ToolStripMenuItem16.Click, ToolStripMenuItem15.Click, ToolStripMenuItem14.Click, SlHubTargetSpeedToolStripMenuItem.Click, SlHub1LSpeedToolStripMenuItem.Click, SlHub1RSpeedToolStripMenuItem.Click, SlHub2LSpeedToolStripMenuItem.Click, SlHub2RSpeedToolStripMenuItem.Click, SlHub1LTempToolStripMenuItem.Click, SlHub1RTempToolStripMenuItem.Click, SlHub2LTempToolStripMenuItem.Click, SlHub2RTempToolStripMenuItem.Click, SlHub1LTorqueToolStripMenuItem.Click, SlHub1RTorqueToolStripMenuItem.Click, SlHub2LTorqueToolStripMenuItem.Click, SlHub2RTorqueToolStripMenuItem.Click, SlHUb1LBrakeDutyToolStripMenuItem.Click, SlHub1RBrakeDutyToolStripMenuItem.Click, SlHub2LBrakeDutyToolStripMenuItem.Click, SlHub2RBrakeDutyToolStripMenuItem.Click, SlVehicleSpeedToolStripMenuItem.Click
        LowerLeft = sender.ToString
    End Sub

    Private Sub ToolStripMenuItem21_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem136.Click, ToolStripMenuItem137.Click, ToolStripMenuItem138.Click, ToolStripMenuItem139.Click, ToolStripMenuItem140.Click, ToolStripMenuItem141.Click, ToolStripMenuItem142.Click, ToolStripMenuItem143.Click, ToolStripMenuItem144.Click, ToolStripMenuItem145.Click, ToolStripMenuItem146.Click, ToolStripMenuItem147.Click, ToolStripMenuItem148.Click, AirTemperatureToolStripMenuItem2.Click, BaroPressureToolStripMenuItem3.Click, ToolStripMenuItem21.Click, ToolStripMenuItem20.Click, ToolStripMenuItem19.Click, ToolStripMenuItem18.Click, LrHubTargetSpeedToolStripMenuItem.Click, LrHub1LSpeedToolStripMenuItem.Click, LrHub1RSpeedToolStripMenuItem.Click, LrHub2LSpeedToolStripMenuItem.Click, LrHub2RSpeedToolStripMenuItem.Click, LrHub1LTempToolStripMenuItem.Click, LrHub1RTempToolStripMenuItem.Click, LrHub2LTempToolStripMenuItem.Click, LrHub2RTempToolStripMenuItem.Click, LrHub1LTorqueToolStripMenuItem.Click, LrHub1RTorqueToolStripMenuItem.Click, LrHub2LTorqueToolStripMenuItem.Click, LrHub2RTorqueToolStripMenuItem.Click, LrHub1LBrakeDutyToolStripMenuItem.Click, LrHub1RBrakeDutyToolStripMenuItem.Click, LrHub2LBrakeDutyToolStripMenuItem.Click, LrHub2RBrakeDutyToolStripMenuItem.Click, LrVehicleSpeedToolStripMenuItem.Click
        LowerRight = sender.ToString
    End Sub


    Private Sub ToolStripMenuItem40_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem40.Click, ToolStripMenuItem41.Click, ToolStripMenuItem42.Click, ToolStripMenuItem43.Click, ToolStripMenuItem44.Click, ToolStripMenuItem45.Click, ToolStripMenuItem46.Click, ToolStripMenuItem47.Click, ToolStripMenuItem48.Click, ToolStripMenuItem49.Click, ToolStripMenuItem50.Click, ToolStripMenuItem51.Click, ToolStripMenuItem52.Click, ToolStripMenuItem56.Click, ToolStripMenuItem57.Click, ToolStripMenuItem58.Click, ToolStripMenuItem2.Click, AirTemperatureToolStripMenuItem3.Click, BaroPressureToolStripMenuItem6.Click, ToolStripMenuItem173.Click, ToolStripMenuItem172.Click, ToolStripMenuItem171.Click, HubTargetSpeed1ToolStripMenuItem282.Click, Hub1LSpeed1ToolStripMenuItem283.Click, Hub1RSpeed1ToolStripMenuItem284.Click, Hub2LSpeed1ToolStripMenuItem285.Click, Hub2RSpeed1ToolStripMenuItem286.Click, Hub1LTemp1ToolStripMenuItem.Click, Hub1RTemp1ToolStripMenuItem.Click, Hub2LTemp1ToolStripMenuItem.Click, Hub2RTemp1ToolStripMenuItem.Click, Hub1LTorque1ToolStripMenuItem291.Click, Hub1RTorque1ToolStripMenuItem292.Click, Hub2LTorque1ToolStripMenuItem293.Click, Hub2RTorque1ToolStripMenuItem294.Click, Hub1LBrakeDuty1ToolStripMenuItem295.Click, Hub1RBrakeDuty1ToolStripMenuItem296.Click, Hub2LBrakeDuty1ToolStripMenuItem297.Click, Hub2RBrakeDuty1ToolStripMenuItem298.Click, VehicleSpeed1ToolStripMenuItem.Click
        ' Unlike the slot handlers above, the graph handlers store the item's Tag rather than its
        ' caption. The Tag is read late-bound from an Object sender. The tab is then set to 0 and
        ' back to 3, as in the clear handler, so that a tab change fires.
        FirstGraph = sender.Tag
        TabControl1.SelectedIndex = 0
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub ToolStripMenuItem60_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem60.Click, ToolStripMenuItem61.Click, ToolStripMenuItem62.Click, ToolStripMenuItem63.Click, ToolStripMenuItem64.Click, ToolStripMenuItem65.Click, ToolStripMenuItem66.Click, ToolStripMenuItem67.Click, ToolStripMenuItem68.Click, ToolStripMenuItem69.Click, ToolStripMenuItem73.Click, ToolStripMenuItem74.Click, ToolStripMenuItem75.Click, ToolStripMenuItem76.Click, ToolStripMenuItem77.Click, ToolStripMenuItem78.Click, ToolStripMenuItem3.Click, AirTemperatureToolStripMenuItem4.Click, BaroPressureToolStripMenuItem5.Click, ToolStripMenuItem176.Click, ToolStripMenuItem175.Click, ToolStripMenuItem174.Click, HubTargetSpeed2ToolStripMenuItem299.Click, Hub1LSpeed2ToolStripMenuItem300.Click, Hub1RSpeed2ToolStripMenuItem301.Click, Hub2LSpeed2ToolStripMenuItem302.Click, Hub2RSpeed2ToolStripMenuItem303.Click, Hub1LTemp2ToolStripMenuItem.Click, Hub1RTemp2ToolStripMenuItem.Click, Hub2LTemp2ToolStripMenuItem.Click, Hub2RTemp2ToolStripMenuItem.Click, Hub1LTorque2ToolStripMenuItem308.Click, Hub1RTorque2ToolStripMenuItem309.Click, Hub2LTorque2ToolStripMenuItem310.Click, Hub2RTorque2ToolStripMenuItem311.Click, Hub1LBrakeDuty2ToolStripMenuItem312.Click, Hub1RBrakeDuty2ToolStripMenuItem313.Click, Hub2LBrakeDuty2ToolStripMenuItem314.Click, Hub2RBrakeDuty2ToolStripMenuItem315.Click, VehicleSpeed2ToolStripMenuItem.Click
        ' Same pattern as the first graph, here storing the Tag for the second graph.
        SecondGraph = sender.Tag
        TabControl1.SelectedIndex = 0
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub ToolStripMenuItem80_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem80.Click, ToolStripMenuItem81.Click, ToolStripMenuItem82.Click, ToolStripMenuItem83.Click, ToolStripMenuItem84.Click, ToolStripMenuItem85.Click, ToolStripMenuItem86.Click, ToolStripMenuItem90.Click, ToolStripMenuItem91.Click, ToolStripMenuItem92.Click, ToolStripMenuItem93.Click, ToolStripMenuItem94.Click, ToolStripMenuItem95.Click, ToolStripMenuItem96.Click, ToolStripMenuItem97.Click, ToolStripMenuItem98.Click, ToolStripMenuItem4.Click, AirTemperatureToolStripMenuItem5.Click, BaroPressureToolStripMenuItem4.Click, ToolStripMenuItem179.Click, ToolStripMenuItem178.Click, ToolStripMenuItem177.Click, HubTargetSpeed3ToolStripMenuItem316.Click, Hub1LSpeed3ToolStripMenuItem317.Click, Hub1RSpeed3ToolStripMenuItem318.Click, Hub2LSpeed3ToolStripMenuItem319.Click, Hub2RSpeed3ToolStripMenuItem320.Click, Hub1LTemp3ToolStripMenuItem.Click, Hub1RTemp3ToolStripMenuItem.Click, Hub2LTemp3ToolStripMenuItem.Click, Hub2RTemp3ToolStripMenuItem.Click, Hub1LTorque3ToolStripMenuItem325.Click, Hub1RTorque3ToolStripMenuItem326.Click, Hub2LTorque3ToolStripMenuItem327.Click, Hub2RTorque3ToolStripMenuItem328.Click, Hub1LBrakeDuty3ToolStripMenuItem329.Click, Hub1RBrakeDuty3ToolStripMenuItem330.Click, Hub2LBrakeDuty3ToolStripMenuItem331.Click, Hub2RBrakeDuty3ToolStripMenuItem332.Click, VehicleSpeed3ToolStripMenuItem.Click
        ' Same pattern again, here for the third graph. Each of these graphs has its unit string
        ' that GetPower appends to its readout.
        ThirdGraph = sender.Tag
        TabControl1.SelectedIndex = 0
        TabControl1.SelectedIndex = 3
    End Sub


End Class
