Public Class frmTerminal
    Private m_Setting As New clsSetting

    ''' <summary>
    ''' Opens the port named by clsSetting CommPort. An open port is left as it is.
    ''' </summary>
    Public Sub PortOpen()
        If Not SerialPort1.IsOpen Then
            SerialPort1.PortName = m_Setting.GetValue(clsSetting.Key.CommPort)
            SerialPort1.Open()
        End If
    End Sub

    Public Sub PortClose()
        SerialPort1.Close()
    End Sub

    Public ReadOnly Property IsOpen() As Boolean
        Get
            Return SerialPort1.IsOpen
        End Get
    End Property

    Public ReadOnly Property BytesToRead() As Integer
        Get
            Return SerialPort1.BytesToRead
        End Get
    End Property

    Public Sub ClearReadBuffer()
        SerialPort1.DiscardInBuffer()
    End Sub

    Public Sub Write(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer)
        SerialPort1.Write(buffer, offset, count)
    End Sub

    Public Function Read(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer) As Integer
        Return SerialPort1.Read(buffer, offset, count)
    End Function

    Private Sub frmTerminal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbPort.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
        cmbPort.Text = m_Setting.GetValue(clsSetting.Key.CommPort)
    End Sub

    ''' <summary>
    ''' Keeps the port name; an open port is closed so that the next exchange opens the new one.
    ''' </summary>
    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        m_Setting.SetValue(clsSetting.Key.CommPort, cmbPort.Text)
        PortClose()
    End Sub
End Class
