' Edits one red, green and blue correction byte per cell for a grid of up to 6 columns by 16 rows,
' and exchanges those bytes with FPGA RAM over the terminal form's port. A grid of read-only
' RichTextBox cells, with a header row and a header column, mirrors the m_Correction array.
' SelectRegion shades the area set by nudColQty and nudRowQty, and SelectCell highlights one cell
' and loads its bytes into nudR, nudG and nudB. Changing one of those spin boxes stores the byte,
' redraws the cell and writes that cell's three bytes to the device, while the read button pulls
' all 288 bytes back. Event handlers do nothing until Load has built the cells, since they first
' test m_Cell(0, 0).
Option Explicit On
Option Infer Off

Public Class frmLedUnit

    ' Constants
    '===================================================================================
    Private Const CELL_ROW_HEIGHT As Integer = 18
    Private Const CELL_COLUMN_HEADER_WIDTH As Integer = 20
    Private Const CELL_COLUMN_WIDTH As Integer = 90
    Private Const ROW_QTY As Integer = 16
    Private Const COL_QTY As Integer = 6
    Private Const COLOR_QTY As Integer = 3
    Private Const DEFAULT_UNIT_CORRECTION As Integer = 255
    Private Const DEFAULT_UNIT_COL_NUM As Integer = 2
    Private Const DEFAULT_UNIT_ROW_NUM As Integer = 10

    Private Const RED As Integer = 0
    Private Const GREEN As Integer = 1
    Private Const BLUE As Integer = 2

    ' Variables
    '===================================================================================
    Private m_Command As New clsCommand
    ''' <summary>
    ''' Indexed from zero by column, row and colour, so 1-based grid position (col, row) lives at
    ''' (col - 1, row - 1); its device address is (col - 1) * 16 + (row - 1), from 0 to 95.
    ''' </summary>
    Private m_Correction(COL_QTY - 1, ROW_QTY - 1, COLOR_QTY - 1) As Byte
    ''' <summary>
    ''' 1-based grid position of the yellow cell whose bytes the spin boxes edit.
    ''' </summary>
    Private m_SelectedRow As Integer = 1
    Private m_SelectedCol As Integer = 1
    ''' <summary>
    ''' Holds 7 by 17 boxes: index 0 of each dimension is the header column or header row, and
    ''' indices 1 and up are data cells.
    ''' </summary>
    Private m_Cell(COL_QTY, ROW_QTY) As RichTextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub CreateCell()
        Dim r As Integer
        Dim c As Integer

        ' Both loops run to the upper bound inclusive, so the header row and header column are
        ' built along with the data cells.
        For r = 0 To ROW_QTY
            For c = 0 To COL_QTY
                m_Cell(c, r) = New RichTextBox
                Me.Controls.Add(m_Cell(c, r))
                With m_Cell(c, r)
                    .Top = (r * CELL_ROW_HEIGHT) + 100
                    .Height = CELL_ROW_HEIGHT
                    .ScrollBars = RichTextBoxScrollBars.None
                    .WordWrap = False

                    If r = 0 Then
                        ' For the corner cell, c = 0, this gives Left = -70, so its visible part
                        ' ends at x = 20, where column 1 begins.
                        .Left = ((c - 1) * CELL_COLUMN_WIDTH) + CELL_COLUMN_HEADER_WIDTH
                        .Width = CELL_COLUMN_WIDTH
                        .Text = c
                        .BackColor = Drawing.Color.LightGray
                    ElseIf c = 0 Then
                        .Text = r
                        .Left = 0
                        .Width = CELL_COLUMN_HEADER_WIDTH
                        .BackColor = Drawing.Color.LightGray
                    Else
                        .Left = ((c - 1) * CELL_COLUMN_WIDTH) + CELL_COLUMN_HEADER_WIDTH
                        .Width = CELL_COLUMN_WIDTH
                        Call UpdateCellData(c, r)
                    End If
                    ' Protecting the whole text keeps the user from typing into any cell.
                    .SelectAll()
                    .SelectionProtected = True
                End With
            Next
        Next
    End Sub

    ''' <summary>
    ''' Paints every cell gray, then paints indices 0 to col and 0 to row white, so the header cells
    ''' at index 0 turn white too; for example, (2, 10) leaves columns 1 and 2, rows 1 to 10, white.
    ''' Any yellow highlight is painted over, so callers run SelectCell afterwards.
    ''' </summary>
    Private Sub SelectRegion(ByVal col As Integer, ByVal row As Integer)
        Dim r As Integer
        Dim c As Integer

        For c = 0 To COL_QTY
            For r = 0 To ROW_QTY
                m_Cell(c, r).BackColor = Drawing.Color.LightGray
            Next
        Next
        For c = 0 To col
            For r = 0 To row
                m_Cell(c, r).BackColor = Drawing.Color.White
            Next
        Next
    End Sub

    Private Sub SelectCell(ByVal col As Integer, ByVal row As Integer)
        m_Cell(m_SelectedCol, m_SelectedRow).BackColor = Drawing.Color.White
        ' The selection is stored before the spin boxes are set, so the ValueChanged handlers they
        ' fire compare against this cell's bytes, find them equal and send nothing.
        m_SelectedCol = col
        m_SelectedRow = row
        m_Cell(col, row).BackColor = Drawing.Color.Yellow
        nudR.Value = m_Correction(col - 1, row - 1, RED)
        nudG.Value = m_Correction(col - 1, row - 1, GREEN)
        nudB.Value = m_Correction(col - 1, row - 1, BLUE)
        Call UpdateCellData(col, row)
    End Sub

    Private Sub UpdateCellData(ByVal col As Integer, ByVal row As Integer)
        Call SetCellData(m_Cell(col, row), m_Correction(col - 1, row - 1, RED), m_Correction(col - 1, row - 1, GREEN), m_Correction(col - 1, row - 1, BLUE))
    End Sub

    ''' <summary>
    ''' Writes two spaces, then '(' and three right-aligned fields 3 wide; for 255, 5 and 40 the
    ''' text is '  (255,  5, 40)', so characters 3-5, 7-9 and 11-13 hold the red, green and blue
    ''' digits that get coloured.
    ''' </summary>
    Private Sub SetCellData(ByVal cell As RichTextBox, ByVal r_value As Byte, ByVal g_value As Byte, ByVal b_value As Byte)
        With cell
            .SelectAll()
            ' Protection is lifted around the rewrite and restored at the end.
            .SelectionProtected = False
            .Text = String.Format("  ({0,3},{1,3},{2,3})", r_value, g_value, b_value)
            .Select(3, 3)
            .SelectionColor = Drawing.Color.Red
            .Select(7, 3)
            .SelectionColor = Drawing.Color.Green
            .Select(11, 3)
            .SelectionColor = Drawing.Color.Blue
            .SelectAll()
            .SelectionProtected = True
        End With
    End Sub

    Private Sub SendFpgaRamWrCommand(ByVal col As Integer, ByVal row As Integer)
        Try
            Dim idx As Integer
            Dim txData(5) As Byte
            Dim rxData As Object = Nothing

            ' Frame layout: command code, 2, colour index 0 to 2, cell address, 1, then the byte
            ' to write.
            txData(0) = clsCommand.COM_FPGA_RAM
            txData(1) = &H2

            ' The port is opened on each call and closed in Finally, even when a send fails.
            frmTerminal.PortOpen()

            ''BYTEPATH(W)「補正RAM」
            For idx = 0 To COLOR_QTY - 1
                txData(2) = CByte(idx)
                ' Example: col 3, row 5 gives 2 * 16 + 4 = 36.
                txData(3) = CByte(((col - 1) * ROW_QTY) + (row - 1))
                txData(4) = 1
                txData(5) = m_Correction(col - 1, row - 1, idx)
                ' All three colours of the cell are written, not only the one that changed; a
                ' failed send ends the loop, skips the later colours and shows the exception
                ' message.
                If m_Command.SendCommandAndCheckSize(txData, rxData, 1, 200, 3) = False Then
                    Throw New Exception("通信ができません")
                End If
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        Finally
            frmTerminal.PortClose()
        End Try
    End Sub

    ''' <summary>
    ''' Reads all 6 by 16 cells with three colours each, 288 request-reply exchanges, using the
    ''' write frame without its value byte.
    ''' </summary>
    Private Sub SendFpgaRamRdCommand()
        Try
            Dim colorIdx As Byte
            Dim colIdx As Byte
            Dim rowIdx As Byte
            Dim txData(4) As Byte
            Dim rxData As Object = Nothing

            txData(0) = clsCommand.COM_FPGA_RAM
            txData(1) = &H2

            frmTerminal.PortOpen()

            For colIdx = 1 To COL_QTY
                For rowIdx = 1 To ROW_QTY
                    ''BYTEPATH(R)「補正RAM」
                    For colorIdx = 0 To COLOR_QTY - 1
                        txData(2) = CByte(colorIdx)
                        txData(3) = CByte(((colIdx - 1) * ROW_QTY) + (rowIdx - 1))
                        txData(4) = 1
                        If m_Command.SendCommandAndCheckSize(txData, rxData, 1, 200, 3) = False Then
                            Throw New Exception("通信ができません")
                        End If
                        ' The first reply byte becomes the stored value and the cell is redrawn at
                        ' once, so after a failure the cells already read keep their new values
                        ' and the rest keep their old ones.
                        m_Correction(colIdx - 1, rowIdx - 1, colorIdx) = CByte(rxData(0))
                        Call UpdateCellData(colIdx, rowIdx)
                    Next
                Next
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
        Finally
            frmTerminal.PortClose()
        End Try
        ' The spin boxes take the chosen board's values as read.
        Call SelectCell(m_SelectedCol, m_SelectedRow)
    End Sub

    Private Sub InitData()
        Dim r_idx As Integer
        Dim c_idx As Integer

        For r_idx = 1 To ROW_QTY
            For c_idx = 1 To COL_QTY
                ' Every colour of every cell starts at 255.
                m_Correction(c_idx - 1, r_idx - 1, RED) = DEFAULT_UNIT_CORRECTION
                m_Correction(c_idx - 1, r_idx - 1, GREEN) = DEFAULT_UNIT_CORRECTION
                m_Correction(c_idx - 1, r_idx - 1, BLUE) = DEFAULT_UNIT_CORRECTION
            Next
        Next

        ' Setting these raises their ValueChanged handlers, which skip because the cells do not
        ' exist yet; Load then applies the same 2 by 10 region directly.
        nudColQty.Value = DEFAULT_UNIT_COL_NUM
        nudRowQty.Value = DEFAULT_UNIT_ROW_NUM
    End Sub

    Private Sub frmLedUnit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call InitData()

        Call CreateCell()
        Call SelectRegion(DEFAULT_UNIT_COL_NUM, DEFAULT_UNIT_ROW_NUM)
        ' Selection starts at the top-left data cell, which also fills the spin boxes with its
        ' defaults.
        Call SelectCell(1, 1)
    End Sub

    Private Sub nudRowQty_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudRowQty.ValueChanged
        If m_Cell(0, 0) Is Nothing = False Then
            ' The region is drawn first and the selection second, because SelectRegion paints over
            ' the yellow highlight.
            Call SelectRegion(CInt(nudColQty.Value), CInt(nudRowQty.Value))
            Call SelectCell(CInt(nudUseCol.Value), CInt(nudUseRow.Value))
        End If
    End Sub

    Private Sub nudColQty_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudColQty.ValueChanged
        If m_Cell(0, 0) Is Nothing = False Then
            Call SelectRegion(CInt(nudColQty.Value), CInt(nudRowQty.Value))
            Call SelectCell(CInt(nudUseCol.Value), CInt(nudUseRow.Value))
        End If
    End Sub

    Private Sub nudUseRow_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudUseRow.ValueChanged
        If m_Cell(0, 0) Is Nothing = False Then
            ' Only the highlighted cell changes here; the region shading stays as it is.
            Call SelectCell(CInt(nudUseCol.Value), CInt(nudUseRow.Value))
        End If
    End Sub

    Private Sub nudUseCol_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudUseCol.ValueChanged
        If m_Cell(0, 0) Is Nothing = False Then
            Call SelectCell(CInt(nudUseCol.Value), CInt(nudUseRow.Value))
        End If
    End Sub

    Private Sub nudR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudR.ValueChanged
        If m_Cell(0, 0) Is Nothing = False Then
            ' This check stops a write when SelectCell merely loads the box, so only a real change
            ' to the value reaches the device.
            If m_Correction(m_SelectedCol - 1, m_SelectedRow - 1, RED) <> nudR.Value Then
                ' The box is disabled during the blocking send so no further change arrives
                ' mid-write, then re-enabled and focused again.
                nudR.Enabled = False
                m_Correction(m_SelectedCol - 1, m_SelectedRow - 1, RED) = CByte(nudR.Value)
                Call UpdateCellData(m_SelectedCol, m_SelectedRow)
                Call SendFpgaRamWrCommand(m_SelectedCol, m_SelectedRow)
                nudR.Enabled = True
                nudR.Focus()
            End If
        End If
    End Sub

    Private Sub nudG_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudG.ValueChanged
        If m_Cell(0, 0) Is Nothing = False Then
            If m_Correction(m_SelectedCol - 1, m_SelectedRow - 1, GREEN) <> nudG.Value Then
                nudG.Enabled = False
                m_Correction(m_SelectedCol - 1, m_SelectedRow - 1, GREEN) = CByte(nudG.Value)
                Call UpdateCellData(m_SelectedCol, m_SelectedRow)
                Call SendFpgaRamWrCommand(m_SelectedCol, m_SelectedRow)
                nudG.Enabled = True
                nudG.Focus()
            End If
        End If
    End Sub

    Private Sub nudB_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudB.ValueChanged
        If m_Cell(0, 0) Is Nothing = False Then
            If m_Correction(m_SelectedCol - 1, m_SelectedRow - 1, BLUE) <> nudB.Value Then
                nudB.Enabled = False
                m_Correction(m_SelectedCol - 1, m_SelectedRow - 1, BLUE) = CByte(nudB.Value)
                Call UpdateCellData(m_SelectedCol, m_SelectedRow)
                Call SendFpgaRamWrCommand(m_SelectedCol, m_SelectedRow)
                nudB.Enabled = True
                nudB.Focus()
            End If
        End If
    End Sub

    Private Sub btnFpgaLucRamRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFpgaLucRamRead.Click
        ' The button stays disabled for the whole read of 288 exchanges, so it cannot be clicked
        ' again while the read runs.
        Me.btnFpgaLucRamRead.Enabled = False
        Call SendFpgaRamRdCommand()
        Me.btnFpgaLucRamRead.Enabled = True
    End Sub
End Class
