''' <summary>
''' Drives the bootloader page over the text-file bus, where each page readTimer tick takes one
''' burst of queued replies and every written frame lands in the file Bus returns. The first test
''' checks the exact frames of a flash, including a resent block. The second checks the secure-boot
''' gate, and that the main window's readTimer stops while the page holds the bus and restarts when
''' the page closes.
''' </summary>
Public Class BootTests

    <Fact>
    Public Sub FirmwareIsFlashedBlockByBlockAndAWrongEchoIsSentAgain()
        NewDataRoot()
        ' 8 bytes at 0x0000 on the first line, 4 bytes at 0x1000, the end.
        Dim hex = Path.Combine(Home, "firmware.hex")
        IO.File.WriteAllLines(hex, {":080000000102030405060708D4", ":04100000A1A2A3A4F2", ":00000001FF"})
        ' Seven replies, each its own burst because of the blank line after it; the fourth echoes
        ' 00 where the block holds 08.
        Dim tx = Bus("103 00 00 00 00 00 00 00 00", "",
                     "105 00 00 00 00 00 00 00 00", "",
                     "115 00 00 01 02 03 04", "",
                     "115 04 00 05 06 07 00", "",
                     "115 04 00 05 06 07 08", "",
                     "115 00 10 A1 A2 A3 A4", "",
                     "115 FC FF FF FF FF FF", "")
        Dim main = StartMain()
        Tick(main.ConnectTimer)
        ' The stub's frame queue is shared, so the main window's timer is stopped to leave every
        ' reply to the page.
        main.readTimer.Enabled = False
        Dim page = My.MyProject.Forms.BootPage
        Try
            page.Show()
            ChooseFile(hex)
            page.SelectFirmwareToWriteToolStripMenuItem.PerformClick()
            Assert.True(page.WriteFirmwareToolStripMenuItem.Enabled)

            page.WriteFirmwareToolStripMenuItem.PerformClick()
            ' One tick per burst: seven replies, seven ticks.
            For i = 1 To 7
                Tick(page.readTimer)
            Next
            ' Each block's address goes low byte first, so 0x1000 is 00 10; the block at 0x0004
            ' goes out twice because its first echo differed.
            Assert.Equal({"100 0D 7C A5 57 93 59 66 39",
                          "110 00 00 01 02 03 04",
                          "110 04 00 05 06 07 08",
                          "110 04 00 05 06 07 08",
                          "110 00 10 A1 A2 A3 A4",
                          "110 FC FF FF FF FF FF",
                          "130 33 0D DC E4 93 59 66 39"}, IO.File.ReadAllLines(tx))
            Assert.Equal(100, page.ProgressBar1.Value)
            Assert.Equal("  Status: Bootload finished", page.TextBoxStatus.Text)
            Assert.True(main.readTimer.Enabled)
        Finally
            page.Close()
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub SecureBootCancelKeepsTheBootloaderClosedAndOKOpensIt()
        NewDataRoot()
        Dim main = StartMain()
        Try
            WhenShown(Function(f) TypeOf f Is SecureBoot, Sub(f) DirectCast(f, SecureBoot).ButtonCancel.PerformClick())
            main.BootloaderToolStripMenuItem.PerformClick()
            Assert.False(Application.OpenForms.OfType(Of BootPage)().Any())

            WhenShown(Function(f) TypeOf f Is SecureBoot, Sub(f) DirectCast(f, SecureBoot).ButtonOK.PerformClick())
            main.BootloaderToolStripMenuItem.PerformClick()
            Dim page = My.MyProject.Forms.BootPage
            Assert.True(page.Visible)

            ' Closed while it waits for the controller, it hands the bus back to the main window.
            Dim hex = Path.Combine(Home, "firmware.hex")
            ' Only an extended-address record and the end record, with no data bytes.
            IO.File.WriteAllLines(hex, {":020000040000FA", ":00000001FF"})
            ChooseFile(hex)
            page.SelectFirmwareToWriteToolStripMenuItem.PerformClick()
            main.readTimer.Enabled = True
            page.WriteFirmwareToolStripMenuItem.PerformClick()
            Assert.False(main.readTimer.Enabled)
            page.Close()
            Assert.True(main.readTimer.Enabled)
        Finally
            main.Close()
        End Try
    End Sub
End Class
