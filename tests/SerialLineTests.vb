Imports LedTconFirmUp

''' <summary>
''' Jobs 2, 5, 6, 7 and 8 against the board stand-in, and the rules of the serial exchange.
''' </summary>
Public Class SerialLineTests
    <Fact>
    Public Sub PortChosenInTerminalIsTheOneAnExchangeOpens()
        Ui.Run(Sub()
                   Dim terminal = Ui.Forms.frmTerminal
                   terminal.Show()
                   ' The dead port chosen here becomes the one a new clsCommand uses.
                   terminal.cmbPort.Text = Environment.GetEnvironmentVariable("LEDTCON_DEAD")
                   terminal.btnSet.PerformClick()
                   Dim command As New clsCommand
                   Dim answer() As Byte = Nothing
                   ' A 50 ms wait and one try against the dead port end in a time-out.
                   Assert.False(command.SendCommand(New Byte() {&HA7, 1}, answer, 50, 1))
                   Assert.Equal("Time Out", command.Message)

                   ' After switching back to the live port, a register write and a read agree
                   ' again.
                   terminal.cmbPort.Text = Environment.GetEnvironmentVariable("LEDTCON_PORT")
                   terminal.btnSet.PerformClick()
                   clsRegister.Value(1) = &H5A
                   Assert.Equal(&H5A, clsRegister.Value(1))
                   terminal.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub BLProtocolSendsTypedHexAndShowsReply()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   ' Register &H20 holds &H3C, so reading it returns one data byte.
                   clsRegister.Value(&H20) = &H3C
                   Dim bl = Ui.Forms.frmBLProtocol
                   bl.Show()
                   bl.txtInf.Text = "A7 20"
                   bl.btnSend.PerformClick()
                   ' The reply is split into fields: status 00, a two-byte length of 1, and the
                   ' single byte 3C. The typed text stays as it was entered.
                   Assert.Equal("00", bl.txtPcbR.Text)
                   Assert.Equal("[00][01]", bl.txtLenR.Text)
                   Assert.Equal("3C", bl.txtInfR.Text)
                   Assert.Equal("A7 20", bl.txtInf.Text)
                   Assert.Equal("", bl.lblMessage.Text)

                   bl.txtInf.Text = "99"
                   bl.btnSend.PerformClick()
                   ' The unknown command byte 99 comes back with status 02 and the format-error
                   ' text.
                   Assert.Equal("02", bl.txtPcbR.Text)
                   Assert.Equal("Command Format Error", bl.lblMessage.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SPProtocolFramesWithChecksumAndShowsAnswer()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   Dim sp = Ui.Forms.frmSPProtocol
                   sp.Show()
                   sp.txtTxCI.Text = "05"
                   sp.txtTxData.Text = "01 02"
                   sp.btnSend.PerformClick()
                   ' The frame is CI, a two-byte length, the data and the checksum, 6 bytes in
                   ' all, so the length field counts the whole frame.
                   Assert.Equal("0006", sp.txtTxLen.Text)
                   ' The checksum is the two's complement of the byte sum: 05 + 00 + 06 + 01 + 02
                   ' = &H0E, and &H100 - &H0E = &HF2.
                   Assert.Equal("F2", sp.txtTxCS.Text)
                   ' The answer shown is the same frame that was sent.
                   Assert.Equal("05 00 06 01 02 F2", sp.txtRxData.Text)

                   ' A second send while the first awaits its reply is refused as locked.
                   Ui.UsePort(Environment.GetEnvironmentVariable("LEDTCON_DEAD"))
                   ' A 500 ms wait on the dead port keeps the first send busy long enough for the
                   ' 100 ms timer's nested send.
                   sp.txtWaitTime.Text = "500"
                   Dim nested As frmSPProtocol.ErrorCode = frmSPProtocol.ErrorCode.Normal
                   Dim again As New Timer With {.Interval = 100}
                   AddHandler again.Tick, Sub()
                                              again.Stop()
                                              nested = sp.SendAndReceiveData(5, New Byte() {1}, Nothing)
                                          End Sub
                   again.Start()
                   sp.btnSend.PerformClick()
                   ' The nested SendAndReceiveData is refused with Locked while the click's send
                   ' is still waiting.
                   Assert.Equal(frmSPProtocol.ErrorCode.Locked, nested)
                   ' The wait time is put back to 100 ms.
                   sp.txtWaitTime.Text = "100"
               End Sub)
    End Sub

    <Fact>
    Public Sub ScriptRunsOnceFromFileAndLoopsUntilStop()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   Dim script = Ui.Forms.frmScript
                   script.Show()
                   ' Three script lines: a send that writes &H11 to register &H21, wait 10, then a
                   ' send that writes &H22 to register &H22.
                   script.txtScript.Text = "send A7 21 11" & vbCrLf & "wait 10" & vbCrLf & "send A7 22 22"
                   script.btnExec.PerformClick()
                   Assert.Equal(&H11, clsRegister.Value(&H21))
                   Assert.Equal(&H22, clsRegister.Value(&H22))

                   ' A zero wait, and two spaces between bytes.
                   script.txtScript.Text = "wait 0" & vbCrLf & "send A7 25  55"
                   ' Both wait 0 and the doubled space between bytes must be accepted.
                   script.btnExec.PerformClick()
                   Assert.Equal(&H55, clsRegister.Value(&H25))

                   Dim file = Ui.TempFile("script.txt")
                   ' An LF-only file; the text box must keep its text exactly, the LF included.
                   IO.File.WriteAllText(file, "send A7 23 33" & vbLf)
                   ' Loading from file also runs the script, as the register check that follows
                   ' shows.
                   Ui.Answering(Sub() script.btnFromFile.PerformClick(), file)
                   Assert.Equal(&H33, clsRegister.Value(&H23))
                   Assert.Equal("send A7 23 33" & vbLf, script.txtScript.Text)

                   ' A loop only ends on Stop: a timer clicks it while the loop runs.
                   script.txtScript.Text = "send A7 24 44" & vbCrLf & "wait 20"
                   ' The register is cleared first so that &H44 after the loop proves it ran at
                   ' least once.
                   clsRegister.Value(&H24) = 0
                   ' Stop is clicked 300 ms in, and btnLoop has to be enabled again once the loop
                   ' ends.
                   Dim stopper As New Timer With {.Interval = 300}
                   AddHandler stopper.Tick, Sub()
                                                stopper.Stop()
                                                script.btnStop.PerformClick()
                                            End Sub
                   stopper.Start()
                   script.btnLoop.PerformClick()
                   Assert.True(script.btnLoop.Enabled)
                   Assert.Equal(&H44, clsRegister.Value(&H24))
               End Sub)
    End Sub

    <Fact>
    Public Sub AutoTestShowsOkForOkAnswer()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   Dim auto = Ui.Forms.frmAutoTest
                   auto.Show()
                   auto.btnStartTest.PerformClick()
                   Assert.Equal("OK", auto.lblResultUnitTest.Text)
                   Assert.Equal("OK", auto.lblMessage.Text)

                   ' On the dead port, with a 1 ms wait set on the BL protocol form, the auto test
                   ' gets no data and shows NG.
                   Ui.UsePort(Environment.GetEnvironmentVariable("LEDTCON_DEAD"))
                   Ui.Forms.frmBLProtocol.txtWaitTime.Text = "1"
                   auto.btnStartTest.PerformClick()
                   Assert.Equal("NG", auto.lblResultUnitTest.Text)
                   Assert.Equal("データ取得できません", auto.lblMessage.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub HexAndChecksumRules()
        ' Tokens are space-separated, and longer ones are split into pairs from the left, so "1
        ' A2B" gives 01, A2, 0B.
        Assert.Equal(New Byte() {1, &HA2, &HB}, clsCommon.BytesFromStringHex("1 A2B"))
        ' Non-hex text gives Nothing rather than a partial array.
        Assert.Null(clsCommon.BytesFromStringHex("xyz"))
        ' Each byte is two uppercase digits, joined by single spaces. Empty input gives an empty
        ' string.
        Assert.Equal("0A FF", clsCommon.StringHexFromBytes(New Byte() {&HA, &HFF}))
        Assert.Equal("", clsCommon.StringHexFromBytes(New Byte() {}))
        ' The checksum is the two's complement of the byte sum. 1 + 2 = 3 gives &HFD, and &H80 +
        ' &H80 = &H100 wraps to 0, giving 0.
        Assert.Equal(&HFD, clsCommon.CalcChecksum(New Byte() {1, 2}))
        Assert.Equal(0, clsCommon.CalcChecksum(New Byte() {&H80, &H80}))
    End Sub

    <Fact>
    Public Sub ResponseChecks()
        Ui.Run(Sub()
                   Dim bl = Ui.Forms.frmBLProtocol
                   ' CheckResponse is private, so it is reached through reflection on the
                   ' frmBLProtocol instance from Ui.Forms.
                   Dim check = GetType(frmBLProtocol).GetMethod("CheckResponse", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                   Dim result = Function(reply() As Byte) CType(check.Invoke(bl, New Object() {reply}), frmBLProtocol.ErrorCode)
                   ' The reply layout as tested is &H11, a status byte, a two-byte length, the
                   ' data, then an EDC equal to the XOR of all preceding bytes, here &H11 Xor 1
                   ' Xor &H3C.
                   Assert.Equal(frmBLProtocol.ErrorCode.Normal, result(New Byte() {&H11, 0, 0, 1, &H3C, &H11 Xor 1 Xor &H3C}))
                   ' A length of 0 with no EDC byte is a size error.
                   Assert.Equal(frmBLProtocol.ErrorCode.ResponseSizeEror, result(New Byte() {&H11, 0, 0, 0}))
                   ' A length of 2 with only one data byte before the last byte is a size error.
                   Assert.Equal(frmBLProtocol.ErrorCode.ResponseSizeEror, result(New Byte() {&H11, 0, 0, 2, &H3C, &H2E}))
                   ' The size is right but the EDC is 0 instead of &H11 Xor 1 Xor &H3C, so this is
                   ' a response EDC error.
                   Assert.Equal(frmBLProtocol.ErrorCode.ResponseEdcError, result(New Byte() {&H11, 0, 0, 1, &H3C, 0}))
                   ' Status 1 with a correct EDC (&H11 Xor 1 = &H10) maps to CommandEdcError, and
                   ' status 2 with EDC &H13 maps to CommandOtherError.
                   Assert.Equal(frmBLProtocol.ErrorCode.CommandEdcError, result(New Byte() {&H11, 1, 0, 0, &H10}))
                   Assert.Equal(frmBLProtocol.ErrorCode.CommandOtherError, result(New Byte() {&H11, 2, 0, 0, &H13}))
               End Sub)
    End Sub

    <Fact>
    Public Sub CommandRetriesAndChecksAnswers()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   Dim command As New clsCommand
                   Dim answer() As Byte = Nothing
                   ' A register read returns a reply whose size differs from the expected 2 bytes.
                   Assert.False(command.SendCommandAndCheckSize(New Byte() {&HA7, 1}, answer, 2))
                   Assert.Equal("サイズが一致しません", command.Message)

                   ' The three-byte set succeeds. With register &H25 then at 7, the two-byte form
                   ' fails with its message.
                   Assert.True(command.SendSettingCommand(New Byte() {&HA7, &H25, 0}, answer))
                   clsRegister.Value(&H25) = 7
                   Assert.False(command.SendSettingCommand(New Byte() {&HA7, &H25}, answer))
                   Assert.Equal("セットに失敗しました", command.Message)

                   ' A board that never answers: each of the TryCount attempts waits out its time.
                   Ui.UsePort(Environment.GetEnvironmentVariable("LEDTCON_DEAD"))
                   ' Three tries of 100 ms each must take at least 300 ms.
                   Dim watch = Diagnostics.Stopwatch.StartNew()
                   Assert.False(command.SendCommand(New Byte() {&HA7, 1}, answer, 100, 3))
                   Assert.True(watch.ElapsedMilliseconds >= 300)
                   Assert.Equal("Time Out", command.Message)
               End Sub)
    End Sub

    <Fact>
    Public Sub RegisterBitOnAndOff()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   clsRegister.Value(&H26) = &HF3
                   ' BitOff clears the mask bits: &HF3 And Not &H3 = &HF0.
                   clsRegister.BitOff(&H26, &H3)
                   Assert.Equal(&HF0, clsRegister.Value(&H26))
                   ' BitOn sets the mask bits: &HF0 Or &HC = &HFC.
                   clsRegister.BitOn(&H26, &HC)
                   Assert.Equal(&HFC, clsRegister.Value(&H26))
               End Sub)
    End Sub
End Class
