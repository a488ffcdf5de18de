' Reprograms a device's flash over CAN from an Intel HEX file, all driven by this form. Choosing a
' file parses its data records into a 64 KB image, and writing sends a request frame on &H100 and
' starts readTimer. Each tick reads every pending frame: &H103 and &H105 advance statusBoot, and
' in state 3 each &H115 echo either moves writeFlash to the next four-byte chunk or resends the
' same chunk. Past the top of the image, exitBoot sends the closing frame. It then gives polling
' back to Main.readTimer, which stays off from the write request until then or until the form
' closes.
Imports Peak.Can.Basic
Imports System.IO

Public Class BootPage
    Dim m_Baudrate As Integer = 28 '500Kbit
    Dim m_PcanHandle As Integer = 81
    Dim m_HwType As Integer = 1 'PEAK-USB


    ''' <summary>
    ''' Holds one entry per 16-bit address as the decimal text of a byte; "255" marks erased flash,
    ''' and writeFlash skips groups of four such entries.
    ''' </summary>
    Dim programCode(65535) As String
    Dim statusBoot As Integer = 0
    '0  : Select firmware
    '1  : Firmware selected
    '2  : Boot requested
    '21 : Boot aknowledged   
    '3  : Boot process
    '4  : Success => The firmware should be reset

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub SelectFirmwareToWriteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectFirmwareToWriteToolStripMenuItem.Click
        ' A new file is refused while writing (state 3), so the image being sent is never replaced
        ' mid-transfer.
        If statusBoot = 3 Then Exit Sub
        Dim dlg As OpenFileDialog = New OpenFileDialog
        dlg.Filter = "Selvilia Firmware|*.HEX"
        dlg.Title = "Select a new firmware"
        If dlg.ShowDialog() = DialogResult.OK Then
            Using streamReader As StreamReader = New StreamReader(dlg.FileName)
                If dlg.FileName.Length > 40 Then
                    TextBoxFirmware.Text = "  Firmware: ..." + dlg.FileName.Substring(dlg.FileName.Length - 40, 40)
                Else
                    TextBoxFirmware.Text = "  Firmware: " + dlg.FileName
                End If

                Dim count As Integer
                Dim cmdLine As String = ""
                Dim adresse As Integer = 0

                ' Resets the whole image to erased, so bytes from an earlier file don't remain.
                For count = 0 To 65535
                    programCode(count) = "255"  'empty flash
                Next

                While Not streamReader.EndOfStream
                    cmdLine = streamReader.ReadLine()
                    'Explode I8H file (standard format) to array
                    If cmdLine.Substring(7, 2) = "01" Or cmdLine.Substring(7, 2) = "02" Then
                        Exit While
                    ElseIf cmdLine.Substring(7, 2) = "00" Then
                        ' The byte count is at chars 1-2, the address at chars 3-6, and the data
                        ' starts at char 9. For example, ":10010000..." loads 16 bytes from
                        ' &H0100.
                        Dim numOctets As Integer = Convert.ToInt32(cmdLine.Substring(1, 2), 16)
                        adresse = Convert.ToInt32(cmdLine.Substring(3, 4), 16)
                        For count = 1 To numOctets
                            ' The Integer is stored as decimal text, so the later "255" tests and
                            ' Convert.ToByte both work on strings.
                            programCode(adresse) = Convert.ToInt32(cmdLine.Substring(7 + 2 * count, 2), 16)
                            adresse += 1
                        Next count
                    End If
                End While
                statusBoot = 1
                updateStatus()
                WriteFirmwareToolStripMenuItem.Enabled = True
            End Using
        End If

    End Sub

    Private Sub WriteFirmwareToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WriteFirmwareToolStripMenuItem.Click
        Dim msg As New TPCANMsg()
        msg.DATA = New Byte(7) {}
        msg.ID = &H100
        msg.LEN = 8
        msg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
        msg.DATA(0) = &HD
        msg.DATA(1) = &H7C
        msg.DATA(2) = &HA5
        msg.DATA(3) = &H57
        msg.DATA(4) = &H93
        msg.DATA(5) = &H59
        msg.DATA(6) = &H66
        msg.DATA(7) = &H39
        PCANBasic.Write(m_PcanHandle, msg)
        statusBoot = 2
        updateStatus()
        readTimer.Enabled = True
        Main.readTimer.Enabled = False
    End Sub

    Private Sub readTimer_Tick(sender As Object, e As EventArgs) Handles readTimer.Tick

        Dim TPCANMsgVar As New TPCANMsg()
        Dim TimestampVar As TPCANTimestamp

        ' Reads frames until Read returns anything but OK, so each tick empties the receive queue.
        While PCANBasic.Read(m_PcanHandle, TPCANMsgVar, TimestampVar) = TPCANStatus.PCAN_ERROR_OK

            If TPCANMsgVar.ID = &H103 And statusBoot = 2 Then
                statusBoot = 21
                updateStatus()
            End If

            ' &H105 starts writing even if &H103 never came. Polling drops to 10 ms, and the first
            ' chunk starts at address 0.
            If TPCANMsgVar.ID = &H105 And (statusBoot = 2 Or statusBoot = 21) Then
                statusBoot = 3
                updateStatus()
                WriteFirmwareToolStripMenuItem.Enabled = False
                readTimer.Interval = 10
                writeFlash(0)
            End If

            If TPCANMsgVar.ID = &H115 And statusBoot = 3 Then
                ' The echoed address is little-endian in DATA(0..1), with the written bytes in
                ' DATA(2..5). For example, DATA(0)=&H10 and DATA(1)=&H02 give 528.
                If TPCANMsgVar.DATA(1) * 256 + TPCANMsgVar.DATA(0) < 65529 Then
                    ' If all four echoed bytes match the image, the next chunk starts at
                    ' address+4; otherwise the same chunk is resent.
                    If TPCANMsgVar.DATA(2) = Convert.ToByte(programCode(TPCANMsgVar.DATA(1) * 256 + TPCANMsgVar.DATA(0))) And TPCANMsgVar.DATA(3) = Convert.ToByte(programCode(TPCANMsgVar.DATA(1) * 256 + TPCANMsgVar.DATA(0) + 1)) And TPCANMsgVar.DATA(4) = Convert.ToByte(programCode(TPCANMsgVar.DATA(1) * 256 + TPCANMsgVar.DATA(0) + 2)) And TPCANMsgVar.DATA(5) = Convert.ToByte(programCode(TPCANMsgVar.DATA(1) * 256 + TPCANMsgVar.DATA(0) + 3)) Then
                        writeFlash(TPCANMsgVar.DATA(1) * 256 + TPCANMsgVar.DATA(0) + 4)
                    Else
                        writeFlash(TPCANMsgVar.DATA(1) * 256 + TPCANMsgVar.DATA(0))
                    End If
                    ' Progress uses only the high address byte: DATA(1)=128 gives 128/2.56 = 50.
                    ProgressBar1.Value = TPCANMsgVar.DATA(1) / 2.56
                Else
                    ProgressBar1.Value = 100
                    exitBoot()
                End If
            End If
        End While

    End Sub

    Private Sub writeFlash(ByVal Adresse As Integer)
        ' Skips fully erased four-byte groups. Counting from 0 it stops at 65532, so a final
        ' erased chunk is still sent, and its echo (≥65529) triggers exitBoot.
        While (programCode(Adresse) = "255" And programCode(Adresse + 1) = "255" And programCode(Adresse + 2) = "255" And programCode(Adresse + 3) = "255") And Adresse < 65529
            Adresse += 4
        End While
        Dim msg As New TPCANMsg()
        msg.DATA = New Byte(7) {}
        msg.ID = &H110
        msg.LEN = 6
        msg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
        ' Splits the address into low and high bytes, matching the echo layout: 528 gives 16 and
        ' 2.
        msg.DATA(0) = Adresse - Int(Adresse / 256) * 256
        msg.DATA(1) = Int(Adresse / 256)
        msg.DATA(2) = Convert.ToByte(programCode(Adresse))
        msg.DATA(3) = Convert.ToByte(programCode(Adresse + 1))
        msg.DATA(4) = Convert.ToByte(programCode(Adresse + 2))
        msg.DATA(5) = Convert.ToByte(programCode(Adresse + 3))
        PCANBasic.Write(m_PcanHandle, msg)
    End Sub

    ''' <summary>
    ''' Sends the fixed &amp;H130 frame and sets state 4. It also restores the 500 ms interval so
    ''' the next boot starts with slow polling, and re-enables Main.readTimer.
    ''' </summary>
    Private Sub exitBoot()
        Dim msg As New TPCANMsg()
        msg.DATA = New Byte(7) {}
        msg.ID = &H130
        msg.LEN = 8
        msg.MSGTYPE = TPCANMessageType.PCAN_MESSAGE_STANDARD
        msg.DATA(0) = &H33
        msg.DATA(1) = &HD
        msg.DATA(2) = &HDC
        msg.DATA(3) = &HE4
        msg.DATA(4) = &H93
        msg.DATA(5) = &H59
        msg.DATA(6) = &H66
        msg.DATA(7) = &H39
        PCANBasic.Write(m_PcanHandle, msg)
        statusBoot = 4
        updateStatus()
        readTimer.Enabled = False
        readTimer.Interval = 500
        Main.readTimer.Enabled = True
    End Sub

    Private Sub BootPage_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Hands polling back only if this form still has it; after exitBoot, Main's timer is
        ' already running.
        If readTimer.Enabled Then
            readTimer.Enabled = False
            Main.readTimer.Enabled = True
        End If
    End Sub

    Private Sub updateStatus()
        ' Any code not listed leaves the status text unchanged.
        Select Case statusBoot
            Case 0 : TextBoxStatus.Text = "  Status: Please select firmware"
            Case 1 : TextBoxStatus.Text = "  Status: Firmware selected, waiting write instruction"
            Case 2 : TextBoxStatus.Text = "  Status: Boot requested"
            Case 21 : TextBoxStatus.Text = "  Status: Boot accepted"
            Case 3 : TextBoxStatus.Text = "  Status: Writing memory - Do not disconnect !"
            Case 4 : TextBoxStatus.Text = "  Status: Bootload finished"
        End Select
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
