''' <summary>
''' Reads and writes one device register by address with the COM_REGISTER command, creating a new
''' clsCommand for each access. A read sends the command and the address and takes the single reply
''' byte as the value. A write adds the value as a third byte, and only the reply length of one byte
''' is checked. Any failure is rethrown as a communication-error exception that wraps the clsCommand
''' message. BitOn and BitOff read the register, change the bits and write it back, so each call
''' makes two separate exchanges. For example, BitOff with bits 04 writes the old value And FB.
''' </summary>
Public Class clsRegister
    Public Const Addr_OpenDetectColor As Byte = 8
    Public Const Addr_DC_R As Byte = 40
    Public Const Addr_DC_G As Byte = 41
    Public Const Addr_DC_B As Byte = 42
    Public Const Addr_DCValueSelect As Byte = 43
    Public Const Addr_WBUpdateEnable As Byte = 44
    Public Const Addr_DC_R_PD As Byte = 108
    Public Const Addr_DC_G_PD As Byte = 109
    Public Const Addr_DC_B_PD As Byte = 110
    Public Const Addr_LED_SCAN_WAIT As Byte = 111

    Public Shared Property Value(ByVal address As Byte) As Byte
        Get
            Dim ret As Byte
            Try
                Dim ComApp As New clsCommand()
                Dim Send(0 To 1) As Byte
                Dim Recv = Nothing

                Send(0) = clsCommand.COM_REGISTER
                Send(1) = address

                If Not ComApp.SendCommandAndCheckSize(Send, Recv, 1) Then
                    Throw New Exception(ComApp.Message)
                Else
                    ret = Recv(0)
                End If
            Catch ex As Exception
                Throw New Exception("通信エラーが発生しました", ex)
            End Try
            Return ret
        End Get
        Set(ByVal value As Byte)
            Try
                Dim ComApp As New clsCommand()
                Dim Send(0 To 2) As Byte
                Dim Recv = Nothing

                Send(0) = clsCommand.COM_REGISTER
                Send(1) = address
                Send(2) = value

                If Not ComApp.SendCommandAndCheckSize(Send, Recv, 1) Then
                    Throw New Exception(ComApp.Message)
                End If
            Catch ex As Exception
                Throw New Exception("通信エラーが発生しました", ex)
            End Try


        End Set
    End Property
    Public Shared Sub BitOn(ByVal address As Byte, ByVal bits As Byte)
        Try
            Value(address) = Value(address) Or bits
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Public Shared Sub BitOff(ByVal address As Byte, ByVal bits As Byte)
        Try
            Value(address) = Value(address) And (bits Xor &HFF)
        Catch ex As Exception
            Throw
        End Try
    End Sub
End Class
