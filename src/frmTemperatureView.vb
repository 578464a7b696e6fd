Partial Public Class frmTemperatureView
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn549 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn550 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn551 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn552 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn553 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn554 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn555 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn556 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn557 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn558 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn559 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn560 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn561 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn562 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn563 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn564 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn565 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn566 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn567 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn568 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn569 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn570 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn571 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn572 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn573 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn574 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn575 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn576 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn577 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn578 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn579 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn580 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn581 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn582 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn583 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn584 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn585 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn586 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn587 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn588 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn589 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn590 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn591 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn592 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn593 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn594 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn595 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn596 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn597 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn598 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn599 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn600 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip

    Private Sub btnTempColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmTemperatureColor.Show()
    End Sub

    Private Sub btnLoadLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadLog.Click
        ' Disabled while the dialog and the load run so the load cannot start twice. It is
        ' re-enabled on every path because errors are caught.
        btnLoadLog.Enabled = False
        dlgOpen.Filter = "ログファイル(*.txt)|*.txt|全てのファイル|*.*"

        If dlgOpen.ShowDialog() = Windows.Forms.DialogResult.OK And dlgOpen.FileName <> "" Then
            Try
                m_LogPathName = dlgOpen.FileName  '選択されたファイル名を表示する
                Call LoadLog()

                ' Reload rereads m_LogPathName, so it is enabled only after a load has succeeded.
                btnReLoadLog.Enabled = True

                ' If the spinner is already 1, ValueChanged does not fire. So the first
                ' measurement is shown explicitly on the next line.
                nudDatanum.Value = 1
                Call ChangeMeasData(0)

            Catch ex As Exception
                MsgBox("ファイル読み込みでエラーが発生しました" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
        btnLoadLog.Enabled = True

    End Sub

    Private Sub btnReLoadLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReLoadLog.Click

        btnReLoadLog.Enabled = False
        Try
            Call LoadLog()
        Catch ex As Exception
            MsgBox("ファイル読み込みでエラーが発生しました" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
        End Try
        btnReLoadLog.Enabled = True
    End Sub

    Private Sub nudDatanum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudDatanum.ValueChanged
        ' The Decimal spinner value is converted to a zero-based Integer index.
        Call ChangeMeasData(nudDatanum.Value - 1)
    End Sub

    Private Sub frmTemperatureView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call ChangeWindowSize()
    End Sub

    Private Sub LoadLog()
        Dim cTempData As clsTempData

        Try
            ' The log is read into a local object and kept only if it has measurements. A failed
            ' or empty read leaves the previously loaded data in place.
            cTempData = New clsTempData()
            cTempData.ReadLogFile(m_LogPathName)
            ' A file with no usable measurements counts as a load error. The caller shows the
            ' message.
            If (cTempData.MeasureDataQty = 0) Then
                Throw New Exception("有効なデータがありません")
            End If
            m_TempData = cTempData

            ' The spinner is 1-based and runs from 1 to the measurement count. ChangeMeasData
            ' takes the zero-based index.
            nudDatanum.Maximum = m_TempData.MeasureDataQty
            lblDataNumMax.Text = m_TempData.MeasureDataQty.ToString

            ' Columns come before rows. The grid must be resized before ChangeWindowSize, which
            ' reads its total cell size.
            dgvTh.SetCellCount(m_TempData.ColSize, m_TempData.RowSize)

            Call ChangeWindowSize()

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub ChangeWindowSize()
        ' The window is fitted to the grid's full cell size plus fixed margins, so it follows the
        ' log's row and column count.
        Me.Width = dgvTh.AllCellWidth + 15
        Me.Height = dgvTh.AllCellHeight + 162
    End Sub

    Private Sub ChangeMeasData(ByVal DataNum As Integer)
        ' Indexes at or past the measurement count leave the display unchanged.
        If (DataNum < m_TempData.MeasureDataQty) Then
            Dim MeasData As clsTempData.clsMeasureData = CType(m_TempData.Item(DataNum), clsTempData.clsMeasureData)

            lblDateTime.Text = MeasData.DateTime.ToString()

            Dim DiffMin As System.TimeSpan = MeasData.DateTime - m_TempData.StartDateTime
            ' Total whole seconds since the first measurement, divided by 60 and rounded;
            ' milliseconds are dropped. For example, 1 day 2 h 3 min 30 s gives 93810 s and 1563.5
            ' min, which shows as 1564. Math.Round rounds halves to even, so 150 s shows 2, not 3.
            lblMinits.Text = Math.Round((((DiffMin.Days * 24 + DiffMin.Hours) * 60 + DiffMin.Minutes) * 60 + DiffMin.Seconds) / 60)
            dgvTh.SetMeasureData(MeasData)

            ' One decimal place, for example 25.46 shows as "25.5".
            lblAverage.Text = String.Format("{0:F1}", MeasData.Average)
            lblMax.Text = String.Format("{0:F1}", MeasData.Max)
            lblMin.Text = String.Format("{0:F1}", MeasData.Min)
            lblDiff.Text = String.Format("{0:F1}", MeasData.Dif)


        End If
    End Sub

End Class
