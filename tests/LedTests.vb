Imports System.Reflection
Imports LedTconFirmUp

''' <summary>
''' Jobs 12, 13 and 14: LED control, LED unit correction and the monitor against the stand-in.
''' </summary>
Public Class LedTests
    ''' <summary>
    ''' Reads one byte of FPGA RAM 2 at the given bank and address: command AA, RAM 2, bank, address
    ''' and length 1, with no data after it so it is a read; the call must succeed and return
    ''' exactly one byte.
    ''' </summary>
    Private Shared Function Ram(ByVal bank As Byte, ByVal address As Byte) As Byte
        Dim answer() As Byte = Nothing
        Assert.True(New clsCommand().SendCommandAndCheckSize(New Byte() {&HAA, 2, bank, address, 1}, answer, 1))
        Return answer(0)
    End Function

    <Fact>
    Public Sub LedCtrlInitAndUpdateWriteRegisters()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   ' Each register the test checks is first set to &HEE, so a matching value
                   ' proves a button wrote it; 30 and 31 must still read &HEE after the plain
                   ' update below.
                   For Each address As Byte In {0, &H50, &H2B, &H35, &H30, &H31}
                       clsRegister.Value(address) = &HEE
                   Next
                   Dim ctrl = Ui.Forms.frmLedCtrl
                   ctrl.Show()
                   ctrl.btnLEDInit.PerformClick()
                   Assert.Equal({&HD, 1, 2, 1}, {clsRegister.Value(0), clsRegister.Value(&H50), clsRegister.Value(&H2B), clsRegister.Value(&H35)})

                   ctrl.btnLEDUpdate.PerformClick()
                   Assert.Equal(&H80, clsRegister.Value(&H14))
                   Assert.Equal(0, clsRegister.Value(&H15))
                   Assert.Equal(&HD4, clsRegister.Value(&H28))
                   Assert.Equal(&H81, clsRegister.Value(&H35))
                   Assert.Equal(&H1C, clsRegister.Value(2))
                   Assert.Equal(&HEE, clsRegister.Value(&H30))

                   ' Below 19 mA the second segment; "set area" writes the position registers.
                   ctrl.nudDcG.Value = 10
                   ctrl.tbxGsB.Text = "4095"
                   ctrl.rbnSetArea.Checked = True
                   ctrl.nudPosX.Value = 3
                   ctrl.nudPosY.Value = 2
                   ctrl.rbnXBsfPatB.Checked = True
                   ctrl.tbxBSFStep.Text = "2"
                   ctrl.btnLEDUpdate.PerformClick()
                   Assert.Equal(&H1E, clsRegister.Value(&H29))
                   ' The grey level 4095 is expected as 4095 × 8 = &H7FF8, with the high byte in
                   ' register 24 and the low byte in 25.
                   Assert.Equal({&H7F, &HF8}, {clsRegister.Value(&H24), clsRegister.Value(&H25)})
                   ' Position X 3 and Y 2 land as 2 and 1 in registers 30 and 31, one below the
                   ' spin boxes.
                   Assert.Equal({2, 1}, {clsRegister.Value(&H30), clsRegister.Value(&H31)})
                   Assert.Equal(&H5D, clsRegister.Value(2))
                   Assert.Equal(&H22, clsRegister.Value(&H3C))

                   ' 5 mA is past the Byte: the update stops with a message, closes the port and
                   ' gives the button back.
                   ctrl.nudDcG.Value = 5
                   Assert.Single(Ui.Answering(Sub() ctrl.btnLEDUpdate.PerformClick()))
                   Assert.False(Ui.Forms.frmTerminal.IsOpen)
                   Assert.True(ctrl.btnLEDUpdate.Enabled)

                   ' A port that cannot be opened: a message, and the button comes back.
                   Ui.UsePort(Ui.TempFile("no-port"))
                   Assert.Single(Ui.Answering(Sub() ctrl.btnLEDInit.PerformClick()))
                   Assert.True(ctrl.btnLEDInit.Enabled)
                   ctrl.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub LedUnitWritesAndReadsCorrectionRam()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   Dim unit = Ui.Forms.frmLedUnit
                   unit.Show()
                   ' m_Cell is private, so it is read by reflection; it is indexed (column, row),
                   ' so the selected column 2 and row 3 give cells(2, 3).
                   Dim cells = CType(GetType(frmLedUnit).GetField("m_Cell", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(unit), RichTextBox(,))

                   unit.nudUseCol.Value = 2
                   unit.nudUseRow.Value = 3
                   Assert.Equal(Color.Yellow, cells(2, 3).BackColor)
                   unit.nudR.Value = 100
                   unit.nudB.Value = 7
                   ' Column 2, row 3 maps to RAM address (2 - 1) × 16 + (3 - 1) = 18, and banks 0,
                   ' 1 and 2 hold R, G and B; G was not set here and reads 255.
                   Assert.Equal({100, 255, 7}, {Ram(0, 18), Ram(1, 18), Ram(2, 18)})
                   Assert.Equal("  (100,255,  7)", cells(2, 3).Text)

                   ' Panel size: columns 0..3 and rows 0..4 are white, the rest grey.
                   unit.nudColQty.Value = 3
                   unit.nudRowQty.Value = 4
                   Assert.Equal(Color.White, cells(3, 4).BackColor)
                   Assert.Equal(Color.LightGray, cells(4, 4).BackColor)
                   Assert.Equal(Color.LightGray, cells(3, 5).BackColor)
                   Assert.Equal(Color.Yellow, cells(2, 3).BackColor)

                   ' Read fills every cell from the RAM.
                   Dim answer() As Byte = Nothing
                   ' Column 6, row 16 gives address (6 - 1) × 16 + 16 - 1 = 95; 42 goes to bank 1,
                   ' the G bank, and the data byte after the length makes the command a write.
                   Assert.True(New clsCommand().SendCommandAndCheckSize(New Byte() {&HAA, 2, 1, (6 - 1) * 16 + 16 - 1, 1, 42}, answer, 1))
                   ' 55 overwrites R of the selected cell, so the read must replace the 100 that
                   ' was set through nudR.
                   Assert.True(New clsCommand().SendCommandAndCheckSize(New Byte() {&HAA, 2, 0, 18, 1, 55}, answer, 1))
                   unit.btnFpgaLucRamRead.PerformClick()
                   ' Characters 7 to 9 of the cell text are its middle field, the G value, as in "
                   ' (100,255,  7)".
                   Assert.Equal(42, CInt(cells(6, 16).Text.Substring(7, 3)))
                   Assert.Equal("  ( 55,255,  7)", cells(2, 3).Text)
                   ' Reading back also moves the selected cell's R value into nudR.
                   Assert.Equal(55, unit.nudR.Value)
                   unit.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub MonitorShowsSettingsAndReadings()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   clsRegister.Value(&H35) = &H81
                   clsRegister.Value(&H3F) = &HB6
                   clsRegister.Value(60) = &H96
                   clsRegister.Value(&HD) = &H4B
                   ' Registers 8, 9 and 10 each get 255, and the registers 32 above them get 200;
                   ' they serve one colour each, since zeroing 9 later takes the G on-ratio to
                   ' 0.00%.
                   For Each address As Byte In {8, 9, 10}
                       clsRegister.Value(address) = 255
                       clsRegister.Value(address + 32) = 200
                   Next
                   clsRegister.Value(51) = 255
                   clsRegister.Value(54) = 127

                   Dim monitor As New frmMonitor
                   monitor.Show()
                   Assert.Equal("ON (電力優先)", monitor.lblLimitFunction.Text)
                   Assert.Equal("ver.2.13.2", monitor.lblverFPGA.Text)
                   Assert.Equal({"B", "A", "4", "8"}, {monitor.lblBsfPatX.Text, monitor.lblBsfPatY.Text, monitor.lblBSFStep.Text, monitor.lblBSFItvl.Text})

                   clsRegister.Value(&H35) = 1
                   ' The label follows register 35 only after Update reads the registers again;
                   ' &H81 and 1 give the two different limit texts.
                   monitor.btnUpdate.PerformClick()
                   Ui.Pump(Function() monitor.lblLimitFunction.Text = "ON (輝度優先)")
                   Assert.Equal("ON (輝度優先)", monitor.lblLimitFunction.Text)

                   monitor.nudVR.Value = 3
                   monitor.nudVG.Value = 3
                   monitor.nudVB.Value = 3
                   monitor.nudLEDx.Value = 2
                   monitor.nudLEDy.Value = 1
                   ' Checking Start begins the readings with the values set above; the test waits
                   ' on the power label, then expects temperature, current and on-ratio to be
                   ' filled in as well.
                   monitor.chkStart.Checked = True
                   Ui.Pump(Function() monitor.lblPower.Text = "0.440(W)")
                   Assert.Equal("0.440(W)", monitor.lblPower.Text)
                   Assert.Equal("  50.0℃", monitor.lblMaxTemp.Text)
                   Assert.Equal("48.88(mA)", monitor.lblIledR.Text)
                   Assert.Equal("49.99%", monitor.lblOnRatioR.Text)

                   ' Registers 51 and 54 serve as LMT_PRE/PWM_TD_MAX and LMT_PWM/PWM_TD: with 51 at 0
                   ' the limit share and the on-ratio are capped at 1; a zero DAC gives no duty.
                   clsRegister.Value(51) = 0
                   clsRegister.Value(9) = 0
                   Ui.Pump(Function() monitor.lblOnRatioR.Text = "100.00%")
                   Assert.Equal("100.00%", monitor.lblOnRatioR.Text)
                   Ui.Pump(Function() monitor.lblOnRatioG.Text = "0.00%")
                   Assert.Equal("0.00%", monitor.lblOnRatioG.Text)
                   Assert.Equal("100.00%", monitor.lblLimitAfterPercent.Text)

                   ' The port named by LEDTCON_DEAD does not answer; while the readings run, the
                   ' failure must show only in lblStatus, with no message collected by
                   ' Ui.Answering.
                   Ui.UsePort(Environment.GetEnvironmentVariable("LEDTCON_DEAD"))
                   Assert.Empty(Ui.Answering(Sub() Ui.Pump(Function() monitor.lblStatus.Text = "通信ができません", 30)))
                   Assert.Equal("通信ができません", monitor.lblStatus.Text)
                   ' Start is cleared so the readings stop before the form closes.
                   monitor.chkStart.Checked = False
                   monitor.Close()

                   ' A board that does not answer at load: the timer still starts and reads the
                   ' settings once the board answers.
                   monitor = New frmMonitor
                   ' Showing the form with no answering board collects exactly one message, the
                   ' same status text as above.
                   Assert.Equal({"通信ができません"}, Ui.Answering(Sub() monitor.Show()))
                   Ui.UseBoard()
                   ' Pump returns whether the condition came true; the version label fills only
                   ' after the board answers again.
                   Assert.True(Ui.Pump(Function() monitor.lblverFPGA.Text = "ver.2.13.2"))
                   monitor.Close()
               End Sub)
    End Sub
End Class
