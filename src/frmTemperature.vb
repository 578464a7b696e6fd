Partial Public Class frmTemperature
    Inherits Form

    Private components As System.ComponentModel.IContainer

    Private m_Command As New clsCommand
    Const TH_RAM_READ_SIZE As Integer = 32

    Private m_ThColumns() As Integer = {1, 1, 0, 1, 1, 0, 0, 0, 0, 1, 1, 0, _
                                        0, 1, 1, 0, 0, 0, 0, 1, 1, 0, 1, 1, _
                                        1, 1, 0, 0}
    ''' <summary>
    ''' Twelve rows, matching ROW_SIZE. Row n uses addresses 8n to 8n+7 in offset order 0, 1, 2, 5,
    ''' 6, 7, 4 and never offset 3, so row 11 runs from 88 to 95.
    ''' </summary>
    Private m_ThAddress(,) As Object = {{0, 1, 2, 5, 6, 7, 4}, {8, 9, 10, 13, 14, _
                                        15, 12}, {16, 17, 18, 21, 22, 23, 20}, {24, 25, 26, 29, 30, 31, _
                                        28}, {32, 33, 34, 37, 38, 39, 36}, {40, 41, 42, 45, 46, 47, _
                                        44}, {48, 49, 50, 53, 54, 55, 52}, {56, 57, 58, 61, 62, 63, _
                                        60}, {64, 65, 66, 69, 70, 71, 68}, {72, 73, 74, 77, 78, 79, _
                                        76}, {80, 81, 82, 85, 86, 87, 84}, {88, 89, 90, 93, 94, 95, 92}}
    Private m_TemperetureTh As New clsTemperatureTh

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can still be Nothing here, so it is checked before being disposed.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
