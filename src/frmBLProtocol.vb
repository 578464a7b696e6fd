''' <summary>
''' Builds a framed command from the hex fields on the form, sends it through frmTerminal's port,
''' waits for a reply, checks it and shows both frames. SendAndReceive blocks re-entry, then
''' SendAndReceiveSub lays out SRC/DIS, PCB, a two-byte LEN, the information bytes and an XOR EDC.
''' It passes the frame to SendCommandAndReceive and validates the reply with CheckResponse. During
''' the wait, timWait caps the total time, while timCheckComm sets m_Finished once the received byte
''' count stops growing. On Normal, the reply's information bytes are copied into Answer.
''' </summary>
Public Class frmBLProtocol
	''' <summary>
	''' Period in milliseconds of timCheckComm, so a reply counts as complete once no byte has
	''' arrived for about 20 ms.
	''' </summary>
	Private Const COMM_CHECK_INTERVAL As Integer = 20

	Enum ErrorCode
		Normal = 0
		TimeOut
		CommandEdcError
		CommandOtherError
		ResponseSizeEror
		ResponseEdcError
		Locked
		CommPortCannotOpen
	End Enum

	''' <summary>
	''' Set by timCheckComm_Tick and polled by the wait loop in WaitResponse.
	''' </summary>
	Private m_Finished As Boolean
	''' <summary>
	''' Byte count seen at the previous timCheckComm tick, reset to 0 before each wait.
	''' </summary>
	Private m_LastReadSize
	''' <summary>
	''' Needed because WaitResponse pumps DoEvents, so a second click or Enter key can arrive
	''' mid-transaction and would otherwise start another one.
	''' </summary>
	Private m_IsLocked As Boolean

	Public Property WaitMilliSec()
		Get
			' Val gives 0 for non-numeric text, and SendCommandAndReceive raises that to 1.
			Return Val(txtWaitTime.Text)
		End Get
		Set(ByVal Value)
			txtWaitTime.Text = Value
		End Set
	End Property

	Public Sub OpenPort()
		Try
			frmTerminal.PortOpen()
		Catch ex As Exception
			MsgBox(ex.Message, MsgBoxStyle.Exclamation)
		End Try
	End Sub

	Public Sub ClosePort()
		Try
			frmTerminal.PortClose()
		Catch ex As Exception
			MsgBox(ex.Message, MsgBoxStyle.Exclamation)
		End Try
	End Sub

	Public Function SendAndReceive(ByVal Information() As Byte, ByRef Answer() As Byte) As ErrorCode
		Dim interResult As ErrorCode

		If m_IsLocked Then
			interResult = ErrorCode.Locked
		Else
			m_IsLocked = True
			interResult = SendAndReceiveSub(Information, Answer)
			m_IsLocked = False
		End If

		' Runs for locked calls too, and Normal shows an empty message.
		lblMessage.Text = ErrorMessage(interResult)

		Return interResult

	End Function

	Private Function SendAndReceiveSub(ByVal Information() As Byte, ByRef Answer() As Byte) As ErrorCode
		Dim result As ErrorCode = ErrorCode.Normal
		Dim i
		Dim n
		Dim SendBuffer() As Byte
		Dim InformationSize As Integer, DataSize

		If IsArray(Information) Then
			InformationSize = Information.Length
			' Five extra bytes are the four header bytes plus the EDC, e.g. three information
			' bytes give DataSize 8 with the EDC at index 7.
			DataSize = InformationSize + 5

			ReDim SendBuffer(DataSize - 1)

			'「SRC+DIS」データ(1バイト)
			SendBuffer(0) = ((Val("&H" + txtSrc.Text) And &HF) * 16) + (Val("&H" + txtDis.Text) And &HF)

			'「PCB」データ(1バイト)
			SendBuffer(1) = Val("&H" + txtPcb.Text) And &HFF

			'「LEN」データ(2バイト)
			SendBuffer(2) = (InformationSize \ 256) And &HFF
			' Indexes 2 and 3 hold the length big-endian, e.g. 300 bytes gives 01 2C.
			SendBuffer(3) = (InformationSize) And &HFF

			'「INFORMATION」データ
			For i = 0 To InformationSize - 1 Step 1
				SendBuffer(i + 4) = Information(i)
			Next

			'  「EDC」データ(1バイト)
			SendBuffer(DataSize - 1) = CalcEDC(SendBuffer, DataSize - 1)

			'「送信データ」表示
			txtInf.Text = clsCommon.StringHexFromBytes(Information)
			txtLen.Text = "[" + clsCommon.Hex2(SendBuffer(2)) + "][" + clsCommon.Hex2(SendBuffer(3)) + "]"
			txtEdc.Text = clsCommon.Hex2(SendBuffer(DataSize - 1))

			'「送信データ」送信 → 「受信データ」受信
			Dim RecieveData() As Byte = Nothing
			result = SendCommandAndReceive(SendBuffer, Val(txtWaitTime.Text), RecieveData)

			'「受信データ」表示
			DispResponseData(RecieveData)

			'受信エラー以外の場合 (誤り制御)
			If result = ErrorCode.Normal Then
				result = CheckResponse(RecieveData)
			End If

			'「受信INFORMATION返送」
			If result = ErrorCode.Normal Then
				' An upper bound of Length-6 keeps Length-5 bytes, taken from index 4, so an
				' 8-byte reply yields indexes 4 to 6 and excludes the EDC.
				ReDim Answer(RecieveData.Length - 6)
				For n = 0 To RecieveData.Length - 6
					Answer(n) = RecieveData(n + 4)
				Next
			End If

		Else
			' Reached when Information is Nothing, and it also clears the received-frame fields.
			result = ErrorCode.CommandOtherError
			txtLen.Text = ""
			txtEdc.Text = ""

			'「受信データ」表示
			DispResponseData(Nothing)
		End If

		Return result
	End Function

	Public Function ErrorMessage(ByVal ErrCode As ErrorCode) As String

		Select Case ErrCode
			Case ErrorCode.TimeOut : Return "Time Out"
			Case ErrorCode.CommandEdcError : Return "Command EDC Error"
			Case ErrorCode.CommandOtherError : Return "Command Format Error"
			Case ErrorCode.ResponseEdcError : Return "Response EDC Error"
			Case ErrorCode.ResponseSizeEror : Return "Response Size Error"
			Case ErrorCode.Locked : Return "Locked"
			Case ErrorCode.CommPortCannotOpen : Return "Can't open port"

			Case Else : Return ""
		End Select

	End Function

	Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
	  Handles btnSend.Click
		If txtInf.Text <> "" Then
			Dim Information() As Byte = clsCommon.BytesFromStringHex(txtInf.Text)
			Dim Answer() As Byte = Nothing
			SendAndReceive(Information, Answer)
		End If
	End Sub

	Private Sub txtInf_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
	  Handles txtInf.KeyDown
		If e.KeyCode = Keys.Enter AndAlso txtInf.Text <> "" Then
			Dim Information() As Byte = clsCommon.BytesFromStringHex(txtInf.Text)
			Dim Answer() As Byte = Nothing
			SendAndReceive(Information, Answer)
		End If
	End Sub


	Private Function CheckResponse(ByVal Response() As Byte) As ErrorCode
		If Response Is Nothing Then
			Return ErrorCode.ResponseSizeEror
		End If

		'最低のデータ数がある
		If Response.Length < 5 Then
			Return ErrorCode.ResponseSizeEror
		End If

		' Low two PCB bits flag a device-side error, 1 for EDC and 2 for other, and are checked
		' before the length.
		If (Response(1) And &H3) = 1 Then 'EDC_Error
			Return ErrorCode.CommandEdcError
		End If

		If (Response(1) And &H3) = 2 Then 'Command_Other_Error
			Return ErrorCode.CommandOtherError
		End If

		'データ長
		Dim InformationSize As Integer
		' For example, [00][03] means 3 bytes, so a valid frame is 8 bytes long.
		InformationSize = Response(2) * &H100
		InformationSize += Response(3)

		'アンサー・インフォメーションの長さの確認（最低データ長 + InformationSize = Response.Length)
		If (Response.Length - 5) <> InformationSize Then
			Return ErrorCode.ResponseSizeEror
		End If

		'誤り検出(一番最後の一つ以外EDC計算する）
		If CalcEDC(Response, Response.Length - 1) <> Response(Response.Length - 1) Then
			Return ErrorCode.ResponseEdcError
		End If

		Return ErrorCode.Normal
	End Function

	''' <summary>
	''' Remembers whether the port was already open and, in Finally, closes it only if this call
	''' opened it.
	''' </summary>
	Private Function SendCommandAndReceive(ByVal Command() As Byte, ByVal WaitTime As Integer, ByRef Responce() As Byte) As ErrorCode
		Dim IsOpenPort As Boolean
		Dim DataSize
		Dim Result

		Try
			' A Windows Forms timer interval must be at least 1.
			If WaitTime <= 0 Then
				WaitTime = 1
			End If

			With frmTerminal
				IsOpenPort = .IsOpen
				.PortOpen()
				' Discards stale bytes so they are not read as part of this reply.
				.ClearReadBuffer()
				.Write(Command, 0, Command.Length)

				WaitResponse(WaitTime)

				DataSize = .BytesToRead

				If DataSize > 0 Then
					ReDim Responce(DataSize - 1)

					.Read(Responce, 0, DataSize)
					Result = ErrorCode.Normal
				Else
					Result = ErrorCode.TimeOut
				End If
			End With

		Catch ex As Exception
			' Any failure while opening, writing or reading is reported as CommPortCannotOpen.
			MsgBox(ex.Message, MsgBoxStyle.Information)

			Result = ErrorCode.CommPortCannotOpen

		Finally
			If IsOpenPort = False Then
				Try
					frmTerminal.PortClose()
				Catch ex As Exception
				End Try
			End If
		End Try

		Return Result

	End Function

	Private Sub WaitResponse(ByVal WaitTime)

		With timWait
			' Disabling before setting the interval restarts the countdown from zero.
			.Enabled = False
			.Interval = WaitTime
			.Enabled = True
		End With

		'受信確認タイマー開始
		CheckCommTimerStart()

		Do While timWait.Enabled = True
			' Lets the timer Tick events run on this UI thread, since neither timer could end the
			' loop otherwise.
			My.Application.DoEvents()
			If m_Finished Then
				Exit Do
			End If
		Loop

		CheckCommTimerStop()

	End Sub


	Private Sub DispResponseData(ByVal ResponseData() As Byte)

		Dim DataSize

		If IsArray(ResponseData) Then
			DataSize = ResponseData.Length
		Else
			DataSize = 0
		End If

		If DataSize >= 1 Then
			' The high nibble is SRC and the low nibble is DIS.
			txtSrcR.Text = Hex((ResponseData(0) \ &H10))
			txtDisR.Text = Hex(ResponseData(0) And &HF)
		Else
			txtSrcR.Text = ""
			txtDisR.Text = ""
		End If

		If DataSize >= 2 Then
			txtPcbR.Text = clsCommon.Hex2(ResponseData(1))
		Else
			txtPcbR.Text = ""
		End If

		If DataSize >= 4 Then
			txtLenR.Text = "[" + clsCommon.Hex2(ResponseData(2)) + "][" + clsCommon.Hex2(ResponseData(3)) + "]"
		Else
			txtLenR.Text = ""
		End If

		If DataSize >= 5 Then
			txtEdcR.Text = clsCommon.Hex2(ResponseData(DataSize - 1))
		Else
			txtEdcR.Text = ""
		End If

		If DataSize >= 6 Then
			' Start 13 and the length treat the hex text as three characters per byte, skipping
			' four header bytes and dropping the EDC.
			txtInfR.Text = Mid(clsCommon.StringHexFromBytes(ResponseData), 13, ((DataSize - 5) * 3) - 1)
		Else
			txtInfR.Text = ""
		End If

	End Sub


	''' <summary>
	''' XORs the first size bytes, e.g. 12 and 34 give 26.
	''' </summary>
	Private Function CalcEDC(ByVal buffer() As Byte, ByVal size As Integer) As Byte
		Dim edc As Object = 0
		Dim i

		For i = 0 To size - 1
			edc = edc Xor buffer(i)
		Next

		Return edc And &HFF

	End Function

	Private Sub timWait_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
	  Handles timWait.Tick
		' Turning the timer off is what ends the WaitResponse loop on timeout.
		timWait.Enabled = False
	End Sub

	Private Sub CheckCommTimerStart()
		' Cleared first so a flag left from the previous run cannot end this wait at once.
		m_Finished = False
		m_LastReadSize = 0
		Me.timCheckComm.Interval = COMM_CHECK_INTERVAL
		Me.timCheckComm.Enabled = True
	End Sub

	Private Sub CheckCommTimerStop()
		Me.timCheckComm.Enabled = False
	End Sub


	Private Sub timCheckComm_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timCheckComm.Tick
		Dim newBytesToRead

		newBytesToRead = frmTerminal.BytesToRead
		' The first tick compares against 0, so completion needs at least two ticks with the same
		' nonzero count, e.g. 8 then 8.
		If (newBytesToRead > 0) And (newBytesToRead = m_LastReadSize) Then
			m_Finished = True
			Me.timCheckComm.Enabled = False
		End If
		m_LastReadSize = newBytesToRead

	End Sub

End Class
