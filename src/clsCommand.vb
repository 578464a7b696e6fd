''' <summary>
''' Sends a byte command to the device through frmBLProtocol and checks the answer, with retries at
''' two levels. SendSettingCommand calls SendCommandAndCheckSize, which calls SendCommand, which
''' calls frmBLProtocol.SendAndReceive. The outer loop repeats SendCommand until a reply of the
''' expected length arrives, and each SendCommand repeats the exchange until it succeeds, so with
''' the default TryCount of 3 there can be up to 9 exchanges. The first byte of Information is one
''' of the COM_ codes below, and the reply lands in Answer. Message keeps the text of the latest
''' failure, and each SendCommand call clears it, so read it right after a False result. A TryCount
''' of zero or less runs no exchange and returns False with Message empty.
''' </summary>
Public Class clsCommand
    ''' <summary>
    ''' Default number of attempts, used by both retry loops.
    ''' </summary>
    Const D_TRY_COUNT As Integer = 3
    ''' <summary>
    ''' Default wait in milliseconds, handed to frmBLProtocol before each exchange.
    ''' </summary>
    Const D_WAIT_MILLI_SEC As Integer = 200

    '送信するコマンドの一覧
    Public Const COM_CHK_TCON As Integer = &H80
    Public Const COM_CHK_POW33 As Integer = &H81
    Public Const COM_CHK_POW42 As Integer = &H82
    Public Const COM_CHK_LEDON As Integer = &H83
    Public Const COM_CHK_XERR As Integer = &H84
    Public Const COM_CHK_TH As Integer = &H85
    Public Const COM_CHK_PD_L As Integer = &H86
    Public Const COM_CHK_PD_D As Integer = &H87
    Public Const COM_CHK_LVDS As Integer = &H88
    Public Const COM_UC_PAT_0_7 As Integer = &H89
    Public Const COM_WR_EEPROM As Integer = &H8A
    Public Const COM_GET_INIT_PD As Integer = &H8B
    Public Const COM_SEL_DAC_CH_0_6 As Integer = &H90
    Public Const COM_DAC_VAL_U_X As Integer = &H91
    Public Const COM_DAC_VAL_D_Y As Integer = &H92
    Public Const COM_SET_DAC_VAL As Integer = &H93
    Public Const COM_VERSION As Integer = &HA0
    Public Const COM_FPGA_REGSTOR As Integer = &HA2
    Public Const COM_FPGA_POWER As Integer = &HA1
    Public Const COM_FPGA_SETTING As Integer = &HA3
    Public Const COM_TOCN_DAC As Integer = &HA4
    Public Const COM_FLASH_DATA As Integer = &HA5
    Public Const COM_E2PROM As Integer = &HA6
    Public Const COM_REGISTER As Integer = &HA7
    Public Const COM_EPCS As Integer = &HA8
    Public Const COM_FPGA_RAM As Integer = &HAA
    Public Const COM_GET_DATA As Integer = &HB0
    Public Const COM_PDFB_GET_DATA As Integer = &HB1
    Public Const COM_PDFB_GET_AVERAGE As Integer = &HB2
    Public Const COM_PDFB_GET_BRIGHT As Integer = &HB3
    Public Const COM_PDFB_GET_FB As Integer = &HB4
    Public Const COM_PDFB_GET_LINE As Integer = &HB5
    Public Const COM_PDFB_GET_AREA As Integer = &HB6
    Public Const COM_PDFB_GET_TH As Integer = &HB7
    Public Const COM_IRIS_ROM As Integer = &HB8
    Public Const COM_UNIT_TEST As Integer = &HF0
    Public Const COM_FIRM_UPDATE As Integer = &HFF

    ''' <summary>
    ''' Single status byte a setting command sends back; SendSettingCommand treats any byte other
    ''' than this as failure.
    ''' </summary>
    Public Const OK_CODE As Integer = &H0
    Public Const NG_CODE As Integer = &HFF

    ''' <summary>
    ''' Failure text; SendCommand clears it at the start, so it only describes the most recent call.
    ''' </summary>
    Private m_Message = ""

    Public ReadOnly Property Message()
        Get
            Return m_Message
        End Get
    End Property

    ''' <summary>
    ''' Sends a setting command that must answer with exactly one byte equal to OK_CODE. It returns
    ''' False if the exchange fails, if the length is wrong, or if the status byte differs, and the
    ''' last case sets its own message.
    ''' </summary>
    Public Function SendSettingCommand(ByRef Information() As Byte,
                                         ByRef Answer() As Byte,
                                         Optional ByVal WaitMilliSec As Integer = D_WAIT_MILLI_SEC,
                                         Optional ByVal TryCount As Integer = D_TRY_COUNT) As Boolean

        ' AnsSize 1 means a reply of any other length is retried and then reported as a size
        ' mismatch.
        SendSettingCommand = SendCommandAndCheckSize(Information, Answer, 1, WaitMilliSec, TryCount)

        If SendSettingCommand Then
            ' The size check has already passed here, so only the status byte's value decides the
            ' result.
            If IsArray(Answer) And Answer.Length = 1 And Answer(0) = OK_CODE Then
                SendSettingCommand = True
            Else
                m_Message = "セットに失敗しました"
                SendSettingCommand = False
            End If
        End If
    End Function

    ''' <summary>
    ''' Repeats SendCommand until Answer has exactly AnsSize elements. Both a failed exchange and a
    ''' wrong-length reply lead to another pass, and the function stays False if no pass succeeds.
    ''' </summary>
    Public Function SendCommandAndCheckSize(ByRef Information() As Byte,
                                             ByRef Answer() As Byte,
                                             ByRef AnsSize As Integer,
                                             Optional ByVal WaitMilliSec As Integer = D_WAIT_MILLI_SEC,
                                             Optional ByVal TryCount As Integer = D_TRY_COUNT) As Boolean
        Dim fi

        For fi = 0 To TryCount - 1
            SendCommandAndCheckSize = SendCommand(Information, Answer, WaitMilliSec, TryCount)
            If SendCommandAndCheckSize Then
                If IsArray(Answer) And Answer.Length = AnsSize Then
                    SendCommandAndCheckSize = True
                    Exit For
                Else
                    ' Overwrites any communication message, so after a mismatch Message shows only
                    ' the size error even if an earlier pass failed differently.
                    m_Message = "サイズが一致しません"
                    SendCommandAndCheckSize = False

                End If
            End If
        Next fi

    End Function

    ''' <summary>
    ''' Performs the exchange itself and returns True on the first Normal result. Without success
    ''' the function keeps its default value of False.
    ''' </summary>
    Public Function SendCommand(ByRef Information() As Byte,
                                ByRef Answer() As Byte,
                                Optional ByVal WaitMilliSec As Integer = D_WAIT_MILLI_SEC,
                                Optional ByVal TryCount As Integer = D_TRY_COUNT) As Boolean
        Dim fi

        ' The wait time is shared state on frmBLProtocol, so it must be set before SendAndReceive
        ' uses it.
        frmBLProtocol.WaitMilliSec = WaitMilliSec

        Dim Err As frmBLProtocol.ErrorCode

        Err = frmBLProtocol.ErrorCode.Normal
        m_Message = ""

        For fi = 0 To TryCount - 1
            Err = frmBLProtocol.SendAndReceive(Information, Answer)
            ' A port that cannot be opened ends the retries at once, while any other error is
            ' tried again up to TryCount times.
            If Err = frmBLProtocol.ErrorCode.CommPortCannotOpen Then
                Exit For
            ElseIf Err = frmBLProtocol.ErrorCode.Normal Then
                SendCommand = True
                Exit For
            End If
        Next fi

        ' Only the last error code is turned into text, and success leaves Message empty.
        If Err <> frmBLProtocol.ErrorCode.Normal Then
            m_Message = frmBLProtocol.ErrorMessage(Err)
        End If

    End Function

End Class
