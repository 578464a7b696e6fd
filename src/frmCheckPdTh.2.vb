Partial Public Class frmCheckPdTh
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn301 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn302 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn303 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn304 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn305 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn306 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn307 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn308 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn309 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn310 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn311 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn312 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn313 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn314 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn315 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn316 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn317 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn318 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn319 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn320 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn321 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn322 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn323 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn324 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn325 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbScanMode As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' The menu arrays hold these numeric values and RefreshDisplay casts them back, so reordering
    ''' the members changes what each menu entry shows.
    ''' </summary>
    Public Enum eDisplayMode
        CheckPd
        CheckTh
        RedOff
        RedOn
        RedDiffer
        GreenOff
        GreenOn
        GreenDiffer
        BlueOff
        BlueOn
        BlueDiffer
        RedScanOff
        GreenScanOff
        BlueScanOff
    End Enum
    ''' <summary>
    ''' These values are used as combo box indices, so their order must match the items in
    ''' cmbScanMode.
    ''' </summary>
    Private Enum eScanMode
        ScanOn
        ScanOff
    End Enum

    Private Sub btnSetLimit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetLimit.Click
        frmPdThLimitSetting.ShowDialog()
        RefreshDisplay()
    End Sub

    Private Sub btnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click
        frmPdThSetting.ShowDialog()
    End Sub

    Private Sub btnMeas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeas.Click
        ' The controls are enabled again after the Try block, so they come back even when the
        ' measurement fails.
        SetControlsEnable(False)
        Try
            dgvPdTh.ClearData()
            Dim CurPdTh As clsPdThData
            Dim LogPathName As Object
            CurPdTh = CreatePdThData()
            CurPdTh.StartDateTime = Now

            If cmbScanMode.SelectedIndex = eScanMode.ScanOn Then
                MeasPdTh(CurPdTh)
            Else
                MeasScanOff(CurPdTh)
            End If

            ' The log file is written before the result becomes m_PdThData. If the folder is
            ' missing or the write fails, the previous result stays on screen.
            LogPathName = MakeLogPathName(CurPdTh.StartDateTime)
            CurPdTh.WriteLogFile(LogPathName)

            '表示用にデータコピー
            m_PdThData = CurPdTh

            'dgvデータ作成
            dgvPdTh.SetCellCount(m_PdThData.ColSize, m_PdThData.RowSize)
            ChangeWindowSize()

            'データ表示
            RefreshDisplay()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)

        End Try
        SetControlsEnable(True)
    End Sub

    Private Sub btnLoadData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadData.Click
        SetControlsEnable(False)
        dlgOpen.Filter = "ログファイル(*.txt)|*.txt|全てのファイル|*.*"
        If dlgOpen.ShowDialog = Windows.Forms.DialogResult.OK And dlgOpen.FileName <> "" Then
            Try
                Dim strPathName As String
                Dim CurPdTh As clsPdThData
                strPathName = dlgOpen.FileName
                CurPdTh = New clsPdThData()
                CurPdTh.ReadLogFile(strPathName)

                '表示用にデータコピー
                m_PdThData = CurPdTh

                ' Only MeasPdTh records scan-on data. A log that contains RedOn is therefore shown
                ' with the scan-on menu, and any other log uses the scan-off menu.
                If m_PdThData(clsPdThData.eDataMode.RedOn).Exist Then
                    SetScanMode(eScanMode.ScanOn)
                Else
                    SetScanMode(eScanMode.ScanOff)
                End If

                'dgvデータ作成
                dgvPdTh.SetCellCount(m_PdThData.ColSize, m_PdThData.RowSize)
                ChangeWindowSize()

                'データ表示
                RefreshDisplay()
            Catch ex As Exception
                MsgBox("ファイル読み込みでエラーが発生しました" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
        SetControlsEnable(True)
    End Sub

    Private Sub lblDisplayMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDisplayMode.Click
        scbDisplayMode.Focus()
    End Sub

    Private Sub scbDisplayMode_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scbDisplayMode.Scroll
        ' The scroll bar value is an index into the menu for the current scan mode, not an
        ' eDisplayMode value.
        lblDisplayMode.Text = m_DisplayModeArray(m_DisplayModeMenu(m_ViewScanMode)(scbDisplayMode.Value))
        RefreshDisplay()
        ' Focus is returned to the scroll bar so that the keyboard keeps stepping through the
        ' display modes.
        scbDisplayMode.Focus()
    End Sub

    Private Sub frmCheckPdTh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A 24x24 grid is shown until data has been measured or loaded.
        dgvPdTh.SetCellCount(24, 24)
        ChangeWindowSize()
        SetScanMode(eScanMode.ScanOn)
    End Sub

    Private Sub RefreshDisplay()
        If m_PdThData Is Nothing Then Exit Sub
        lblDateTime.Text = m_PdThData.StartDateTime
        dgvPdTh.SetPdThData(m_PdThData, CType(m_DisplayModeMenu(m_ViewScanMode)(scbDisplayMode.Value), eDisplayMode))
    End Sub

    Private Sub ChangeWindowSize()
        With dgvPdTh
            ' The fixed margins of 15 and 162 leave room for the controls around the grid. They
            ' must change if that layout changes.
            Me.Width = .AllCellWidth + 15
            Me.Height = .AllCellHeight + 162
        End With
    End Sub

    Private Function MakeLogPathName(ByVal dateTime As Date) As String
        Dim strLogFolder As String
        Dim objPdThSetting As New clsPdThSetting
        Dim strDataTime As String
        Dim strPathName As String

        strLogFolder = objPdThSetting.GetValue(clsPdThSetting.eKeys.LogFolder)
        ' When the setting is empty, the desktop is used. A folder that does not exist throws an
        ' error here.
        If strLogFolder = "" Then
            strLogFolder = My.Computer.FileSystem.SpecialDirectories.Desktop
        End If
        If Not (System.IO.Directory.Exists(strLogFolder)) Then
            Throw New Exception("フォルダが存在しません:" & strLogFolder)
        End If

        ' The name has a two-digit year and the time to the second. Two measurements started
        ' within the same second get the same name.
        strDataTime = String.Format("PhotoDet_{0:yyMMdd_HHmmss}.txt", dateTime)
        strPathName = strLogFolder & "\" & strDataTime

        Return strPathName
    End Function

    Private Function CreatePdThData() As Object
        Dim chgPdthData As clsPdThData

        Try
            chgPdthData = New clsPdThData()

            If GetAreaNum() = 0 Then
                chgPdthData.ColSize = 28
                chgPdthData.RowSize = 28
            Else
                chgPdthData.ColSize = 24
                chgPdthData.RowSize = 24
            End If
            chgPdthData.FpgaVersion = GetFpgaVersion()
            chgPdthData.SubMVersion = GetSubMVersion()
            Return chgPdthData

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Function GetAreaNum() As Byte
        Dim bytCmdBuf(1) As Byte
        Dim bytData() As Byte = Nothing
        Dim intSize As Integer

        Try
            bytCmdBuf(0) = &HA7
            bytCmdBuf(1) = &H0
            intSize = 1
            ' When the send fails, an exception is thrown, and btnMeas_Click shows it in a message
            ' box.
            If m_Command.SendCommandAndCheckSize(bytCmdBuf, bytData, intSize, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If

            ' Only the low two bits are used. A value of 0 makes CreatePdThData use a 28x28 grid,
            ' and any other value gives 24x24.
            Return CByte(bytData(0) And (3))


        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Function GetFpgaVersion() As String
        Dim bytCmdBuf(1) As Byte
        Dim bytData() As Byte = Nothing
        Dim intSize As Integer
        Dim strVersion1 As String
        Dim strVersion2 As String
        Dim strVersion3 As String

        Try
            bytCmdBuf(0) = &HA7
            bytCmdBuf(1) = &H3F
            intSize = 1
            If m_Command.SendCommandAndCheckSize(bytCmdBuf, bytData, intSize, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If

            ' One byte holds three fields: bits 7-6, bits 5-2 and bits 1-0. For example, &HB6
            ' gives 182\64=2, 45 And 15=13 and 2, which makes "2.13.2".
            strVersion1 = CLng(bytData(0) \ 64) And 3
            strVersion2 = CLng(bytData(0) \ 4) And 15
            strVersion3 = bytData(0) And (3)
            Return String.Format("{0}.{1}.{2}", strVersion1, strVersion2, strVersion3)


        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Each part of the version is a separate one-byte read, at &amp;H40, &amp;H41 and &amp;H42,
    ''' and is shown as a decimal number.
    ''' </summary>
    Private Function GetSubMVersion() As String
        Dim bytCmdBuf(1) As Byte
        Dim bytData() As Byte = Nothing
        Dim intSize As Integer
        Dim strVersion1 As String
        Dim strVersion2 As String
        Dim strVersion3 As String

        Try
            bytCmdBuf(0) = &HA7
            bytCmdBuf(1) = &H40
            intSize = 1
            If m_Command.SendCommandAndCheckSize(bytCmdBuf, bytData, intSize, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            strVersion1 = CStr(bytData(0))

            bytCmdBuf(1) = &H41
            intSize = 1
            If m_Command.SendCommandAndCheckSize(bytCmdBuf, bytData, intSize, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            strVersion2 = CStr(bytData(0))

            bytCmdBuf(1) = &H42
            intSize = 1
            If m_Command.SendCommandAndCheckSize(bytCmdBuf, bytData, intSize, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            strVersion3 = CStr(bytData(0))

            Return String.Format("{0}.{1}.{2}", strVersion1, strVersion2, strVersion3)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    Private Sub MeasPdTh(ByVal chgPdthData As clsPdThData)
        Dim i As Integer
        Dim intLoopNum As Integer
        Dim bytScanLines As Array
        Dim curLine As Byte

        Try
            prbRead.Value = 0
            '全分割数
            If chgPdthData.RowSize = 28 Then intLoopNum = 7 Else intLoopNum = 6
            'Dc駆動制御用レジスタ退避
            bytScanLines = GetDcValueForSave()

            'Dc駆動制御用レジスタの駆動値を書き込む
            SetDcValueForMeasure()
            ' The low two bits of register 111 are read before bit &H80 of register &H08 is
            ' changed, and only the scan-on pass gets this line value. The scan-off pass always
            ' passes 0.
            curLine = CByte(clsRegister.Value(111) And 3)
            ' Clearing bit &H80 of register &H08 is the scan-on state, as the ScanOFF/ScanON pair
            ' in MeasScanOff shows. Both passes of the loop run with this bit cleared.
            clsRegister.BitOff(&H8, &H80)

            For i = 0 To intLoopNum - 1
                'ScanOff測定
                MeasLine(chgPdthData, False, i, 0, False)
                ' The progress runs in 2n-1 steps. With 7 passes the last step is 13/13, which is
                ' the maximum. The Double result is rounded when it is stored in Value.
                prbRead.Value = prbRead.Maximum * (i * 2) / (intLoopNum * 2 - 1)

                'ScanOn測定
                MeasLine(chgPdthData, True, i, curLine, False)
                prbRead.Value = prbRead.Maximum * (i * 2 + 1) / (intLoopNum * 2 - 1)
            Next i

            'Dc駆動制御用レジスタを戻す
            SetDcValue(bytScanLines)

            SetScanMode(eScanMode.ScanOn)
            prbRead.Value = 0

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub MeasScanOff(ByVal chgPdthData As clsPdThData)
        Dim i As Integer
        Dim intLoopNum As Integer

        Try
            prbRead.Value = 0

            'ScanOFF
            clsRegister.BitOn(&H8, &H80)

            '全分割数
            If chgPdthData.RowSize = 28 Then intLoopNum = 7 Else intLoopNum = 6

            For i = 0 To intLoopNum - 1
                'ScanOff測定
                MeasLine(chgPdthData, False, i, 0, True)
                prbRead.Value = prbRead.Maximum * (i * 2) / (intLoopNum * 2 - 1)
            Next i

            'ScanON
            clsRegister.BitOff(&H8, &H80)

            SetScanMode(eScanMode.ScanOff)
            prbRead.Value = 0

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The three values of registers &amp;H28 to &amp;H2A are kept here so that SetDcValue can
    ''' write them back after the loop.
    ''' </summary>
    Private Function GetDcValueForSave() As Array
        Dim ScanLines(2) As Integer
        Dim ch As Integer

        Try
            For ch = 0 To 2
                ScanLines(ch) = clsRegister.Value(CByte(&H28 + ch))
            Next

            Return ScanLines

        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Registers &amp;H6C to &amp;H6E are copied into &amp;H28 to &amp;H2A for the measurement.
    ''' </summary>
    Private Sub SetDcValueForMeasure()
        Dim RegValue(2) As Byte
        Dim i As Integer

        For i = 0 To 2
            RegValue(i) = clsRegister.Value(CByte(&H6C + i))
        Next
        SetDcValue(RegValue)
    End Sub

    Private Sub SetDcValue(ByVal DcValue As Array)
        Dim i As Integer

        Try
            For i = 0 To 2
                clsRegister.Value(CByte(&H28 + i)) = DcValue(i)
            Next
            ' These two writes come only after all three values are in place. The measuring path
            ' and the restoring path both go through this same order.
            clsRegister.BitOn(&H2B, 2)
            clsRegister.Value(&H2C) = 1

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub SetScanMode(ByVal ScanMode As eScanMode)
        m_ViewScanMode = ScanMode
        ' Value is reset to 0 before Maximum is changed, because the new menu may be shorter than
        ' the old one. This also keeps the label on entry 0.
        scbDisplayMode.Value = 0
        lblDisplayMode.Text = m_DisplayModeArray(m_DisplayModeMenu(m_ViewScanMode)(0))
        scbDisplayMode.Maximum = m_DisplayModeMenu(ScanMode).Length - 1
        If ScanMode = eScanMode.ScanOn Then
            cmbScanMode.SelectedIndex = eScanMode.ScanOn
        Else
            cmbScanMode.SelectedIndex = eScanMode.ScanOff
        End If
    End Sub

    Private Sub SetControlsEnable(ByVal enable As Boolean)
        btnMeas.Enabled = enable
        btnLoadData.Enabled = enable
        btnSetting.Enabled = enable
        cmbScanMode.Enabled = enable
    End Sub

End Class
