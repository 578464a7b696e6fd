' A Windows Forms panel that frames a command index and data bytes into a packet, sends it through
' frmTerminal's port and collects the reply as raw bytes. The packet is laid out as index,
' two-byte big-endian total length, data, then a trailing checksum byte. After the write,
' WaitResponse pumps messages until one of two things happens: timWait expires, or timCheckComm
' sees the received byte count stop growing. m_IsLocked rejects any new send while one is pending,
' since DoEvents lets button and key events run in the middle of a send. Both the sent fields and
' the received hex are shown in the form's text boxes.
Option Strict Off
Option Explicit On 
Public Class frmSPProtocol
    Dim m_IsLocked As Boolean
    Const COMM_CHECK_INTERVAL As Integer = 20
    Dim m_Finished As Boolean
    ''' <summary>
    ''' Byte count seen at the previous timCheckComm tick; it is reset to 0 at the start of each
    ''' wait.
    ''' </summary>
    Dim m_LastReadSize

    Public Enum ErrorCode
        Normal = 0
        TimeOut = 1
        ResponseSizeEror = 2
        CommandOtherError = 3
        Locked = 4
        CommPortCannotOpen = 5
    End Enum

    ''' <summary>
    ''' Wait time in milliseconds, held as the text of txtWaitTime; Val turns text that is not
    ''' numeric into 0.
    ''' </summary>
    Property WaitMilliSec()
        Get
            Return Val(txtWaitTime.Text)
        End Get
        Set(ByVal Value)
            txtWaitTime.Text = Value
        End Set
    End Property


    Public Function SendAndReceiveData(ByVal Index As Byte, ByRef SendData() As Byte, ByRef Response() As Byte) As ErrorCode
        Dim PacketData() As Byte
        Dim WaitTime As Integer
        Dim ReceivedData() As Byte
        Dim RetCode As ErrorCode
        Dim I As Integer

        ' This flag stops a second send from starting while the message loop is running inside
        ' WaitResponse.
        If m_IsLocked = True Then
            Return ErrorCode.Locked
        End If
        m_IsLocked = True

        ' The upper bound is data length + 3, so the array holds data length + 4 elements, the
        ' same as PacketLen in CreateSendPacket; for 2 data bytes that is indices 0..5.
        ReDim PacketData(SendData.Length + 3)
        CreateSendPacket(Index, SendData, PacketData)

        txtTxCI.Text = clsCommon.Hex2(Index)
        txtTxLen.Text = clsCommon.Hex4(PacketData.Length)
        txtTxData.Text = clsCommon.StringHexFromBytes(SendData)
        txtTxCS.Text = clsCommon.Hex2(PacketData(PacketData.Length - 1))

        WaitTime = Val(txtWaitTime.Text)

        ReceivedData = Nothing

        RetCode = SendCommandAndReceive(PacketData, WaitTime, ReceivedData)
        DispResponseData(ReceivedData)

        ' Response is left untouched on any error code, so callers should read it only when the
        ' result is Normal.
        If RetCode = ErrorCode.Normal Then
            ReDim Response(ReceivedData.Length - 1)

            For I = 0 To ReceivedData.Length - 1
                Response(I) = ReceivedData(I)
            Next I
        End If

        m_IsLocked = False
        Return RetCode
    End Function

    Public Sub CreateSendPacket(ByVal Index As Byte, ByRef Data() As Byte, ByRef PacketData() As Byte)
        Dim PacketLen As Integer
        Dim I As Integer

        If IsArray(Data) = False Or IsArray(PacketData) = False Then Exit Sub

        PacketData(0) = Index
        PacketLen = 4 + Data.Length
        ' High byte of the big-endian length. For 300 data bytes, PacketLen is 304, so this byte
        ' is 1 and the next one is 48.
        PacketData(1) = IIf(PacketLen < 0, (PacketLen + 65536) \ 256, PacketLen \ 256)
        PacketData(2) = PacketLen And 255
        For I = 0 To Data.Length - 1
            PacketData(I + 3) = Data(I)
        Next I

        ' The checksum is computed over the whole array while its last element is still the 0 left
        ' by ReDim, and is then stored in that last element.
        PacketData(PacketLen - 1) = clsCommon.CalcChecksum(PacketData)
    End Sub


    Private Function SendCommandAndReceive(ByVal Command() As Byte, ByVal WaitTime As Integer, ByRef Responce() As Byte) As ErrorCode
        Dim PortStatus As Boolean
        Dim ReadSize
        Dim ret

        Try
            ' A Windows Forms Timer rejects an Interval below 1, so a zero or negative wait, such
            ' as one from text that is not numeric, becomes 1 ms.
            If WaitTime <= 0 Then
                WaitTime = 1
            End If
            With frmTerminal
                ' The port state is recorded before opening it, so the Finally block closes the
                ' port only when this call opened it.
                PortStatus = .IsOpen
                .PortOpen()
                .ClearReadBuffer()
                .Write(Command, 0, Command.Length)
                WaitResponse(WaitTime)
                ' Whatever has arrived by the end of the wait is taken as the whole response; any
                ' bytes that come later stay in the buffer, which ClearReadBuffer empties before
                ' the next send.
                ReadSize = .BytesToRead
                If ReadSize > 0 Then
                    ReDim Responce(ReadSize - 1)
                    .Read(Responce, 0, ReadSize)
                    ret = ErrorCode.Normal
                Else
                    ret = ErrorCode.TimeOut
                End If
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            ret = ErrorCode.CommPortCannotOpen
        Finally
            If Not PortStatus Then
                Try
                    frmTerminal.PortClose()
                Catch ex As Exception
                End Try
            End If
        End Try

        Return ret
    End Function

    Private Sub WaitResponse(ByVal WaitTime)
        With timWait
            .Enabled = False
            .Interval = WaitTime
            .Enabled = True
        End With

        CheckCommTimerStart()
        ' The loop exits when the timWait tick disables the timer, or when the stability check
        ' sets m_Finished, whichever comes first.
        Do While timWait.Enabled = True
            My.Application.DoEvents()
            If m_Finished Then Exit Do
        Loop
        CheckCommTimerStop()
    End Sub

    Public Function ErrorMessage(ByVal ErrCode As ErrorCode) As String
        Dim Ret As String

        Select Case ErrCode
            Case ErrorCode.TimeOut
                Ret = "Time Out"
            Case ErrorCode.ResponseSizeEror
                Ret = "Response Size Error"
            Case ErrorCode.CommandOtherError
                Ret = "Other Error"
            Case ErrorCode.Locked
                Ret = "Locked"
            Case ErrorCode.CommPortCannotOpen
                Ret = "Can't open port"
            Case Else
                ' Normal also maps to an empty string.
                Ret = ""
        End Select

        Return Ret
    End Function

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Dim CI() As Byte
        Dim Data() As Byte
        Dim Res() As Byte
        Dim ErrCode As ErrorCode

        If txtTxData.Text = "" Then Exit Sub

        CI = clsCommon.BytesFromStringHex(txtTxCI.Text)
        Data = clsCommon.BytesFromStringHex(txtTxData.Text)

        Res = Nothing
        ' The result is not used here, because SendAndReceiveData already shows the reply in
        ' txtRxData. Only the first byte of the CI text is sent.
        ErrCode = SendAndReceiveData(CI(0), Data, Res)
    End Sub

    Private Sub txtTxData_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTxData.KeyDown
        Dim CI() As Byte
        Dim Data() As Byte
        Dim Res() As Byte
        Dim ErrCode As ErrorCode

        If e.KeyCode = Keys.Enter AndAlso txtTxData.Text <> "" Then
            CI = clsCommon.BytesFromStringHex(txtTxCI.Text)
            Data = clsCommon.BytesFromStringHex(txtTxData.Text)

            Res = Nothing
            ErrCode = SendAndReceiveData(CI(0), Data, Res)
        End If
    End Sub

    Private Sub timWait_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timWait.Tick
        timWait.Enabled = False
    End Sub

    Private Sub CheckCommTimerStart()
        m_Finished = False
        m_LastReadSize = 0
        With timCheckComm
            .Interval = COMM_CHECK_INTERVAL
            .Enabled = True
        End With
    End Sub

    Private Sub CheckCommTimerStop()
        timCheckComm.Enabled = False
    End Sub

    Private Sub timCheckComm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timCheckComm.Tick
        Dim CurBytesToRead

        CurBytesToRead = frmTerminal.BytesToRead
        ' The reply is treated as complete once bytes are present and no new ones came in during a
        ' 20 ms interval. For example, 5 bytes are seen against a last count of 0, so the wait
        ' goes on; at the next tick 5 are seen against 5, so it finishes.
        If CurBytesToRead > 0 And CurBytesToRead = m_LastReadSize Then
            m_Finished = True
            timCheckComm.Enabled = False
        End If
        m_LastReadSize = CurBytesToRead
    End Sub

    Private Sub DispResponseData(ByVal ResponseData() As Byte)
        Dim DataLen

        ' Nothing is passed in on a timeout or error, so the display is cleared.
        If IsArray(ResponseData) Then
            DataLen = ResponseData.Length
        Else
            DataLen = 0
        End If
        If DataLen > 0 Then
            txtRxData.Text = clsCommon.StringHexFromBytes(ResponseData)
        Else
            txtRxData.Text = ""
        End If
    End Sub
End Class
