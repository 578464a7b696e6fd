Partial Public Class frmTemperature
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnMeas As System.Windows.Forms.Button
    Friend WithEvents timMeas As System.Windows.Forms.Timer
    Friend WithEvents chkAutoMeas As System.Windows.Forms.CheckBox
    Friend WithEvents lblAverage As System.Windows.Forms.Label
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents lblDiff As System.Windows.Forms.Label
    Friend WithEvents dgvTh As clsTempGrid
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents lblMinits As System.Windows.Forms.Label
    Friend WithEvents nudSpan As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMeasCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents timDisp As System.Windows.Forms.Timer
    Friend WithEvents btnSetting As System.Windows.Forms.Button
    Friend WithEvents chkOutLog As System.Windows.Forms.CheckBox
    Friend WithEvents nudOpenLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudShortLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents DataGridViewTextBoxColumn289 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn290 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn291 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn292 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn293 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn294 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn295 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn296 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn297 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn298 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn299 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn300 As System.Windows.Forms.DataGridViewTextBoxColumn

#Region "定数定義"
    Private Const SHORT_ERROR_TH_MAX As Integer = 15        'SHORT判定閾値の最大値
    Private Const COLUMN_SIZE As Integer = 24
    Private Const ROW_SIZE As Integer = 12
#End Region

#Region "メンバー変数"
    Private m_TempData As clsTempData
    Private m_LogFilePathName As String
#End Region


#Region "画面イベント"
#Region "基本イベント"
#Region "[観念当速]"
    Private Sub btnMeas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Both buttons stay disabled while measuring so a second click cannot start an overlapping
        ' measurement; they are re-enabled even when the measurement fails.
        btnMeas.Enabled = False
        chkAutoMeas.Enabled = False
        Try
            DoFirstMeas()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        chkAutoMeas.Enabled = True
        btnMeas.Enabled = True

    End Sub

    Private Sub chkAutoMeas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting Checked from code below raises this event again; the nested call runs the stop
        ' branch before this call finishes.
        chkAutoMeas.Enabled = False

        If chkAutoMeas.Checked = True Then
            Try
                ' Logging is forced on because readings are only added to m_TempData when logging,
                ' and timMeas_Tick stops on that count.
                chkOutLog.Checked = True
                btnMeas.Enabled = False
                btnSetting.Enabled = False
                nudSpan.Enabled = False
                nudMeasCount.Enabled = False
                lblMinits.Text = 0
                ' Minutes to milliseconds, e.g. 5 minutes gives 300000.
                timMeas.Interval = nudSpan.Value * (60 * 1000)
                timMeas.Enabled = True
                DispStatus(True)
                ' The timer's first tick comes one full interval later, so the first reading is
                ' taken here at once.
                DoFirstMeas()
                timDisp.Enabled = True

                ' With a count of 1 the first reading is the only one, so auto mode stops right
                ' away.
                If nudMeasCount.Value = 1 Then
                    chkAutoMeas.Checked = False
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                ' Unchecking runs the stop branch, which restores the controls and stops both
                ' timers.
                chkAutoMeas.Checked = False
            End Try
        Else
            timDisp.Enabled = False
            btnMeas.Enabled = True
            btnSetting.Enabled = True
            nudSpan.Enabled = True
            nudMeasCount.Enabled = True
            timMeas.Enabled = False
            DispStatus(False)
        End If

        chkAutoMeas.Enabled = True
    End Sub
#End Region

#Region "[観念時間]"
    Private Sub btnTempColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmTemperatureColor.Show()
    End Sub
#End Region

#End Region

#Region "ツールバー"
    Private Sub btnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click
        frmTemperatureSetting.ShowDialog()
    End Sub
#End Region

#Region "フォーム"
    ''' <summary>
    ''' Default thresholds for TemperatureFromTh: 15 or less counts as a short, 240 or more as an
    ''' open.
    ''' </summary>
    Private Sub frmTemperature_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ChangeWindowSize()

        DispStatus(False)
        nudOpenLimit.Value = 240
        nudShortLimit.Value = 15
    End Sub
#End Region

#Region "タイマー"
    Private Sub timMeas_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            DoSecondMeas()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        ' MeasureDataQty includes the first reading, so a count of 3 stops after the first reading
        ' and two ticks.
        If nudMeasCount.Value <= m_TempData.MeasureDataQty Then
            chkAutoMeas.Checked = False
        End If
    End Sub
    Private Sub timDisp_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timDisp.Tick
        Dim TimeSpan As TimeSpan
        TimeSpan = Now - m_TempData.StartDateTime
        ' Total elapsed minutes, e.g. 1 day 2 hours 5 minutes gives (1 * 24 + 2) * 60 + 5 = 1565.
        lblMinits.Text = ((TimeSpan.Days * COLUMN_SIZE + TimeSpan.Hours) * 60) + TimeSpan.Minutes
    End Sub
#End Region

#End Region

#Region "関数"
#Region "私用関数"
    ''' <summary>
    ''' The short test comes first, so if the two limits overlap a value is reported as a short.
    ''' </summary>
    Private Function TemperatureFromTh(ByVal th As Integer) As Double
        Select Case th
            Case Is <= nudShortLimit.Value  'ショート
                Return clsTempData.SHORT_ERROR
            Case Is >= nudOpenLimit.Value   'オープン
                Return clsTempData.OPEN_ERROR
            Case Else
                Return m_TemperetureTh.TemperatureFromTh(th)
        End Select
    End Function

    Private Sub DispMinMax(ByVal MeasureData As clsTempData.clsMeasureData)
        With MeasureData
            lblAverage.Text = Format(.Average, "F1")
            lblMin.Text = Format(.Min, "F1")
            lblMax.Text = Format(.Max, "F1")
            lblDiff.Text = Format(.Dif, "F1")
        End With
    End Sub


    Private Function MakeLogFileName(ByVal dateTime As Date) As String
        ' Names have one-second resolution; two logs started in the same second get the same name.
        Return String.Format("TempDet_{0:yyMMdd_HHmmss}.txt", dateTime)
    End Function
#End Region

#Region "作業別関数"
#Region "初回計測"
    Private Sub DoFirstMeas()
        Try
            ' Each first measurement starts a new data set, discarding earlier readings and the
            ' start time shown in lblMinits.
            m_TempData = CType(CreateTempData(), clsTempData)

            dgvTh.SetCellCount(m_TempData.ColSize, m_TempData.RowSize)
            ' Must follow SetCellCount so the window size matches the new grid.
            ChangeWindowSize()

            Dim measureData As clsTempData.clsMeasureData = DoMeasJob()
            If chkOutLog.Checked Then
                Dim logFolder As String = frmTemperatureSetting.GetValue(frmTemperatureSetting.eKeys.LogFolder)
                If logFolder = "" Then
                    logFolder = My.Computer.FileSystem.SpecialDirectories.Desktop
                End If

                ' Checked after the reading is shown, so a missing folder leaves the reading on
                ' screen but not recorded.
                If IO.Directory.Exists(logFolder) = False Then
                    Throw New Exception("フォルダが存在しません:" & logFolder)
                End If

                ' Kept for DoSecondMeas, which appends to this same file.
                m_LogFilePathName = logFolder & "\" & MakeLogFileName(measureData.DateTime)
                m_TempData.AddMeasureData(measureData)
                m_TempData.WriteLogFile(m_LogFilePathName)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "２回目以降計測"
    Private Sub DoSecondMeas()
        Try
            Dim measuerData As clsTempData.clsMeasureData = DoMeasJob()
            If chkOutLog.Checked Then
                m_TempData.AddMeasureData(measuerData)
                ' Relies on m_LogFilePathName from DoFirstMeas; readings are only counted when
                ' logging is on.
                m_TempData.AppendLogFile(m_LogFilePathName)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region
#End Region

#Region "計測作業関数"
    Private Function CreateTempData() As Object
        Try
            Dim tempData As New clsTempData
            tempData.ColSize = COLUMN_SIZE
            tempData.RowSize = ROW_SIZE

            tempData.FpgaVersion = GetFpgaVersion()

            tempData.SubMVersion = GetSubMVersion()
            Return tempData
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Function GetAreaNum() As Byte
        Try
            Dim sendData(1) As Byte
            Dim recvData As Byte()

            sendData(0) = &HA7
            sendData(1) = &H0

            If m_Command.SendCommandAndCheckSize(sendData, recvData, 1, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If

            ' Only the low two bits are used, so the result is 0 to 3.
            Return recvData(0) And &H3
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Function GetFpgaVersion() As String
        Try
            Dim sendData(1) As Byte
            Dim recvData As Byte()
            sendData(0) = &HA7
            sendData(1) = &H3F

            If m_Command.SendCommandAndCheckSize(sendData, recvData, 1, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            ' Bits 7-6, 5-2 and 1-0 form the three parts, e.g. &HB5 gives "2.13.1".
            Dim upper As String = (recvData(0) \ (2 ^ 6)) And &H3
            Dim medium As String = (recvData(0) \ (2 ^ 2)) And &HF
            Dim lower As String = (recvData(0)) And &H3
            Return String.Format("{0}.{1}.{2}", upper, medium, lower)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Each version part is read by its own request; any failed request aborts the whole read.
    ''' </summary>
    Private Function GetSubMVersion() As String
        Try
            Dim sendData(1) As Byte
            Dim recvData As Byte()

            sendData(0) = &HA7
            sendData(1) = &H40

            If m_Command.SendCommandAndCheckSize(sendData, recvData, 1, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            Dim upper As String = recvData(0)

            sendData(1) = &H41

            If m_Command.SendCommandAndCheckSize(sendData, recvData, 1, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If

            Dim medium As String = recvData(0)

            sendData(1) = &H42

            If m_Command.SendCommandAndCheckSize(sendData, recvData, 1, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            Dim lower As String = recvData(0)

            Return String.Format("{0}.{1}.{2}", upper, medium, lower)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Function DoMeasJob() As clsTempData.clsMeasureData
        Try
            ' Cleared first so a failed measurement leaves an empty grid rather than the previous
            ' values.
            dgvTh.ClearData()
            Dim measureData As clsTempData.clsMeasureData = MeasThAndSetGrid()
            dgvTh.SetMeasureData(measureData)
            DispMinMax(measureData)
            Return measureData
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "ユーザインターフェース関数"
    Private Sub ChangeWindowSize()
        Me.Width = dgvTh.AllCellWidth + SHORT_ERROR_TH_MAX
        ' The form is 162 px taller than the grid.
        Me.Height = dgvTh.AllCellHeight + 9 * 18
    End Sub

    Private Sub DispStatus(ByVal IsAutoMode As Boolean)
        If IsAutoMode Then
            lblStatus.ForeColor = Color.Red
            lblStatus.Text = "Log取得中"
        Else
            lblStatus.ForeColor = Color.Blue
            lblStatus.Text = "Log取得停止"
        End If
    End Sub
#End Region
#End Region

End Class
