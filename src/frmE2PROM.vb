''' <summary>
''' Reads an inclusive hex address range from an EEPROM into a binary file, or writes a chosen
''' binary file into that range, by exchanging framed commands through a shared command object. Each
''' frame holds the command code, a two-byte address, a two-byte length and, for writes, the data.
''' Reads go in 128-byte blocks and writes in blocks of at most 32 bytes. The stop button raises a
''' flag that each loop polls before each block. Both handlers disable the read and write buttons
''' while running and always finish at a label that resets progress and re-enables them.
''' </summary>
Public Class frmE2PROM
    Private Const READ_BLOCK_SIZE As Integer = 128
    Private Const WRITE_BLOCK_SIZE As Integer = 32
    ''' <summary>
    ''' Cleared at the start of each read or write and polled before every block, so a stop takes
    ''' effect between blocks.
    ''' </summary>
    Private m_IsStop As Boolean = False
    Private m_Command As New clsCommand

    ''' <summary>
    ''' Parses the range, requests 128-byte blocks and copies each into a buffer sized to the range,
    ''' then offers to save that buffer. For example, range 0 to 12B gives DataSize 300 and blocks
    ''' at 0, 128 and 256, and only 44 bytes of the last block are kept.
    ''' </summary>
    Private Sub btnStartRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartRead.Click
        Dim SendCommand(4) As Byte 'コマンド
        Dim StrAddrST As String    '開始アドレス
        Dim StrAddrED As String    '終わりアドレス
        Dim AddrST As Long         '開始アドレス
        Dim AddrED As Long         '終わりアドレス
        Dim RcvData As Object      '受信バッファ
        Dim DataSize As Long       'データーサイズ
        Dim ArrEeprom() As Byte    '読み込んだデータ
        Dim Loopi As Long          'ループカウンタ
        Dim UbLoopi As Object

        btnStartRead.Enabled = False
        btnStartWrite.Enabled = False
        m_IsStop = False

        'バイナリファイルバッファ
        StrAddrST = txtStartAddr.Text
        StrAddrED = txtStopAddr.Text
        Try
            ' Text is parsed as hexadecimal, and a parse failure shows the message and skips
            ' straight to cleanup.
            AddrST = Convert.ToInt32(StrAddrST, 16)
            AddrED = Convert.ToInt32(StrAddrED, 16)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            GoTo ReadEnd
        End Try

        ' The range is inclusive, so equal start and end addresses give one byte.
        DataSize = AddrED - AddrST + 1        'データサイズ
        ReDim ArrEeprom(0 To DataSize - 1)

        pgbAccessData.Value = 0

        'EEPROMデータを読み込みバッファに格納
        For Loopi = AddrST To AddrED Step READ_BLOCK_SIZE
            If m_IsStop Then
                MsgBox("処理を中止しました", MsgBoxStyle.Information)
                GoTo ReadEnd
            End If
            '送信バッファの設定
            SendCommand(0) = clsCommand.COM_E2PROM         'E1PROMアドレス読み込みコマンド
            ' Only the low 16 bits of the address are sent; for example 1234 hex becomes 12 and
            ' 34.
            SendCommand(1) = (Loopi And &HFF00) \ &H100    '上位アドレス
            SendCommand(2) = Loopi And &HFF                '下位アドレス
            SendCommand(3) = 0                             '取得データ長さ(上位)
            SendCommand(4) = READ_BLOCK_SIZE               '取得データ長さ(下位)
            '受信データのクリア
            RcvData = Nothing
            '送受信
            If m_Command.SendCommandAndCheckSize(SendCommand, RcvData, READ_BLOCK_SIZE, 200, 3) Then
                '正常に受信できた場合
                For UbLoopi = 0 To READ_BLOCK_SIZE - 1
                    ' This guard drops bytes of the final block that fall past the end address.
                    If (Loopi - AddrST + UbLoopi) < DataSize Then
                        ArrEeprom(Loopi - AddrST + UbLoopi) = RcvData(UbLoopi)
                    End If
                Next UbLoopi
            Else
                '送受信に失敗した場合
                MsgBox("データ取得できません", MsgBoxStyle.Exclamation)
                GoTo ReadEnd
            End If
            ' Progress is measured from the start of the block just read, so 256 of 300 shows 85.
            pgbAccessData.Value = CInt(((Loopi - AddrST) / DataSize) * 100)
        Next

        'ファイルの保存
        With SaveFileDialog1
            .Filter = "バイナリファイル(*.bin)|*.bin|全てのファイル|*.*"
            .OverwritePrompt = True
            ' Cancelling the dialog discards the data that was read.
            If .ShowDialog = Windows.Forms.DialogResult.OK And .FileName <> "" Then
                My.Computer.FileSystem.WriteAllBytes(.FileName, ArrEeprom, False)
            End If
        End With
' Every path, including errors and stops, ends here.
ReadEnd:
        pgbAccessData.Value = 0
        btnStartRead.Enabled = True
        btnStartWrite.Enabled = True
    End Sub

    ' EEPROM先頭からバイナリファイルの内容でEEPROMを上書きする
    '
    ' (但し、指定のアドレス範囲外でバイナリファイル長さより長い部分は0xFFで書き込む)
    '
    Private Sub btnStartWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartWrite.Click
        Dim SendCommand(0) As Byte                          'コマンド
        Dim RcvData As Object                               '受信バッファ
        Dim DataSize As Long                                'データーサイズ
        Dim ArrEeprom() As Byte                             'EEPROM書込用データ
        Dim ArrEepromFile As Object                         'EEPROM書込用データファイルデータ
        Dim AddrST As Long                                  '開始アドレス
        Dim AddrED As Long                                  '終わりアドレス
        Dim RemainderLength As Object                       '残りのデータ長さ

        btnStartRead.Enabled = False
        btnStartWrite.Enabled = False
        m_IsStop = False

        Try
            AddrST = Convert.ToInt32(txtStartAddr.Text, 16)     '開始アドレス
            AddrED = Convert.ToInt32(txtStopAddr.Text, 16)      '終わりアドレス
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            GoTo WriteEnd
        End Try
        DataSize = AddrED - AddrST + 1                      'データサイズ
        ReDim ArrEeprom(0 To DataSize - 1)

        'EEPROM書込変数を設定
        For Loopii As Object = 0 To DataSize - 1
            ' Filling with FF first means any part of the range beyond the file's length is
            ' written as FF.
            ArrEeprom(Loopii) = 255
        Next
        With OpenFileDialog1
            '取得元のファイル設定
            .Filter = "バイナリファイル(*.bin)|*.bin|全てのファイル|*.*"
            .CheckFileExists = True
            If .ShowDialog = Windows.Forms.DialogResult.OK And .FileName <> "" Then
                'EEPROM書込用データ読み込み
                ArrEepromFile = My.Computer.FileSystem.ReadAllBytes(.FileName)
                If IsArray(ArrEepromFile) = True Then
                    For Loopii As Object = 0 To UBound(ArrEepromFile)
                        ' File bytes beyond the range are ignored.
                        If Loopii < DataSize Then
                            ArrEeprom(Loopii) = ArrEepromFile(Loopii)
                        End If
                    Next
                End If
            Else
                ' Cancelling the file dialog ends the handler before anything is sent.
                GoTo WriteEnd
            End If
        End With

        pgbAccessData.Value = 0

        'EEPROMを書き込む
        Dim Loopi As Long
        For Loopi = AddrST To AddrED Step WRITE_BLOCK_SIZE
            ' The last block is shortened; for example 70 bytes are sent as 32, 32 and 6.
            If (AddrED - Loopi + 1) < WRITE_BLOCK_SIZE Then
                RemainderLength = AddrED - Loopi + 1
            Else
                RemainderLength = WRITE_BLOCK_SIZE
            End If

            If m_IsStop Then
                MsgBox("処理を中止しました", MsgBoxStyle.Information)
                Exit For
            End If

            ' The upper bound 4 plus the length gives five header bytes plus the payload.
            ReDim SendCommand(4 + RemainderLength)

            SendCommand(0) = clsCommand.COM_E2PROM         'E1PROMアドレス書き込みコマンド
            SendCommand(1) = (Loopi And &HFF00) \ &H100    '上位アドレス
            SendCommand(2) = Loopi And &HFF                '下位アドレス
            SendCommand(3) = (RemainderLength \ &H100) And &HFF '書き込みデータ長さ(上位)
            SendCommand(4) = RemainderLength And &HFF           '書き込みデータ長さ(下位)
            For Loopii As Object = 0 To RemainderLength - 1
                ' Payload bytes come from the buffer at the block's offset from the start address.
                SendCommand(5 + Loopii) = ArrEeprom(Loopi - AddrST + Loopii)
            Next
            RcvData = Nothing
            '送受信
            If m_Command.SendCommandAndCheckSize(SendCommand, RcvData, 1, 200, 3) Then
            Else
                MsgBox("データ取得できません", MsgBoxStyle.Exclamation)
                ' Leaving the loop early still reaches the cleanup at WriteEnd.
                Exit For
            End If
            pgbAccessData.Value = CInt(((Loopi - AddrST) / DataSize) * 100)
        Next
WriteEnd:
        pgbAccessData.Value = 0
        btnStartRead.Enabled = True
        btnStartWrite.Enabled = True
    End Sub

    ''' <summary>
    ''' Only raises the flag; the running loop notices it before its next block.
    ''' </summary>
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        m_IsStop = True
    End Sub
End Class
