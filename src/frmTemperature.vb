' Reads the thermistor bytes from FPGA RAM and turns them into a temperature grid with summary
' statistics. MeasThAndSetGrid first fills one byte buffer from m_Command in fixed-size chunks. It
' then walks the grid row by row, using m_ThColumns to decide which columns hold a sensor and
' m_ThAddress to choose each one's byte. Every value is written both to the returned
' clsMeasureData and to dgvTh.
Partial Public Class frmTemperature
    Inherits Form

    Private components As System.ComponentModel.IContainer

    Private m_Command As New clsCommand
    ''' <summary>
    ''' Each chunk is copied whole, so the buffer length must be a multiple of this.
    ''' </summary>
    Const TH_RAM_READ_SIZE As Integer = 32
    ''' <summary>
    ''' The FPGA RAM that holds the thermistor readings, one byte per address.
    ''' </summary>
    Const TH_RAM As Integer = 1

    ''' <summary>
    ''' Its 14 ones form 7 adjacent pairs, one pair per address in an m_ThAddress row, so
    ''' COLUMN_SIZE must not exceed these 28 entries.
    ''' </summary>
    Private m_ThColumns() As Integer = {1, 1, 0, 1, 1, 0, 0, 0, 0, 1, 1, 0, _
                                        0, 1, 1, 0, 0, 0, 0, 1, 1, 0, 1, 1, _
                                        1, 1, 0, 0}
    ''' <summary>
    ''' Row r only uses offsets 8r to 8r+7, which is why the buffer holds ROW_SIZE * 8 bytes.
    ''' </summary>
    Private m_ThAddress(,) As Object = {{0, 1, 2, 5, 6, 7, 4}, {8, 9, 10, 13, 14, _
                                        15, 12}, {16, 17, 18, 21, 22, 23, 20}, {24, 25, 26, 29, 30, 31, _
                                        28}, {32, 33, 34, 37, 38, 39, 36}, {40, 41, 42, 45, 46, 47, _
                                        44}, {48, 49, 50, 53, 54, 55, 52}, {56, 57, 58, 61, 62, 63, _
                                        60}, {64, 65, 66, 69, 70, 71, 68}, {72, 73, 74, 77, 78, 79, _
                                        76}, {80, 81, 82, 85, 86, 87, 84}, {88, 89, 90, 93, 94, 95, 92}}
    Private m_TemperatureTh As New clsTemperatureTh

    ''' <summary>
    ''' Reads the thermistor RAM and lays it on the grid: a column whose m_ThColumns entry is 0
    ''' holds NO_DATA, and each pair of adjacent 1-columns of row r shows the next address of
    ''' m_ThAddress(r, ...). Average, Max, Min and Dif cover the cells that hold a temperature.
    ''' </summary>
    Private Function MeasThAndSetGrid() As clsTempData.clsMeasureData
        Dim th(ROW_SIZE * 8 - 1) As Byte
        Dim recvData As Byte() = Nothing
        ' Any failed chunk throws before the grid is touched.
        For address As Integer = 0 To th.Length - 1 Step TH_RAM_READ_SIZE
            Dim sendData() As Byte = {clsCommand.COM_FPGA_RAM, TH_RAM, 0, address, TH_RAM_READ_SIZE}
            If m_Command.SendCommandAndCheckSize(sendData, recvData, TH_RAM_READ_SIZE, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            Array.Copy(recvData, 0, th, address, TH_RAM_READ_SIZE)
        Next

        Dim measureData As New clsTempData.clsMeasureData(COLUMN_SIZE, ROW_SIZE)
        Dim sum As Double = 0
        Dim count As Integer = 0
        measureData.DateTime = Now
        For row As Integer = 0 To ROW_SIZE - 1
            Dim thCount As Integer = 0
            For col As Integer = 0 To COLUMN_SIZE - 1
                Dim temperature As Double = clsTempData.NO_DATA
                If m_ThColumns(col) = 1 Then
                    ' thCount \ 2 gives both columns of a pair the same sensor: in row 1, columns
                    ' 3 and 4 see thCount 2 and 3, both map to index 1 and read address 9.
                    temperature = TemperatureFromTh(th(m_ThAddress(row, thCount \ 2)))
                    thCount += 1
                End If
                measureData(col, row) = temperature
                dgvTh.SetTemperatureData(col, row, temperature)
                If temperature <> clsTempData.NO_DATA And temperature <> clsTempData.SHORT_ERROR And temperature <> clsTempData.OPEN_ERROR Then
                    ' count = 0 seeds Max and Min with the first valid reading.
                    If count = 0 OrElse temperature > measureData.Max Then measureData.Max = temperature
                    If count = 0 OrElse temperature < measureData.Min Then measureData.Min = temperature
                    sum += temperature
                    count += 1
                End If
            Next
        Next
        ' If no cell is valid, Average keeps its default and Dif comes from whatever Max and Min
        ' already hold.
        If count > 0 Then measureData.Average = sum / count
        measureData.Dif = measureData.Max - measureData.Min
        Return measureData
    End Function

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
