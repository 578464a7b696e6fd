Imports System.Linq
Imports LedTconFirmUp

''' <summary>
''' Jobs 3, 4, 9, 10 and 11: firmware update and the memory tools against the board stand-in.
''' </summary>
Public Class MemoryToolTests
    ''' <summary>
    ''' Flash block size in bytes. The images here span blocks 0 to &amp;H2F, which is 48 blocks or
    ''' 98304 bytes, and 98304 is 384 times 256.
    ''' </summary>
    Private Const BLOCK As Integer = 2048

    ''' <summary>
    ''' A firmware image for chip id 03 (blocks 0 to 2F), with block 5 left all FF.
    ''' </summary>
    Private Shared Function Image(ByVal seed As Integer) As Byte()
        ' An upper bound of 48 * 2048 - 1 = 98303 gives a 98304-byte array covering blocks 0 to
        ' &H2F.
        Dim data((&H2F + 1) * BLOCK - 1) As Byte
        ' A fixed seed gives the same bytes on every run. The two tests use seeds 1 and 2, so
        ' their images differ.
        Call New Random(seed).NextBytes(data)
        ' Block 5 runs from byte 10240 to byte 12287, and those 2048 bytes are set to FF after the
        ' random fill.
        For i As Integer = 5 * BLOCK To 6 * BLOCK - 1
            data(i) = &HFF
        Next
        Return data
    End Function

    ''' <summary>
    ''' Answers what body shows, as Ui.Answering does, while the stand-in reports chip id 09, which
    ''' no table holds.
    ''' </summary>
    Private Shared Function WithUnknownChip(ByVal body As Action, ByVal file As String) As List(Of String)
        ' The file named by LEDTCON_READINGS is overwritten with the single chip line, which
        ' replaces whatever readings it held before.
        Dim readings = Environment.GetEnvironmentVariable("LEDTCON_READINGS")
        IO.File.WriteAllText(readings, "CHIP 0 9")
        Try
            Return Ui.Answering(body, file)
        Finally
            ' Finally removes the file even when Answering throws, so the chip line does not carry
            ' into later steps.
            IO.File.Delete(readings)
        End Try
    End Function

    ''' <summary>
    ''' Compares blocks 0 to &amp;H1D, the first 61440 bytes, and everything from block &amp;H20
    ''' (byte 65536) to the end of expected. Blocks &amp;H1E and &amp;H1F, bytes 61440 to 65535, are
    ''' not compared. The Take on flash cuts it to expected's length, so a larger buffer still
    ''' matches.
    ''' </summary>
    Private Shared Sub AssertProgramAreas(ByVal expected() As Byte, ByVal flash() As Byte)
        Assert.Equal(expected.Take(&H1E * BLOCK), flash.Take(&H1E * BLOCK))
        Assert.Equal(expected.Skip(&H20 * BLOCK), flash.Skip(&H20 * BLOCK).Take(expected.Length - &H20 * BLOCK))
    End Sub

    <Fact>
    Public Sub MenuFirmwareUpdateWritesImage()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   Dim file = Ui.TempFile("firm.bin")
                   Dim data = Image(1)
                   IO.File.WriteAllBytes(file, data)
                   Dim menu As New frmMenu
                   menu.Show()
                   ' The update gets its image path from the dialog that is answered with file.
                   ' The returned messages are not checked here; the log text is.
                   Ui.Answering(Sub() menu.btnFirmUpdate.PerformClick(), file)
                   ' A successful run ends the log in TextBox1 with Complete! and a CRLF.
                   Assert.EndsWith("Complete!" & vbCrLf, menu.TextBox1.Text)

                   ' This buffer has the same 98304-byte size as the image, so the read covers
                   ' blocks 0 to &H2F.
                   Dim flash((&H2F + 1) * BLOCK - 1) As Byte
                   ' Reads straight through WriteFRM from block 0, not through a form, so the
                   ' comparison is against the flash content itself.
                   Assert.True(New WriteFRM().ReadBlockRom(0, flash, flash.Length))
                   AssertProgramAreas(data, flash)

                   ' A chip id outside the table ends in an error before anything is erased.
                   Assert.Equal({"Chip Id Error"}, WithUnknownChip(Sub() menu.btnFirmUpdate.PerformClick(), file))
                   ' The flash still holds image 1 after the same read and compare, so the
                   ' rejected update changed nothing.
                   Assert.True(New WriteFRM().ReadBlockRom(0, flash, flash.Length))
                   AssertProgramAreas(data, flash)

                   ' A file shorter than the program area ends in an error.
                   IO.File.WriteAllBytes(file, data.Take(&H10 * BLOCK).ToArray())
                   ' The file now holds only blocks 0 to &HF, which is 16 * 2048 = 32768 bytes.
                   Dim messages = Ui.Answering(Sub() menu.btnFirmUpdate.PerformClick(), file)
                   ' Lines ends with an empty entry after the final CRLF, so the predicate skips
                   ' blank lines to reach the last real log line.
                   Assert.StartsWith("ERROR:", menu.TextBox1.Lines.Last(Function(l) l <> ""))
                   ' Exactly one message box is expected alongside the logged error.
                   Assert.Single(messages)
                   menu.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FlashWriteAndReadBack()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   Dim file = Ui.TempFile("flash.bin")
                   Dim saved = Ui.TempFile("flash-read.bin")
                   ' Seed 2 differs from the menu test's seed 1, so a match here cannot come from
                   ' flash left over from that test.
                   Dim data = Image(2)
                   IO.File.WriteAllBytes(file, data)
                   ' Ui.Forms supplies one form instance, which is used for both the write and the
                   ' read.
                   Dim flash = Ui.Forms.frmFlash
                   flash.Show()
                   ' An empty list means the write showed no message box; its open dialog is
                   ' answered with file.
                   Assert.Empty(Ui.Answering(Sub() flash.btnStartFlashWrite.PerformClick(), file))
                   ' The read-back's save dialog is answered with saved.
                   Assert.Empty(Ui.Answering(Sub() flash.btnStartFlashRead.PerformClick(), saved))
                   Dim read = IO.File.ReadAllBytes(saved)
                   ' The saved file must be the full 48 blocks, 98304 bytes, even though blocks
                   ' &H1E and &H1F are left out of the content check.
                   Assert.Equal((&H2F + 1) * BLOCK, read.Length)
                   AssertProgramAreas(data, read)

                   ' Cancelling a second read-back's save leaves the earlier file as it was.
                   IO.File.WriteAllBytes(saved, {1})
                   ' No path is passed, so the save dialog is not answered with a file. The file
                   ' must then still hold the single byte 1 written just before.
                   Assert.Empty(Ui.Answering(Sub() flash.btnStartFlashRead.PerformClick()))
                   Assert.Equal({CByte(1)}, IO.File.ReadAllBytes(saved))

                   ' A chip id outside the table stops the write before anything is erased.
                   Assert.Equal({"対応していないデバイスです"}, WithUnknownChip(Sub() flash.btnStartFlashWrite.PerformClick(), file))
                   ' The read buffer is reused at its 98304-byte length to check that the flash
                   ' still holds image 2.
                   Assert.True(New WriteFRM().ReadBlockRom(0, read, read.Length))
                   AssertProgramAreas(data, read)
               End Sub)
    End Sub

    <Fact>
    Public Sub BlockSizesMustBeMultiplesOf256()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   Dim writer As New WriteFRM
                   ' 300 bytes is one 256-byte unit plus 44, so it is not a multiple of 256.
                   Dim data(299) As Byte
                   ' ok starts as True, so Assert.False shows that the call itself returned False.
                   Dim ok As Boolean = True
                   ' The lambda sets ok through the closure, because Answering takes an Action and
                   ' returns only the messages.
                   Dim messages = Ui.Answering(Sub() ok = writer.WriteBlockRom(0, data, 0, 300))
                   Assert.False(ok)
                   Assert.Equal({"Data Size Error"}, messages)
                   ' Reading follows the same size rule and gives the same message.
                   messages = Ui.Answering(Sub() ok = writer.ReadBlockRom(0, data, 300))
                   Assert.False(ok)
                   Assert.Equal({"Data Size Error"}, messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub E2promWriteReadAndStop()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   Dim file = Ui.TempFile("e2prom.bin")
                   Dim saved = Ui.TempFile("e2prom-read.bin")
                   ' Bytes 1 to 70 make a file shorter than the address range written below.
                   Dim data = Enumerable.Range(1, 70).Select(Function(i) CByte(i)).ToArray()
                   IO.File.WriteAllBytes(file, data)
                   Dim e2prom = Ui.Forms.frmE2PROM
                   e2prom.Show()
                   ' The range 0100 to 01C7 inclusive is &H1C7 - &H100 + 1 = 200 bytes.
                   e2prom.txtStartAddr.Text = "0100"
                   e2prom.txtStopAddr.Text = "01C7"
                   Assert.Empty(Ui.Answering(Sub() e2prom.btnStartWrite.PerformClick(), file))
                   Assert.Empty(Ui.Answering(Sub() e2prom.btnStartRead.PerformClick(), saved))
                   ' The 200-byte read-back is the 70 file bytes followed by 130 bytes of FF, so
                   ' addresses past the file's end read as FF.
                   Dim expected = data.Concat(Enumerable.Repeat(CByte(&HFF), 130)).ToArray()
                   Assert.Equal(expected, IO.File.ReadAllBytes(saved))

                   ' Stop during a long read ends it with its message and saves nothing.
                   e2prom.txtStartAddr.Text = "0000"
                   ' The range 0000 to FFFF is 65536 bytes, enough that the stop click 300 ms in
                   ' lands during the read.
                   e2prom.txtStopAddr.Text = "FFFF"
                   Dim stopped = Ui.TempFile("e2prom-stopped.bin")
                   ' ClickLater starts the read and then stops it. The save dialog, if shown,
                   ' would be answered with stopped.
                   Dim messages = Ui.Answering(Sub() ClickLater(e2prom.btnStop, e2prom.btnStartRead), stopped)
                   Assert.Equal({"処理を中止しました"}, messages)
                   ' Nothing is saved, so the answered path must not exist.
                   Assert.False(IO.File.Exists(stopped))

                   ' An address that is not hex ends either transfer with a message, and both
                   ' buttons come back.
                   e2prom.txtStartAddr.Text = "x"
                   ' Each transfer must show exactly one message for the bad start address.
                   Assert.Single(Ui.Answering(Sub() e2prom.btnStartRead.PerformClick()))
                   Assert.Single(Ui.Answering(Sub() e2prom.btnStartWrite.PerformClick()))
                   ' Both buttons must be enabled again after the two failed starts.
                   Assert.True(e2prom.btnStartRead.Enabled AndAlso e2prom.btnStartWrite.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub EpcsWriteThenRead()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   Dim file = Ui.TempFile("epcs.rpd")
                   Dim saved = Ui.TempFile("epcs-read.rpd")
                   ' 1000 bytes of FF, in which indexes 300 to 700 (401 bytes) are then set from
                   ' their own index.
                   Dim data = Enumerable.Repeat(CByte(&HFF), 1000).ToArray()
                   For i As Integer = 300 To 700
                       ' This keeps the low byte of the index: 300 gives 44 and 700 gives 188.
                       data(i) = CByte(i And &HFF)
                   Next
                   IO.File.WriteAllBytes(file, data)
                   Dim epcs = Ui.Forms.frmEpcs
                   epcs.Show()
                   Assert.Empty(Ui.Answering(Sub() epcs.btnStartWrite.PerformClick(), file))
                   Assert.Empty(Ui.Answering(Sub() epcs.btnStartRead.PerformClick(), saved))
                   ' The read-back is 128 KiB, 131072 bytes: the 1000 file bytes followed by
                   ' 130072 bytes of FF.
                   Dim expected = data.Concat(Enumerable.Repeat(CByte(&HFF), 128 * 1024 - 1000)).ToArray()
                   Assert.Equal(expected, IO.File.ReadAllBytes(saved))
               End Sub)
    End Sub

    <Fact>
    Public Sub IrisRomWriteReadAndStop()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   Dim file = Ui.TempFile("iris.bin")
                   Dim saved = Ui.TempFile("iris-read.bin")
                   ' A full 131072-byte image, random with seed 3, with its first 1024 bytes set
                   ' to FF.
                   Dim data(128 * 1024 - 1) As Byte
                   Call New Random(3).NextBytes(data)
                   For i As Integer = 0 To 1023
                       data(i) = &HFF
                   Next
                   IO.File.WriteAllBytes(file, data)
                   Dim iris = Ui.Forms.frmIrisRom
                   iris.Show()
                   Assert.Empty(Ui.Answering(Sub() iris.btnStartIrisWrite.PerformClick(), file))
                   Assert.Empty(Ui.Answering(Sub() iris.btnStartIrisRead.PerformClick(), saved))
                   ' The file fills the whole 128 KiB, so the read-back must equal it byte for
                   ' byte, with no FF padding.
                   Assert.Equal(data, IO.File.ReadAllBytes(saved))

                   Dim stopped = Ui.TempFile("iris-stopped.bin")
                   ' The same stop pattern as the EEPROM test: the read started by the click is
                   ' stopped 300 ms in.
                   Dim messages = Ui.Answering(Sub() ClickLater(iris.btnStop, iris.btnStartIrisRead), stopped)
                   Assert.Equal({"処理を中止しました"}, messages)
                   Assert.False(IO.File.Exists(stopped))
               End Sub)
    End Sub

    ''' <summary>
    ''' Clicks start, and stop 300 ms later while start's transfer runs.
    ''' </summary>
    Private Shared Sub ClickLater(ByVal stopButton As Button, ByVal startButton As Button)
        ' A Windows Forms timer ticks through the UI message loop, so its stop click can only run
        ' while the start handler lets messages through.
        Dim stopper As New Timer With {.Interval = 300}
        AddHandler stopper.Tick, Sub()
                                     ' The timer is stopped first so the tick, and with it the
                                     ' stop click, happens once.
                                     stopper.Stop()
                                     stopButton.PerformClick()
                                 End Sub
        ' The timer is started before the start click because PerformClick returns only when the
        ' transfer's handler does.
        stopper.Start()
        startButton.PerformClick()
    End Sub
End Class
