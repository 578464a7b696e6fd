''' <summary>
''' Shows a grid of temperature readings in a DataGridView, with row 0 and column 0 used as gray
''' two-digit index titles. The constructor hides the built-in headers and calls SetCellCount, which
''' makes the grid one row and one column larger than requested to hold those titles. Callers pass
''' zero-based data coordinates, and each is shifted by one into the grid. SetMeasureData writes
''' each reading through SetTemperatureData, which turns the error and no-data markers into text and
''' colors, and then highlights cells equal to the min or max. ClearData resets only the value
''' cells, so the titles stay.
''' </summary>
Public Class clsTempGrid
  Inherits DataGridView

  ''' <summary>
  ''' Width of each value column; the title column is fixed at 18.
  ''' </summary>
  Const GRID_COLUMN_WIDTH As Integer = 36
  Const GRID_ROW_HEIGHT As Integer = 36

  Const DEFAULT_COLUMN_COUNT As Integer = 28
  Const DEFAULT_ROW_COUNT As Integer = 12

  Dim NormalValueFont As Font = New Font("MS UI Gothic", 9, FontStyle.Regular)
  Dim MinValueFont As Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
  Dim MaxValueFont As Font = New Font("MS UI Gothic", 9, FontStyle.Bold)

  'Grid全体の高さ
  Public ReadOnly Property AllCellHeight As Integer
    Get
      ' Example: 13 rows gives 36*12+18 = 450, where 18 is the title row.
      Return GRID_ROW_HEIGHT * (RowCount - 1) + 18
    End Get
  End Property
  'Grid全体の幅
  Public ReadOnly Property AllCellWidth As Integer
    Get
      ' With the default 28 columns there are 29 grid columns, so the width is 36*28+18 = 1026.
      Return GRID_COLUMN_WIDTH * (ColumnCount - 1) + 18
    End Get
  End Property

  '温度点数設定(タイトル含)
  Public Sub SetCellCount(ByVal ColCount As Integer, ByVal RowCount As Integer)
    With Me

      '行の高さ
      .RowTemplate.Height = GRID_ROW_HEIGHT
      .RowTemplate.ReadOnly = True
      '行数
      .RowCount = RowCount + 1
      '列数
      .ColumnCount = ColCount + 1

      'タイトル幅
      .Columns(0).Width = 18

      '列のタイトル
      For y As Integer = 1 To .ColumnCount - 1
        ' Titles start from 1, so the first data column shows "01".
        .Item(y, 0).Value = Format(y, "00")
        .Item(y, 0).Style.BackColor = Color.LightGray
        .Columns(y).Width = GRID_COLUMN_WIDTH
      Next

      '行のタイトル
      .Rows(0).Height = 18
      ' Here x counts rows, unlike in the other loops.
      For x As Integer = 1 To .RowCount - 1
        .Item(0, x).Value = Format(x, "00")
        .Item(0, x).Style.BackColor = Color.LightGray
      Next

    End With

  End Sub

  '全データクリア
  Public Sub ClearData()

    With Me
      '全部クリア
      For y As Integer = 1 To .RowCount - 1
        For x As Integer = 1 To .ColumnCount - 1
          With .Item(x, y)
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

  '測定値を設定すのに使う
  Public Sub SetMeasureData(ByVal measureData As clsTempData.clsMeasureData)

    For y As Integer = 0 To measureData.RowSize - 1
      For x As Integer = 0 To measureData.ColSize - 1
        ' No tooltip is passed, so any existing tooltip is reset to empty.
        SetTemperatureData(x, y, measureData(x, y))
        With Me(x + 1, y + 1).Style

          ' Min is checked first, so if all values are equal every cell gets the min style.
          If measureData(x, y) = measureData.Min Then
            .Font = MinValueFont
            .ForeColor = frmTemperatureColor.MinForeColor
          ElseIf measureData(x, y) = measureData.Max Then
            .Font = MaxValueFont
            .ForeColor = frmTemperatureColor.MaxForeColor
          Else
            .Font = NormalValueFont
            .ForeColor = frmTemperatureColor.NormalForeColor
          End If

        End With
      Next
    Next

  End Sub

  '任意の点の温度値を設定
  Public Sub SetTemperatureData(ByVal col As Integer, ByVal row As Integer, ByVal temperature As Double, Optional ByVal tooltip As String = "")

    With Me(col + 1, row + 1)
      .ToolTipText = tooltip
      ' The markers are matched by exact equality and checked before the color mapping, so they
      ' never get a temperature color.
      If temperature = clsTempData.SHORT_ERROR Then
        .Value = "Short" & vbNewLine & "Error"
        .Style.BackColor = Color.Red
      ElseIf temperature = clsTempData.OPEN_ERROR Then
        .Value = "Open" & vbNewLine & "Error"
        .Style.BackColor = Color.Red
      ElseIf temperature = clsTempData.NO_DATA Then
        .Value = "-"
        .Style.BackColor = Color.Gray
      Else
        ' For example, 23.456 is shown as "23.5".
        .Value = Format(temperature, "F1")
        .Style.BackColor = frmTemperatureColor.ChgColorFromTemperature(temperature)
      End If
    End With

  End Sub

  Public Sub New()
    MyBase.New()

    With Me
      .AllowUserToAddRows = False
      .AllowUserToDeleteRows = False
      .AllowUserToResizeColumns = False
      .AllowUserToResizeRows = False
      .RowHeadersVisible = False
      .ColumnHeadersVisible = False

      .Columns.Clear()

      ' Wrapping lets the two-line error text show in one cell.
      .DefaultCellStyle.WrapMode = DataGridViewTriState.True
      .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
      .DefaultCellStyle.Font = NormalValueFont

      'デフォルトの列数
      .SetCellCount(DEFAULT_COLUMN_COUNT, DEFAULT_ROW_COUNT)

    End With

  End Sub

End Class
