' Gives the main form's menu commands their behaviour: most items just switch TabControl1 to a
' fixed tab index, so reordering or inserting tabs in the designer silently changes where each
' item lands. The F8 item runs a two-state test cycle whose state is the text of ButtonRealTime;
' starting snapshots the ratio into oldRatioData1, and the end-of-test item compares against that
' snapshot before the results are saved. Two handlers rewrite the captions of many channel-picker
' menu items from the analog and math name boxes, so the lists reflect current names when opened.
' Other items cover error-text lookup, the bootloader dialog, enabling hidden features and closing
' the form.
Imports Peak.Can.Basic
Imports System.Text

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns a PCAN-Basic status into readable text, falling back to the raw code when the library
    ''' cannot supply text for it.
    ''' </summary>
    Private Function GetFormatedError(ByVal [error] As TPCANStatus) As String

        ' The library writes the message into this buffer, so it is given room for 256 characters
        ' up front.
        Dim sTemp As New StringBuilder(256)
        ' The 0 is the language argument; only an OK status from the lookup means the buffer holds
        ' usable text.
        If PCANBasic.GetErrorText([error], 0, sTemp) <> TPCANStatus.PCAN_ERROR_OK Then
            ' The code is shown in hexadecimal so it can still be matched against the status
            ' values when no text exists.
            Return String.Format("An error occurred. Error-code's text ({0:X}) couldn't be retrieved", [error])
        Else
            Return sTemp.ToString()
        End If
    End Function

    Private Sub ProVersionToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Shows the ComputerID value in a plain message box.
        MsgBox("Hardware key: " & ComputerID)
    End Sub
    Private Sub TestDetailsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestDetailsToolStripMenuItem.Click
        TabControl1.SelectedIndex = 1
    End Sub
    Private Sub RealTimeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RealTimeToolStripMenuItem.Click
        TabControl1.SelectedIndex = 2
    End Sub
    Private Sub GraphsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles GraphsToolStripMenuItem1.Click
        TabControl1.SelectedIndex = 3
    End Sub
    Private Sub GeneralToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GeneralToolStripMenuItem.Click
        ' Indices jump from 3 to 8 here, while the tabs in between are reached from other items.
        TabControl1.SelectedIndex = 8
    End Sub
    Private Sub LoadcellsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadcellsToolStripMenuItem.Click
        TabControl1.SelectedIndex = 9
    End Sub
    Private Sub AnalogsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AnalogsToolStripMenuItem.Click
        TabControl1.SelectedIndex = 10
    End Sub
    Private Sub CANOBDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CANOBDToolStripMenuItem.Click
        TabControl1.SelectedIndex = 13
    End Sub
    Private Sub MathChannelsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MathChannelsToolStripMenuItem.Click
        TabControl1.SelectedIndex = 14
    End Sub
    Private Sub ToolStripMenuItem300_Click(sender As Object, e As EventArgs) Handles MixtureToolStripMenuItem.Click
        TabControl1.SelectedIndex = 11
    End Sub
    Private Sub ToolStripMenuItem200_Click(sender As Object, e As EventArgs) Handles EGTToolStripMenuItem.Click
        TabControl1.SelectedIndex = 12
    End Sub
    Private Sub DebugToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DebugToolStripMenuItem.Click
        ' Besides opening tab 15, this enables six menu items, which lets the EasyTune, Analogs,
        ' Mixture, EGT, Math Channels and CAN/OBD tabs be opened from the menu once it has run.
        TabControl1.SelectedIndex = 15
        EasyTuneToolStripMenuItem.Enabled = True
        AnalogsToolStripMenuItem.Enabled = True
        MixtureToolStripMenuItem.Enabled = True
        EGTToolStripMenuItem.Enabled = True
        MathChannelsToolStripMenuItem.Enabled = True
        CANOBDToolStripMenuItem.Enabled = True
    End Sub
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub
    Private Sub ToolStripMenuItem400_Click(sender As Object, e As EventArgs) Handles RPMBrakeToolStripMenuItem.Click
        TabControl1.SelectedIndex = 5
    End Sub
    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles EasyTuneToolStripMenuItem.Click
        TabControl1.SelectedIndex = 6
    End Sub
    Private Sub SelviliaMonitorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelviliaMonitorToolStripMenuItem.Click
        TabControl1.SelectedIndex = 0
    End Sub
    Private Sub EndOfTestCommentsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EndOfTestCommentsToolStripMenuItem.Click
        ' Marks the test as no longer running before the comments tab (7, the same tab the F8 stop
        ' opens) is shown.
        Ongoing = False
        TabControl1.SelectedIndex = 7

        ' Compares the current ratio with the one captured when F8 started the test. For example,
        ' a test started at 3.5 and a box now reading 3.6 triggers the warning. It only warns and
        ' never blocks saving. The comparison is exact, so any change at all trips it.
        If oldRatioData1 <> CcDbl(NumericUpDownRatio.Text) Then
            MsgBox("The ratio has been modified since the test was done." & vbCr & "If you save now, you might save corrupted datas." & vbCr & "Don't do it, unless you know exactly what you are doing.")
        End If
    End Sub
    Private Sub AllLiveDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllLiveDataToolStripMenuItem.Click
        TabControl1.SelectedIndex = 16
    End Sub
    Private Sub EngineAnalyzeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EngineAnalyzeToolStripMenuItem.Click
        TabControl1.SelectedIndex = 17
    End Sub
    Private Sub ValidateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ValidateToolStripMenuItem.Click
        ' Runs the same code as the ratio button by simulating its click, so the two cannot drift
        ' apart.
        ButtonRatio.PerformClick()
    End Sub

    ''' <summary>
    ''' The button caption is the state of the test: READY leads to ONGOING on start and back on
    ''' stop. The Case strings must match the captions set below character for character. Any other
    ''' caption matches neither case and the keypress does nothing.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click_1(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        Select Case ButtonRealTime.Text
            Case "READY FOR TEST - PRESS F8 TO START"
                ' A start is accepted only when RPMAverage exceeds 10. With an average of 8 the
                ' press is ignored and the caption stays at READY, so F8 does nothing until the
                ' engine is turning.
                If RPMAverage > 10 Then
                    RPMStartLog = EngineRPM
                    ButtonRealTime.Text = "ONGOING TEST - PRESS F8 TO STOP"
                    ButtonRealTime.BackColor = Color.Orange
                    ' Clears the four Chart1 series and the three Chart2 series so the new run
                    ' does not draw over the previous one's points.
                    Chart1.Series(0).Points.Clear()
                    Chart1.Series(1).Points.Clear()
                    Chart1.Series(2).Points.Clear()
                    Chart1.Series(3).Points.Clear()
                    Chart2.Series(0).Points.Clear()
                    Chart2.Series(1).Points.Clear()
                    Chart2.Series(2).Points.Clear()
                    ' Resets the peak readouts to placeholders until the new run produces values.
                    LabelP1.Text = "--- HP @ --- RPM"
                    LabelT1.Text = "--- Nm @ --- RPM"
                    ' Records the ratio in force for this run; the end-of-test item compares
                    ' against this value to detect later edits.
                    oldRatioData1 = CcDbl(NumericUpDownRatio.Text)
                    ' Set last, after the charts and labels are reset.
                    Ongoing = True
                End If
            Case "ONGOING TEST - PRESS F8 TO STOP"
                ButtonRealTime.Text = "READY FOR TEST - PRESS F8 TO START"
                ButtonRealTime.BackColor = Color.Lime
                ' Every stop saves through SaveDatafile to the same fixed path, before the
                ' comments tab opens.
                SaveDatafile("c:\Selvilia\UnnammedTests\LastTest.SelviliaDatafile")
                TabControl1.SelectedIndex = 7
                ' Cleared only after the save call has returned.
                Ongoing = False
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the captions of three groups of ten submenu items each time this parent item is
    ''' clicked, so they show the current channel names. Each caption is the user's name followed by
    ''' the fixed channel label. A name "Oil" in TextBoxAnalogName1 gives "Oil (Analog 1)"; an empty
    ''' name leaves just " (Analog 1)".
    ''' </summary>
    Private Sub ToolStripMenuItem36_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem36.Click
        ToolStripMenuItem43.Text = TextBoxAnalogName1.Text & " (" & "Analog 1" & ")"
        ToolStripMenuItem44.Text = TextBoxAnalogName2.Text & " (" & "Analog 2" & ")"
        ToolStripMenuItem45.Text = TextBoxAnalogName3.Text & " (" & "Analog 3" & ")"
        ToolStripMenuItem46.Text = TextBoxAnalogName4.Text & " (" & "Analog 4" & ")"
        ToolStripMenuItem47.Text = Math1NameTextBox.Text & " (" & "Math 1" & ")"
        ToolStripMenuItem48.Text = Math2NameTextBox.Text & " (" & "Math 2" & ")"
        ToolStripMenuItem49.Text = Math3NameTextBox.Text & " (" & "Math 3" & ")"
        ToolStripMenuItem50.Text = Math4NameTextBox.Text & " (" & "Math 4" & ")"
        ToolStripMenuItem51.Text = Math5NameTextBox.Text & " (" & "Math 5" & ")"
        ToolStripMenuItem52.Text = Math6NameTextBox.Text & " (" & "Math 6" & ")"
        ' The second group repeats the same ten captions in the same order; the item numbers are
        ' not contiguous, so each assignment has to be kept paired by hand.
        ToolStripMenuItem63.Text = TextBoxAnalogName1.Text & " (" & "Analog 1" & ")"
        ToolStripMenuItem64.Text = TextBoxAnalogName2.Text & " (" & "Analog 2" & ")"
        ToolStripMenuItem65.Text = TextBoxAnalogName3.Text & " (" & "Analog 3" & ")"
        ToolStripMenuItem66.Text = TextBoxAnalogName4.Text & " (" & "Analog 4" & ")"
        ToolStripMenuItem67.Text = Math1NameTextBox.Text & " (" & "Math 1" & ")"
        ToolStripMenuItem68.Text = Math2NameTextBox.Text & " (" & "Math 2" & ")"
        ToolStripMenuItem69.Text = Math3NameTextBox.Text & " (" & "Math 3" & ")"
        ToolStripMenuItem73.Text = Math4NameTextBox.Text & " (" & "Math 4" & ")"
        ToolStripMenuItem74.Text = Math5NameTextBox.Text & " (" & "Math 5" & ")"
        ToolStripMenuItem75.Text = Math6NameTextBox.Text & " (" & "Math 6" & ")"
        ToolStripMenuItem83.Text = TextBoxAnalogName1.Text & " (" & "Analog 1" & ")"
        ToolStripMenuItem84.Text = TextBoxAnalogName2.Text & " (" & "Analog 2" & ")"
        ToolStripMenuItem85.Text = TextBoxAnalogName3.Text & " (" & "Analog 3" & ")"
        ToolStripMenuItem86.Text = TextBoxAnalogName4.Text & " (" & "Analog 4" & ")"
        ToolStripMenuItem90.Text = Math1NameTextBox.Text & " (" & "Math 1" & ")"
        ToolStripMenuItem91.Text = Math2NameTextBox.Text & " (" & "Math 2" & ")"
        ToolStripMenuItem92.Text = Math3NameTextBox.Text & " (" & "Math 3" & ")"
        ToolStripMenuItem93.Text = Math4NameTextBox.Text & " (" & "Math 4" & ")"
        ToolStripMenuItem94.Text = Math5NameTextBox.Text & " (" & "Math 5" & ")"
        ToolStripMenuItem95.Text = Math6NameTextBox.Text & " (" & "Math 6" & ")"
    End Sub

    ''' <summary>
    ''' Same caption refresh as the handler above, but for six groups of ten items under
    ''' ToolStripMenuItem38. Each group lists Analog 1–4 then Math 1–6, in that order.
    ''' </summary>
    Private Sub ToolStripMenuItem38_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem38.Click
        ToolStripMenuItem156.Text = TextBoxAnalogName1.Text & " (" & "Analog 1" & ")"
        ToolStripMenuItem157.Text = TextBoxAnalogName2.Text & " (" & "Analog 2" & ")"
        ToolStripMenuItem158.Text = TextBoxAnalogName3.Text & " (" & "Analog 3" & ")"
        ToolStripMenuItem159.Text = TextBoxAnalogName4.Text & " (" & "Analog 4" & ")"
        ToolStripMenuItem160.Text = Math1NameTextBox.Text & " (" & "Math 1" & ")"
        ToolStripMenuItem161.Text = Math2NameTextBox.Text & " (" & "Math 2" & ")"
        ToolStripMenuItem162.Text = Math3NameTextBox.Text & " (" & "Math 3" & ")"
        ToolStripMenuItem163.Text = Math4NameTextBox.Text & " (" & "Math 4" & ")"
        ToolStripMenuItem164.Text = Math5NameTextBox.Text & " (" & "Math 5" & ")"
        ToolStripMenuItem165.Text = Math6NameTextBox.Text & " (" & "Math 6" & ")"
        ' Item numbers in this and the following groups jump around. A new channel or group means
        ' adding one line per item here and in the handler above.
        ToolStripMenuItem27.Text = TextBoxAnalogName1.Text & " (" & "Analog 1" & ")"
        ToolStripMenuItem28.Text = TextBoxAnalogName2.Text & " (" & "Analog 2" & ")"
        ToolStripMenuItem29.Text = TextBoxAnalogName3.Text & " (" & "Analog 3" & ")"
        ToolStripMenuItem30.Text = TextBoxAnalogName4.Text & " (" & "Analog 4" & ")"
        ToolStripMenuItem31.Text = Math1NameTextBox.Text & " (" & "Math 1" & ")"
        ToolStripMenuItem32.Text = Math2NameTextBox.Text & " (" & "Math 2" & ")"
        ToolStripMenuItem33.Text = Math3NameTextBox.Text & " (" & "Math 3" & ")"
        ToolStripMenuItem34.Text = Math4NameTextBox.Text & " (" & "Math 4" & ")"
        ToolStripMenuItem35.Text = Math5NameTextBox.Text & " (" & "Math 5" & ")"
        ToolStripMenuItem99.Text = Math6NameTextBox.Text & " (" & "Math 6" & ")"
        ToolStripMenuItem53.Text = TextBoxAnalogName1.Text & " (" & "Analog 1" & ")"
        ToolStripMenuItem54.Text = TextBoxAnalogName2.Text & " (" & "Analog 2" & ")"
        ToolStripMenuItem55.Text = TextBoxAnalogName3.Text & " (" & "Analog 3" & ")"
        ToolStripMenuItem70.Text = TextBoxAnalogName4.Text & " (" & "Analog 4" & ")"
        ToolStripMenuItem71.Text = Math1NameTextBox.Text & " (" & "Math 1" & ")"
        ToolStripMenuItem72.Text = Math2NameTextBox.Text & " (" & "Math 2" & ")"
        ToolStripMenuItem87.Text = Math3NameTextBox.Text & " (" & "Math 3" & ")"
        ToolStripMenuItem88.Text = Math4NameTextBox.Text & " (" & "Math 4" & ")"
        ToolStripMenuItem89.Text = Math5NameTextBox.Text & " (" & "Math 5" & ")"
        ToolStripMenuItem103.Text = Math6NameTextBox.Text & " (" & "Math 6" & ")"
        ToolStripMenuItem108.Text = TextBoxAnalogName1.Text & " (" & "Analog 1" & ")"
        ToolStripMenuItem109.Text = TextBoxAnalogName2.Text & " (" & "Analog 2" & ")"
        ToolStripMenuItem110.Text = TextBoxAnalogName3.Text & " (" & "Analog 3" & ")"
        ToolStripMenuItem111.Text = TextBoxAnalogName4.Text & " (" & "Analog 4" & ")"
        ToolStripMenuItem112.Text = Math1NameTextBox.Text & " (" & "Math 1" & ")"
        ToolStripMenuItem113.Text = Math2NameTextBox.Text & " (" & "Math 2" & ")"
        ToolStripMenuItem114.Text = Math3NameTextBox.Text & " (" & "Math 3" & ")"
        ToolStripMenuItem115.Text = Math4NameTextBox.Text & " (" & "Math 4" & ")"
        ToolStripMenuItem116.Text = Math5NameTextBox.Text & " (" & "Math 5" & ")"
        ToolStripMenuItem117.Text = Math6NameTextBox.Text & " (" & "Math 6" & ")"
        ToolStripMenuItem122.Text = TextBoxAnalogName1.Text & " (" & "Analog 1" & ")"
        ToolStripMenuItem123.Text = TextBoxAnalogName2.Text & " (" & "Analog 2" & ")"
        ToolStripMenuItem124.Text = TextBoxAnalogName3.Text & " (" & "Analog 3" & ")"
        ToolStripMenuItem125.Text = TextBoxAnalogName4.Text & " (" & "Analog 4" & ")"
        ToolStripMenuItem126.Text = Math1NameTextBox.Text & " (" & "Math 1" & ")"
        ToolStripMenuItem127.Text = Math2NameTextBox.Text & " (" & "Math 2" & ")"
        ToolStripMenuItem128.Text = Math3NameTextBox.Text & " (" & "Math 3" & ")"
        ToolStripMenuItem129.Text = Math4NameTextBox.Text & " (" & "Math 4" & ")"
        ToolStripMenuItem130.Text = Math5NameTextBox.Text & " (" & "Math 5" & ")"
        ToolStripMenuItem131.Text = Math6NameTextBox.Text & " (" & "Math 6" & ")"
        ToolStripMenuItem136.Text = TextBoxAnalogName1.Text & " (" & "Analog 1" & ")"
        ToolStripMenuItem137.Text = TextBoxAnalogName2.Text & " (" & "Analog 2" & ")"
        ToolStripMenuItem138.Text = TextBoxAnalogName3.Text & " (" & "Analog 3" & ")"
        ToolStripMenuItem139.Text = TextBoxAnalogName4.Text & " (" & "Analog 4" & ")"
        ToolStripMenuItem140.Text = Math1NameTextBox.Text & " (" & "Math 1" & ")"
        ToolStripMenuItem141.Text = Math2NameTextBox.Text & " (" & "Math 2" & ")"
        ToolStripMenuItem142.Text = Math3NameTextBox.Text & " (" & "Math 3" & ")"
        ToolStripMenuItem143.Text = Math4NameTextBox.Text & " (" & "Math 4" & ")"
        ToolStripMenuItem144.Text = Math5NameTextBox.Text & " (" & "Math 5" & ")"
        ToolStripMenuItem145.Text = Math6NameTextBox.Text & " (" & "Math 6" & ")"
    End Sub

    Private Sub BootloaderToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BootloaderToolStripMenuItem.Click
        ' Switches to tab 0 before the dialog opens.
        Me.TabControl1.SelectedIndex = 0
        Dim SecureBoot As New SecureBoot
        ' ShowDialog blocks until the SecureBoot dialog closes. BootPage is shown only when that
        ' dialog returns OK; any other result skips it.
        If SecureBoot.ShowDialog = DialogResult.OK Then
            ' Show is modeless, so this handler returns while BootPage stays open.
            BootPage.Show()
        End If
        ' Called after either outcome, since a form shown with ShowDialog is hidden rather than
        ' disposed when it closes.
        SecureBoot.Dispose()
    End Sub

End Class
