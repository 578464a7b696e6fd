Imports System.Linq
Imports System.Reflection
Imports LedTconFirmUp

''' <summary>
''' Jobs 15 and 16: temperature measurement with its settings and legend, and the log viewer.
''' </summary>
Public Class TemperatureTests
    ''' <summary>
    ''' Every thermistor reads 140 (20.0℃) but address 0 (75: 50.0℃), 1 (10: a short) and 2 (250:
    ''' an open).
    ''' </summary>
    Private Shared Sub WriteReadings()
        ' The fixed readings come before the 96 defaults, so addresses 0 to 2 appear twice; the
        ' tests' expectations only hold if the earlier line for an address is the one used.
        Dim lines = New String() {"TH 0 75", "TH 1 10", "TH 2 250"}.Concat(Enumerable.Range(0, 96).Select(Function(a) "TH " & a & " 140"))
        ' The readings file is rewritten in full each time, so every test starts from the same
        ' values whatever an earlier test left there.
        IO.File.WriteAllLines(Environment.GetEnvironmentVariable("LEDTCON_READINGS"), lines)
    End Sub

    ''' <summary>
    ''' The folder must already exist. With a missing one, the OK click shows a message box, as the
    ''' first test shows, and nothing here would answer it.
    ''' </summary>
    Private Shared Sub SetLogFolder(ByVal folder As String)
        Dim setting = Ui.Forms.frmTemperatureSetting
        setting.Show()
        setting.txtLogFolder.Text = folder
        setting.btnOk.PerformClick()
    End Sub

    <Fact>
    Public Sub MeasurementFillsGridAndLogsAutoRuns()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   WriteReadings()
                   Dim folder = NewFolder("temperature")
                   Dim setting = Ui.Forms.frmTemperatureSetting
                   setting.Show()
                   ' The suffix names a folder that NewFolder never created, so the settings form
                   ' has to reject it.
                   setting.txtLogFolder.Text = folder & "-missing"
                   ' Answering clicks the box away and returns its text, so exactly one message
                   ' box must appear.
                   Assert.Equal({"フォルダが存在しません"}, Ui.Answering(Sub() setting.btnOk.PerformClick()))
                   Assert.True(setting.Visible)
                   SetLogFolder(folder)

                   Dim temperature = Ui.Forms.frmTemperature
                   temperature.Show()
                   temperature.chkOutLog.Checked = True
                   temperature.btnMeas.PerformClick()
                   ' The grid indexer takes the column first, then the row.
                   Assert.Equal("50.0", temperature.dgvTh(1, 1).Value)
                   Assert.Equal("-", temperature.dgvTh(3, 1).Value)
                   Assert.Equal("Short" & vbNewLine & "Error", temperature.dgvTh(4, 1).Value)
                   Assert.Equal("Open" & vbNewLine & "Error", temperature.dgvTh(10, 1).Value)
                   Assert.Equal("20.0", temperature.dgvTh(14, 1).Value)
                   ' Color equality also compares how a colour was made, so a named colour with
                   ' the same RGB would fail this check.
                   Assert.Equal(Color.FromArgb(&H17, &H9E, &H97), temperature.dgvTh(14, 1).Style.BackColor)
                   ' Diff is max minus min: 50.0 - 20.0 = 30.0.
                   Assert.Equal({"20.4", "50.0", "20.0", "30.0"}, {temperature.lblAverage.Text, temperature.lblMax.Text, temperature.lblMin.Text, temperature.lblDiff.Text})
                   ' With logging on, one measurement leaves exactly one log file.
                   Assert.Single(IO.Directory.GetFiles(folder, "TempDet_*.txt"))

                   ' Auto mode: the first reading at once, then one per tick, until the count.
                   IO.Directory.Delete(folder, True)
                   ' The folder is emptied so that the Single call below sees only the auto run's
                   ' file.
                   IO.Directory.CreateDirectory(folder)
                   temperature.nudMeasCount.Value = 2
                   temperature.chkAutoMeas.Checked = True
                   Assert.True(temperature.timMeas.Enabled)
                   ' The tick handler is private. It is called directly rather than waiting for
                   ' the timer's interval.
                   Dim tick = GetType(frmTemperature).GetMethod("timMeas_Tick", BindingFlags.Instance Or BindingFlags.NonPublic)
                   ' Checking the box took reading 1, and this tick takes reading 2. That reaches
                   ' the count of 2, so auto mode must switch itself off.
                   tick.Invoke(temperature, New Object() {temperature.timMeas, EventArgs.Empty})
                   Assert.False(temperature.chkAutoMeas.Checked)
                   Assert.False(temperature.timMeas.Enabled)
                   ' Single means both auto readings go into one file rather than one file each.
                   Dim log = IO.File.ReadAllText(IO.Directory.GetFiles(folder, "TempDet_*.txt").Single())
                   Assert.Contains("SEQ: 001", log)
                   Assert.Contains("SEQ: 002", log)

                   ' Limits that overlap: the short test comes first.
                   temperature.nudShortLimit.Value = 100
                   ' The short limit now lies above the open limit, so address 0 falls in both
                   ' error ranges. Showing Short proves the short check runs first.
                   temperature.nudOpenLimit.Value = 50
                   ' Logging is turned off so this extra measurement writes no file.
                   temperature.chkOutLog.Checked = False
                   temperature.btnMeas.PerformClick()
                   Assert.Equal("Short" & vbNewLine & "Error", temperature.dgvTh(1, 1).Value)
                   Assert.Equal("Open" & vbNewLine & "Error", temperature.dgvTh(14, 1).Value)
                   temperature.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewerLoadsLogAndShowsEachMeasurement()
        Ui.Run(Sub()
                   Ui.UseBoard()
                   WriteReadings()
                   Dim folder = NewFolder("temperature-view")
                   ' NewFolder has just created the folder, which SetLogFolder requires.
                   SetLogFolder(folder)
                   Dim temperature = Ui.Forms.frmTemperature
                   temperature.Show()
                   temperature.nudMeasCount.Value = 2
                   temperature.chkAutoMeas.Checked = True
                   ' The readings change before the tick, so the second measurement differs from
                   ' the first one, which used WriteReadings' data.
                   IO.File.WriteAllLines(Environment.GetEnvironmentVariable("LEDTCON_READINGS"), {"TH 0 140"})
                   ' Passing Nothing as the sender works because the handler is given no timer
                   ' here.
                   GetType(frmTemperature).GetMethod("timMeas_Tick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(temperature, New Object() {Nothing, EventArgs.Empty})
                   temperature.Close()
                   Dim log = IO.Directory.GetFiles(folder, "TempDet_*.txt").Single()

                   Dim view = Ui.Forms.frmTemperatureView
                   view.Show()
                   ' The log path is typed into the open dialog. An empty result means loading
                   ' showed no message box.
                   Assert.Empty(Ui.Answering(Sub() view.btnLoadLog.PerformClick(), log))
                   Assert.Equal("2", view.lblDataNumMax.Text)
                   Assert.Equal("50.0", view.lblMax.Text)
                   Assert.Equal("Short" & vbNewLine & "Error", view.dgvTh(4, 1).Value)
                   ' Moving the spinner to 2 shows the second measurement, whose max is 20.0, not
                   ' the first's 50.0.
                   view.nudDatanum.Value = 2
                   Assert.Equal("20.0", view.lblMax.Text)
                   Assert.Equal("Short" & vbNewLine & "Error", view.dgvTh(14, 1).Value)

                   ' Reload reads the file again.
                   Dim lines = IO.File.ReadAllLines(log)
                   ' Keeps every line before the second record's SEQ line, so only the first
                   ' measurement is left.
                   IO.File.WriteAllLines(log, lines.Take(Array.IndexOf(lines, "SEQ: 002")))
                   view.btnReLoadLog.PerformClick()
                   Assert.Equal("1", view.lblDataNumMax.Text)
                   ' With the spinner left where it is, reload shows the file's new values.
                   IO.File.WriteAllText(log, IO.File.ReadAllText(log).Replace("MAX: 50.0", "MAX: 55.0"))
                   view.btnReLoadLog.PerformClick()
                   ' After the cut only the first record remains, so 55.0 must come from it,
                   ' re-read from the changed file.
                   Assert.Equal("55.0", view.lblMax.Text)

                   Dim empty = Ui.TempFile("empty-log.txt")
                   ' The file holds a version header and no measurement record, which the viewer
                   ' must refuse with a single two-line message.
                   IO.File.WriteAllText(empty, "SUBM VER: 1.2.3" & vbCrLf)
                   Dim messages = Ui.Answering(Sub() view.btnLoadLog.PerformClick(), empty)
                   Assert.Equal({"ファイル読み込みでエラーが発生しました" & vbCrLf & "有効なデータがありません"}, messages)
                   view.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub LogReadsBackWhatWasWritten()
        Dim data As New clsTempData With {.ColSize = 3, .RowSize = 2, .SubMVersion = "1.2.3", .FpgaVersion = "2.13.2"}
        ' The measurement's size matches the data's 3 columns by 2 rows.
        Dim measure As New clsTempData.clsMeasureData(3, 2) With {.DateTime = New Date(2026, 12, 14, 10, 20, 30), .Average = 21.5, .Max = 23, .Min = 20, .Dif = 3}
        ' The list covers all three marker values along with ordinary readings, including a
        ' negative one.
        Dim cells = {clsTempData.SHORT_ERROR, clsTempData.OPEN_ERROR, clsTempData.NO_DATA, 20.0, -5.5, 23.0}
        For i As Integer = 0 To 5
            ' Index i maps to column i Mod 3 and row i \ 3. For example, i = 4 gives cell (1, 1),
            ' which holds -5.5.
            measure(i Mod 3, i \ 3) = cells(i)
        Next
        data.AddMeasureData(measure)
        Dim file = Ui.TempFile("temp-log.txt")
        data.WriteLogFile(file)
        ' Appending the same data after the write leaves two records, which is why two are
        ' expected back.
        data.AppendLogFile(file)

        Dim read As New clsTempData
        read.ReadLogFile(file)
        Assert.Equal(2, read.MeasureDataQty)
        Assert.Equal({"1.2.3", "2.13.2"}, {read.SubMVersion, read.FpgaVersion})
        ' Both records hold the same measurement, so the check holds whichever record this index
        ' picks.
        Dim back As clsTempData.clsMeasureData = read.MeasureData(1)
        Assert.Equal(measure.DateTime, back.DateTime)
        Assert.Equal({21.5, 23.0, 20.0, 3.0}, {back.Average, back.Max, back.Min, back.Dif})
        For i As Integer = 0 To 5
            ' The markers must read back as the same numbers, not as parsed temperatures.
            Assert.Equal(cells(i), back(i Mod 3, i \ 3))
        Next
    End Sub
End Class
