Imports System.Linq
Imports System.Reflection
Imports LedTconFirmUp

''' <summary>
''' Job 17: the PD/TH check with its log, display modes and its two setting dialogs.
''' </summary>
Public Class PdThTests
    ''' <summary>
    ''' Lit LEDs read 100 and unlit ones 0 everywhere, thermistors 100, but for the cells named.
    ''' </summary>
    Private Shared Sub WriteReadings(ByVal ParamArray specials() As String)
        ' Cell ids are row * 100 + column over a 24 by 24 grid, giving 576 ids; for example, row
        ' 12 column 5 is 1205.
        Dim cells = Enumerable.Range(0, 24).SelectMany(Function(r) Enumerable.Range(0, 24).Select(Function(c) r * 100 + c))
        ' The specials come ahead of the defaults. The defaults are four lines per cell: R, G and
        ' B lit at 100, and the thermistor at 100.
        Dim lines = specials.Concat(cells.SelectMany(Function(i) {"R-ON " & i & " 100", "G-ON " & i & " 100", "B-ON " & i & " 100", "TH-OFF " & i & " 100"}))
        IO.File.WriteAllLines(Environment.GetEnvironmentVariable("LEDTCON_READINGS"), lines)
    End Sub

    Private Shared Sub SetLogFolder(ByVal folder As String)
        Dim setting = Ui.Forms.frmPdThSetting
        setting.Show()
        setting.txtLogFolder.Text = folder
        setting.btnOk.PerformClick()
    End Sub

    Private Shared Sub ShowDisplayMode(ByVal check As frmCheckPdTh, ByVal index As Integer)
        check.scbDisplayMode.Value = index
        ' Setting Value from code does not raise Scroll, so the private scbDisplayMode_Scroll
        ' handler is invoked directly with a ThumbPosition event for the same index.
        GetType(frmCheckPdTh).GetMethod("scbDisplayMode_Scroll", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(check, New Object() {check.scbDisplayMode, New ScrollEventArgs(ScrollEventType.ThumbPosition, index)})
    End Sub

    <Fact>
    Public Sub CheckMeasuresLogsLoadsAndJudges()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   ' The limits are PD open 29 and short 5, TH open 240 and short 15. The
                   ' judgements asserted below follow from these values.
                   Dim limits As New clsPdThSetting
                   limits.SetValue(clsPdThSetting.eKeys.PdOpenLimit, 29)
                   limits.SetValue(clsPdThSetting.eKeys.PdShortLimit, 5)
                   limits.SetValue(clsPdThSetting.eKeys.ThOpenLimit, 240)
                   limits.SetValue(clsPdThSetting.eKeys.ThShortLimit, 15)
                   clsRegister.Value(0) = 1
                   ' Register 8 starts at 0, so the later checks that bit &H80 is clear show the
                   ' bit comes back after a scan-off run.
                   clsRegister.Value(8) = 0
                   clsRegister.Value(&H3F) = &HB6
                   ' Special readings: R lit 20 at cell 0, G lit 4 at cell 3, thermistor 250 at
                   ' cell 1 and 10 at cell 2, and R scan-off 7 at cell 0.
                   WriteReadings("R-ON 0 20", "G-ON 3 4", "TH-OFF 1 250", "TH-OFF 2 10", "R-SCAN-OFF 0 7")

                   Dim setting = Ui.Forms.frmPdThSetting
                   setting.Show()
                   setting.txtLogFolder.Text = IO.Path.Combine(IO.Path.GetTempPath(), "ledtcon-tests", "missing")
                   ' A folder that does not exist is refused with one message.
                   Assert.Equal({"フォルダが存在しません"}, Ui.Answering(Sub() setting.btnOk.PerformClick()))
                   setting.Close()
                   Dim scanOnFolder = NewFolder("pdth-on")
                   SetLogFolder(scanOnFolder)

                   Dim check = Ui.Forms.frmCheckPdTh
                   check.Show()
                   Assert.Empty(Ui.Answering(Sub() check.btnMeas.PerformClick()))
                   Assert.Equal("PDチェック", check.lblDisplayMode.Text)
                   ' A difference at or below the short limit (5) is a short, not an open.
                   Assert.Equal({"OPEN", "OK", "SHRT"}, {check.dgvPdTh(1, 1).Value, check.dgvPdTh(2, 1).Value, check.dgvPdTh(4, 1).Value})
                   ' Single fails when there are zero logs or several, which is why each run
                   ' writes to a new folder.
                   Dim scanOnLog = IO.Directory.GetFiles(scanOnFolder, "PhotoDet_*.txt").Single()
                   Dim text = IO.File.ReadAllText(scanOnLog)
                   ' A scan-on run logs all eight ON and OFF modes, the thermistor included.
                   For Each mode In {"R-ON", "G-ON", "B-ON", "TH-ON", "R-OFF", "G-OFF", "B-OFF", "TH-OFF"}
                       Assert.Contains("MODE: " & mode & vbCrLf, text)
                   Next
                   Assert.Contains("SIZE: 48x24", text)
                   Assert.Contains("FPGA VER: 2.13.2", text)

                   ' Display modes: the TH check and the lit-unlit difference.
                   ShowDisplayMode(check, 1)
                   Assert.Equal("THチェック", check.lblDisplayMode.Text)
                   ' Grid row 1, column c+1 holds cell c. Thermistor 100 is OK, 250 is above the
                   ' open limit of 240, and 10 is below the short limit of 15.
                   Assert.Equal({"OK", "OPEN", "SHRT"}, {check.dgvPdTh(1, 1).Value, check.dgvPdTh(2, 1).Value, check.dgvPdTh(3, 1).Value})
                   ShowDisplayMode(check, 4)
                   Assert.Equal("R（点灯-消灯）", check.lblDisplayMode.Text)
                   ' R lit minus unlit gives 20 - 0 at cell 0 and 100 - 0 at cell 1.
                   Assert.Equal({"20", "100"}, {check.dgvPdTh(1, 1).Value, check.dgvPdTh(2, 1).Value})

                   ' New limits: a short limit above the open one, so a difference of 20 is a short.
                   ShowDisplayMode(check, 0)
                   ' The limit dialog is polled every 100 ms until it is visible, then given open
                   ' 10 and short 50 and confirmed. The assert after the click relies on that
                   ' having happened.
                   Dim dialog As New Timer With {.Interval = 100}
                   AddHandler dialog.Tick, Sub()
                                               Dim limit = Ui.Forms.frmPdThLimitSetting
                                               If Not limit.Visible Then Return
                                               dialog.Stop()
                                               limit.nudPdOpen.Value = 10
                                               limit.nudPdShrt.Value = 50
                                               limit.btnOk.PerformClick()
                                           End Sub
                   dialog.Start()
                   check.btnSetLimit.PerformClick()
                   ' With short 50 above open 10, cell 0's difference of 20 is SHRT and cell 1's
                   ' difference of 100 is OK.
                   Assert.Equal({"SHRT", "OK"}, {check.dgvPdTh(1, 1).Value, check.dgvPdTh(2, 1).Value})
                   ' The limits are put back to 29 and 5, so the reloaded scan-on log judges cell
                   ' 0 as OPEN again.
                   limits.SetValue(clsPdThSetting.eKeys.PdOpenLimit, 29)
                   limits.SetValue(clsPdThSetting.eKeys.PdShortLimit, 5)

                   ' Scan-off: only the SCAN-OFF modes and TH-OFF.
                   Dim scanOffFolder = NewFolder("pdth-off")
                   SetLogFolder(scanOffFolder)
                   ' Index 1 selects scan-off.
                   check.cmbScanMode.SelectedIndex = 1
                   Assert.Empty(Ui.Answering(Sub() check.btnMeas.PerformClick()))
                   Dim scanOffLog = IO.Directory.GetFiles(scanOffFolder, "PhotoDet_*.txt").Single()
                   text = IO.File.ReadAllText(scanOffLog)
                   Assert.Contains("MODE: R-SCAN-OFF", text)
                   Assert.DoesNotContain("MODE: R-ON", text)
                   Assert.Equal(1, check.cmbScanMode.SelectedIndex)
                   ShowDisplayMode(check, 1)
                   Assert.Equal("R (SCANなし)", check.lblDisplayMode.Text)
                   ' Scan-off R shows the raw reading 7 for cell 0.
                   Assert.Equal("7", check.dgvPdTh(1, 1).Value)
                   Assert.Equal(0, clsRegister.Value(8) And &H80)

                   ' Logs load back and choose their scan mode.
                   Assert.Empty(Ui.Answering(Sub() check.btnLoadData.PerformClick(), scanOnLog))
                   Assert.Equal(0, check.cmbScanMode.SelectedIndex)
                   Assert.Equal({"OPEN", "OK"}, {check.dgvPdTh(1, 1).Value, check.dgvPdTh(2, 1).Value})
                   Assert.Empty(Ui.Answering(Sub() check.btnLoadData.PerformClick(), scanOffLog))
                   Assert.Equal(1, check.cmbScanMode.SelectedIndex)

                   ' A line the board fails midway: scan and drive registers are given back.
                   WriteReadings("R-SCAN-OFF 1205 300", "G-ON 1205 300")
                   Assert.Equal({"通信エラーが発生しました"}, Ui.Answering(Sub() check.btnMeas.PerformClick()))
                   Assert.Equal(0, clsRegister.Value(8) And &H80)
                   ' Registers &H28 and &H6C are set before the scan-on failure, and &H28 must
                   ' read 11 again afterwards.
                   clsRegister.Value(&H28) = 11
                   clsRegister.Value(&H6C) = 70
                   check.cmbScanMode.SelectedIndex = 0
                   Assert.Equal({"通信エラーが発生しました"}, Ui.Answering(Sub() check.btnMeas.PerformClick()))
                   Assert.Equal(11, clsRegister.Value(&H28))
                   check.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub LogReadsBackWhatWasWritten()
        ' A 3-column, 2-row grid with versions and a start time, to be round-tripped through the
        ' log.
        Dim data As New clsPdThData With {.ColSize = 3, .RowSize = 2, .SubMVersion = "1.2.3", .FpgaVersion = "2.13.2", .StartDateTime = New Date(2026, 12, 14, 10, 20, 30)}
        ' (2, 1) is the last cell of the 3 by 2 grid.
        data(clsPdThData.eDataMode.RedOn)(2, 1) = 123
        ' Exist is set on RedOn and ThOff only. GreenOn, left unset, must read back as not
        ' existing.
        data(clsPdThData.eDataMode.RedOn).Exist = True
        data(clsPdThData.eDataMode.ThOff)(0, 0) = 7
        data(clsPdThData.eDataMode.ThOff).Exist = True
        Dim file = Ui.TempFile("pdth-log.txt")
        data.WriteLogFile(file)

        Dim read As New clsPdThData
        read.ReadLogFile(file)
        Assert.Equal({3, 2}, {read.ColSize, read.RowSize})
        Assert.Equal({"1.2.3", "2.13.2"}, {read.SubMVersion, read.FpgaVersion})
        Assert.Equal(data.StartDateTime, read.StartDateTime)
        ' Values come back as Double, hence 123.0.
        Assert.Equal(123.0, read(clsPdThData.eDataMode.RedOn)(2, 1))
        Assert.Equal(7.0, read(clsPdThData.eDataMode.ThOff)(0, 0))
        Assert.True(read(clsPdThData.eDataMode.ThOff).Exist)
        Assert.False(read(clsPdThData.eDataMode.GreenOn).Exist)
    End Sub
End Class
