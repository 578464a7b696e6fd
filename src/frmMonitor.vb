' Holds one clsCommand, one clsTemperatureTh and two flags starting False; construction only runs
' InitializeComponent.
Partial Public Class frmMonitor
    Private m_Command As New clsCommand
    Private m_TemperatureTh As New clsTemperatureTh
    Private m_IsUpdateSetting As Boolean = False
    Private m_isUpdateReading As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
