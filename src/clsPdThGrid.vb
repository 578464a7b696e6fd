''' <summary>
''' Displays a clsPdThData as a read-only text grid whose row 0 and column 0 carry labels, with data
''' cells offset by one in both directions. SetCellCount must run first to size the grid and write
''' those labels. SetPdThData then fills each data cell according to the chosen display mode: a raw
''' value, an On-minus-Off value, or an OK/OPEN/SHRT verdict from CheckPd or CheckTh. The verdicts
''' compare readings against limits read through clsPdThSetting, and failing cells are painted red
''' over the checkerboard background from GetDefaultColor. ClearData blanks the data cells and
''' restores their style without touching the labels.
''' </summary>
Public Class clsPdThGrid
    Inherits DataGridView
    Private Const GRID_COLUMN_WIDTH As Integer = 36
    Private Const GRID_ROW_HEIGHT As Integer = 18
    ''' <summary>
    ''' The two background colours that GetDefaultColor alternates in 4 by 4 blocks.
    ''' </summary>
    Private DefaultColor As Color() = {Color.LightBlue, Color.LightGreen}
    Private ErrorColor As Color = Color.Red
    Private NormalValueFont As New Font("MS UI Gothic", 9, FontStyle.Regular)

    ''' <summary>
    ''' Verdict returned by CheckPd and CheckTh and shown as OK, OPEN or SHRT.
    ''' </summary>
    Private Enum ErrorStatus
        Ok
        OpenError
        ShortError
    End Enum

    Public Sub SetCellCount(ByVal ColCount As Integer, ByVal RowCount As Integer)
        With Me
            ' RowTemplate only affects rows created afterwards, so height and read-only are set
            ' before RowCount adds the rows.
            .RowTemplate.Height = GRID_ROW_HEIGHT
            .RowTemplate.ReadOnly = True
            ' The extra row and column hold the labels.
            .RowCount = RowCount + 1
            .ColumnCount = ColCount + 1
            ' The header column is 18 wide, the same 18 added in AllCellWidth.
            .Columns(0).Width = 18
            For colIdx As Integer = 1 To .ColumnCount - 1
                ' Each data column is labelled with two consecutive numbers, e.g. colIdx 1 gives
                ' "01 02" and colIdx 3 gives "05 06", in line with the doubled column count
                ' written to the log.
                .Item(colIdx, 0).Value = Format(colIdx * 2 - 1, "00") & " " & Format(colIdx * 2, "00")
                .Item(colIdx, 0).Style.BackColor = Color.LightGray
                .Columns(colIdx).Width = GRID_COLUMN_WIDTH
            Next
            .Rows(0).Height = GRID_ROW_HEIGHT
            For rowIdx As Integer = 1 To .RowCount - 1
                ' Row labels start at "01" for the first data row.
                .Item(0, rowIdx).Value = Format(rowIdx, "00")
                .Item(0, rowIdx).Style.BackColor = Color.LightGray
            Next
        End With
    End Sub

    Public ReadOnly Property AllCellHeight() As Integer
        Get
            ' Works out to 18 per row including the label row, e.g. RowCount 29 gives 18 * 28 + 18
            ' = 522.
            Return GRID_ROW_HEIGHT * (Me.RowCount - 1) + GRID_ROW_HEIGHT
        End Get
    End Property

    Public ReadOnly Property AllCellWidth() As Integer
        Get
            ' Data columns at 36 each plus the 18-wide label column, e.g. ColumnCount 29 gives 36
            ' * 28 + 18 = 1026.
            Return GRID_COLUMN_WIDTH * (Me.ColumnCount - 1) + 18
        End Get
    End Property

    Public Sub ClearData()
        With Me
            ' Both loops start at 1, so the labels in row 0 and column 0 are kept.
            For rowIdx As Integer = 1 To .RowCount - 1
                For colIdx As Integer = 1 To .ColumnCount - 1
                    With .Item(colIdx, rowIdx)
                        .Value = ""
                        .ToolTipText = ""
                        .Style.BackColor = Color.White
                        .Style.ForeColor = Color.Black
                        .Style.Font = NormalValueFont
                    End With
                Next
            Next
        End With
    End Sub


    ''' <summary>
    ''' Writes only the first ColSize by RowSize cells, so the grid must already have at least
    ''' ColSize + 1 columns and RowSize + 1 rows from SetCellCount. Modes read their grid whatever
    ''' its Exist flag, so a mode never loaded shows what that grid holds, 0 for a fresh instance.
    ''' </summary>
    Public Sub SetPdThData(ByVal pdthData As clsPdThData, _
                           ByVal displayMode As frmCheckPdTh.eDisplayMode)
        Dim cellValue As String
        For rowIdx As Integer = 0 To pdthData.RowSize - 1
            For colIdx As Integer = 0 To pdthData.ColSize - 1
                cellValue = ""
                ' Every cell starts from its checkerboard colour; only an OPEN or SHRT verdict
                ' replaces it with red.
                Dim cellColor As Color = GetDefaultColor(colIdx, rowIdx)
                Dim ToolTipText As String = ""
                Select Case displayMode
                    Case frmCheckPdTh.eDisplayMode.CheckPd
                        Select Case CheckPd(pdthData, colIdx, rowIdx)
                            Case ErrorStatus.OpenError
                                cellValue = "OPEN"
                                cellColor = ErrorColor
                            Case ErrorStatus.ShortError
                                cellValue = "SHRT"
                                cellColor = ErrorColor
                            Case Else
                                cellValue = "OK"
                        End Select
                    Case frmCheckPdTh.eDisplayMode.CheckTh
                        ' The tooltip carries the raw ThOff reading behind the verdict; in every
                        ' other mode it is set empty.
                        ToolTipText = pdthData.ReadData(clsPdThData.eDataMode.ThOff).PdThValue(colIdx, rowIdx)
                        Select Case CheckTh(pdthData, colIdx, rowIdx)
                            Case ErrorStatus.OpenError
                                cellValue = "OPEN"
                                cellColor = ErrorColor
                            Case ErrorStatus.ShortError
                                cellValue = "SHRT"
                                cellColor = ErrorColor
                            Case Else
                                cellValue = "OK"
                        End Select
                    Case frmCheckPdTh.eDisplayMode.RedOn
                        cellValue = pdthData.ReadData(clsPdThData.eDataMode.RedOn).PdThValue(colIdx, rowIdx)
                    Case frmCheckPdTh.eDisplayMode.RedOff
                        cellValue = pdthData.ReadData(clsPdThData.eDataMode.RedOff).PdThValue(colIdx, rowIdx)
                    Case frmCheckPdTh.eDisplayMode.RedDiffer
                        ' Difference modes show On minus Off, turned into text like the raw modes.
                        cellValue = pdthData.ReadData(clsPdThData.eDataMode.RedOn).PdThValue(colIdx, rowIdx) - pdthData.ReadData(clsPdThData.eDataMode.RedOff).PdThValue(colIdx, rowIdx)
                    Case frmCheckPdTh.eDisplayMode.GreenOn
                        cellValue = pdthData.ReadData(clsPdThData.eDataMode.GreenOn).PdThValue(colIdx, rowIdx)
                    Case frmCheckPdTh.eDisplayMode.GreenOff
                        cellValue = pdthData.ReadData(clsPdThData.eDataMode.GreenOff).PdThValue(colIdx, rowIdx)
                    Case frmCheckPdTh.eDisplayMode.GreenDiffer
                        cellValue = pdthData.ReadData(clsPdThData.eDataMode.GreenOn).PdThValue(colIdx, rowIdx) - pdthData.ReadData(clsPdThData.eDataMode.GreenOff).PdThValue(colIdx, rowIdx)
                    Case frmCheckPdTh.eDisplayMode.BlueOn
                        cellValue = pdthData.ReadData(clsPdThData.eDataMode.BlueOn).PdThValue(colIdx, rowIdx)
                    Case frmCheckPdTh.eDisplayMode.BlueOff
                        cellValue = pdthData.ReadData(clsPdThData.eDataMode.BlueOff).PdThValue(colIdx, rowIdx)
                    Case frmCheckPdTh.eDisplayMode.BlueDiffer
                        cellValue = pdthData.ReadData(clsPdThData.eDataMode.BlueOn).PdThValue(colIdx, rowIdx) - pdthData.ReadData(clsPdThData.eDataMode.BlueOff).PdThValue(colIdx, rowIdx)
                    Case frmCheckPdTh.eDisplayMode.RedScanOff
                        cellValue = pdthData.ReadData(clsPdThData.eDataMode.RedScanOff).PdThValue(colIdx, rowIdx)
                    Case frmCheckPdTh.eDisplayMode.GreenScanOff
                        cellValue = pdthData.ReadData(clsPdThData.eDataMode.GreenScanOff).PdThValue(colIdx, rowIdx)
                    Case frmCheckPdTh.eDisplayMode.BlueScanOff
                        cellValue = pdthData.ReadData(clsPdThData.eDataMode.BlueScanOff).PdThValue(colIdx, rowIdx)
                End Select
                ' The +1 offsets skip the label row and column.
                Me.Item(colIdx + 1, rowIdx + 1).Value = cellValue
                Me.Item(colIdx + 1, rowIdx + 1).Style.BackColor = cellColor
                Me.Item(colIdx + 1, rowIdx + 1).ToolTipText = ToolTipText
            Next

        Next
    End Sub

    Private Function GetDefaultColor(ByVal col As Integer, ByVal row As Integer) As Color
        Dim cellColor As Color
        ' Row and column each fall into the lower or upper half of a span of 8, and cells whose
        ' halves agree get the first colour. E.g. (col 5, row 1) has the column in the upper half
        ' and the row in the lower half, so it gets LightGreen, while (5, 5) gets LightBlue.
        If (((row Mod 8) < 4) And ((col Mod 8) < 4)) Or _
            (((row Mod 8) >= 4) And ((col Mod 8) >= 4)) Then
            cellColor = DefaultColor(0)
        Else
            cellColor = DefaultColor(1)
        End If
        Return cellColor
    End Function

    ''' <summary>
    ''' Short is tested first. OpenError is returned only when every colour difference is above
    ''' PdShortLimit and at least one is at or below PdOpenLimit.
    ''' </summary>
    Private Function CheckPd(ByVal pdThData As clsPdThData, ByVal col As Integer, ByVal row As Integer) As ErrorStatus
        ' Limits are read from the registry on every call, so once per cell; a non-numeric stored
        ' value fails the conversion to Integer.
        Dim pdThSetting As New clsPdThSetting
        Dim pdOpenLimit As Integer = pdThSetting.GetValue(clsPdThSetting.eKeys.PdOpenLimit)
        Dim pdShortLimit As Integer = pdThSetting.GetValue(clsPdThSetting.eKeys.PdShortLimit)
        Dim redDiffer, greenDiffer, blueDiffer As Integer
        ' Assigning the Double difference to an Integer rounds it to a whole number before the
        ' comparisons.
        redDiffer = (pdThData.ReadData(clsPdThData.eDataMode.RedOn).PdThValue(col, row) - pdThData.ReadData(clsPdThData.eDataMode.RedOff).PdThValue(col, row))
        greenDiffer = (pdThData.ReadData(clsPdThData.eDataMode.GreenOn).PdThValue(col, row) - pdThData.ReadData(clsPdThData.eDataMode.GreenOff).PdThValue(col, row))
        blueDiffer = (pdThData.ReadData(clsPdThData.eDataMode.BlueOn).PdThValue(col, row) - pdThData.ReadData(clsPdThData.eDataMode.BlueOff).PdThValue(col, row))
        ' E.g. with limits 5 and 29: differences 40, 30, 3 give ShortError; 40, 20, 35 give
        ' OpenError; 40, 30, 35 give Ok.
        If ((redDiffer <= pdShortLimit) Or (greenDiffer <= pdShortLimit) Or (blueDiffer <= pdShortLimit)) Then
            Return ErrorStatus.ShortError
        ElseIf ((redDiffer <= pdOpenLimit) Or (greenDiffer <= pdOpenLimit) Or (blueDiffer <= pdOpenLimit)) Then
            Return ErrorStatus.OpenError
        Else
            Return ErrorStatus.Ok
        End If
    End Function

    Private Function CheckTh(ByVal pdThData As clsPdThData, ByVal col As Integer, ByVal row As Integer) As ErrorStatus
        Dim pdThSetting As New clsPdThSetting
        ' The reading is rounded to Integer, and only ThOff is examined.
        Dim thOff As Integer = pdThData.ReadData(clsPdThData.eDataMode.ThOff).PdThValue(col, row)

        ' Open is tested first, so it wins if the limits overlap. With the defaults 240 and 15, a
        ' reading of 240 is OPEN, 15 is SHRT and 100 is OK.
        If thOff >= pdThSetting.GetValue(clsPdThSetting.eKeys.ThOpenLimit) Then
            Return ErrorStatus.OpenError
        ElseIf thOff <= pdThSetting.GetValue(clsPdThSetting.eKeys.ThShortLimit) Then
            Return ErrorStatus.ShortError
        Else
            Return ErrorStatus.Ok
        End If
    End Function

    Public Sub New()
        MyBase.New()
        With Me
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            ' The built-in headers are hidden because SetCellCount uses row 0 and column 0 as
            ' labels.
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .Columns.Clear()
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .DefaultCellStyle.Font = NormalValueFont
        End With
    End Sub

End Class
