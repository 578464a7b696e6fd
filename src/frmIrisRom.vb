' Reads and writes a 128 KB ROM on the connected device through clsCommand, one packet of bytes
' per step. The read handler asks for the ROM in 255-byte chunks, joins them into one buffer and
' offers to save it as a file. The write handler loads a file and puts the device in ROM mode. It
' then erases the chip, writes the data in 256-byte blocks and returns the device to normal mode.
' Both handlers lock the buttons while they run and unlock them at their end labels. The stop flag
' is checked only by the read loop.
Imports LedTconFirmUp.clsCommand
Imports Microsoft

Public Class frmIrisRom

    ''' <summary>
    ''' Only the read handler uses this size; the write handler stops at the end of the file.
    ''' </summary>
    Private Const ROM_SIZE As Integer = 128 * 1024
    ''' <summary>
    ''' 131072 bytes at 255 per chunk make 514 full chunks (131070 bytes) and a last chunk of 2
    ''' bytes, so 515 requests.
    ''' </summary>
    Private Const READ_BLOCK_SIZE As Integer = 255
    Private Const WRITE_BLOCK_SIZE As Integer = 256

    ''' <summary>
    ''' These are passed to SendCommandAndCheckSize as wait values; chip erase gets by far the
    ''' largest.
    ''' </summary>
    Private Const READ_WAIT_TIME As Integer = 500
    Private Const WRITE_WAIT_TIME As Integer = 1000
    Private Const WRITE_RETRY_MAX As Integer = 10
    Private Const CHIP_ERASE_WAIT_TIME As Integer = 100000

    'IRIS Rom Command
    Private Const IRIS_ROM_CONTROL As Integer = 1
    Private Const IRIS_ROM_ERASE As Integer = 2
    Private Const IRIS_ROM_WRITE As Integer = 3
    Private Const IRIS_ROM_READ As Integer = 4

    Private Const IRIS_ROM_CONTROL_NORMAL_MODE As Integer = 0
    Private Const IRIS_ROM_CONTROL_ROM_MODE As Integer = 1

    ''' <summary>
    ''' Set by btnStop and cleared when a read starts. It is checked at the top of each read chunk.
    ''' </summary>
    Private m_IsStop As Boolean = False

    Private m_Command As New clsCommand

    Private Sub btnStartIrisRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartIrisRead.Click
        Dim ReadSize As Long
        Dim ReadData As Object
        Dim ReadCmd(6) As Byte
        Dim i As Long

        Dim DataCount As Long
        Dim ReadAllData() As Byte
        Dim ReadAllSize As Long

        '処理中はボタンを無効にする
        '動作中にFWアップ用ボタンを押されるとまずいため
        btnStartIrisRead.Enabled = False
        btnStartIrisWrite.Enabled = False

        '中断モードクリア
        m_IsStop = False

        DataCount = ROM_SIZE

        ' A VB array bound is the last index, so ReadAllData gets exactly ROM_SIZE elements.
        ReadAllSize = DataCount - 1

        ReadAllData = New Byte(ReadAllSize) {}

        pgbIris.Value = 0

        For i = 0 To DataCount - 1 Step READ_BLOCK_SIZE

            '中断
            If m_IsStop Then
                MsgBox("処理を中止しました", MsgBoxStyle.Information)
                GoTo ReadEnd
            End If

            ' Limits the request to what is left; on the last pass i = 131070, which gives 2.
            ReadSize = DataCount - i

            If ReadSize >= READ_BLOCK_SIZE Then
                ReadSize = READ_BLOCK_SIZE
            End If

            'Read
            ReadCmd(0) = COM_IRIS_ROM
            ReadCmd(1) = IRIS_ROM_READ
            ReadCmd(2) = (i And &HFF0000) \ &H10000
            ReadCmd(3) = (i And &HFF00) \ &H100
            ReadCmd(4) = i And &HFF
            ReadCmd(5) = (ReadSize \ &H100) And &HFF
            ReadCmd(6) = ReadSize And &HFF

            ReadData = Nothing

            ' Succeeds only when the reply has exactly ReadSize bytes; any failure stops the whole
            ' read and nothing is saved.
            If m_Command.SendCommandAndCheckSize(ReadCmd, ReadData, ReadSize, READ_WAIT_TIME, 3) = True Then
                For j = 0 To ReadSize - 1
                    If i + j < DataCount Then
                        ReadAllData(i + j) = ReadData(j)
                    End If
                Next
            Else
                MsgBox("データ取得できません", MsgBoxStyle.Exclamation)
                GoTo ReadEnd
            End If

            ' Uses the start offset of the chunk, so the bar stays below 100 during the loop and
            ' is reset at ReadEnd.
            pgbIris.Value = CInt((i / DataCount) * 100)
        Next

        With SaveFileDialog1
            .Filter = "バイナリファイル(*.bin)|*.bin|全てのファイル|*.*"
            .OverwritePrompt = True

            ' If the dialog is cancelled, the data that was read is discarded.
            If .ShowDialog = Windows.Forms.DialogResult.OK And .FileName <> "" Then

                My.Computer.FileSystem.WriteAllBytes(.FileName, ReadAllData, False)
            End If
        End With

' Normal end, stop and read failure all arrive here to unlock the buttons.
ReadEnd:
        '終了時にプログレスバーを０に初期化
        pgbIris.Value = 0

        '処理が終わったらボタンを有効にする
        btnStartIrisRead.Enabled = True
        btnStartIrisWrite.Enabled = True
    End Sub

    Private Sub btnStartIrisWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartIrisWrite.Click
        Dim i As Integer = 0
        Dim IsWrite As Boolean = False
        Dim FirmData As Byte()
        Dim WriteSize As Long
        Dim WriteDate As Byte()

        Dim FirmSize As Integer
        Dim j As Integer

        Try
            '処理中はボタンを無効にする
            '動作中にFWアップ用ボタンを押されるとまずいため
            btnStartIrisRead.Enabled = False
            btnStartIrisWrite.Enabled = False
            ' Stop is locked during a write, so m_IsStop cannot interrupt this loop.
            btnStop.Enabled = False
            pgbIris.Value = 0

            With OpenFileDialog1
                .Filter = "BINファイル(*.bin)|*.bin|全てのファイル|*.*"
                .CheckFileExists = True
                ' Cancelling leaves the device untouched, because no command has been sent yet.
                If .ShowDialog() = Windows.Forms.DialogResult.OK And .FileName <> "" Then
                    Try
                        FirmData = My.Computer.FileSystem.ReadAllBytes(.FileName)
                    Catch ex As Exception
                        ' The outer Catch shows this message, and the code then falls through to
                        ' WriteEnd.
                        Throw New Exception("ファイルの読み込みに失敗しました", ex)
                    End Try
                Else
                    GoTo WriteEnd
                End If
            End With

            pgbIris.Value = 0

            ' The steps must run in order: ROM mode, erase, blocks, normal mode. A failure after
            ' this point jumps past the switch back at the end.
            If SetIrisRomMode(True) = False Then
                MsgBox("ROM Mode Failed", MsgBoxStyle.Exclamation)
                GoTo WriteEnd
            End If

            ' The erase runs before any block, because the loop below skips blocks that hold only
            ' 0xFF bytes.
            If IrisChipErase() = False Then
                MsgBox("Chip Erase Failed", MsgBoxStyle.Exclamation)
                GoTo WriteEnd
            End If

            For i = 0 To FirmData.Length - 1 Step WRITE_BLOCK_SIZE

                WriteSize = FirmData.Length - i

                If WriteSize >= WRITE_BLOCK_SIZE Then
                    WriteSize = WRITE_BLOCK_SIZE
                End If

                ' The last block is only as long as the rest of the file. For a 1000-byte file,
                ' blocks start at 0, 256, 512 and 768, and the last one has 232 bytes.
                FirmSize = WriteSize - 1

                ReDim WriteDate(FirmSize)

                For j = 0 To FirmSize

                    If i + j < FirmData.Length Then

                        ' Marks the block for writing at its first byte that is not 0xFF; the flag
                        ' is reset after each block.
                        If IsWrite = False Then
                            If FirmData(i + j) <> &HFF Then
                                IsWrite = True
                            End If
                        End If

                        WriteDate(j) = FirmData(i + j)

                    Else
                        WriteDate(j) = &HFF
                    End If
                Next

                If IsWrite Then
                    If WriteBytes(i, WriteDate) = False Then
                        MsgBox("Write Failed", MsgBoxStyle.Exclamation)
                        GoTo WriteEnd
                    End If
                End If

                ' Same progress formula as the read loop, based on file length.
                pgbIris.Value = CInt((i / FirmData.Length) * 100)

                IsWrite = False
            Next


            ' This is reached only when every block succeeded.
            If SetIrisRomMode(False) = False Then
                MsgBox("Reset Failed", MsgBoxStyle.Exclamation)
                GoTo WriteEnd
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

WriteEnd:
        '終了時にプログレスバーを０に初期化
        pgbIris.Value = 0

        '処理が終わったらボタンを有効にする
        btnStartIrisRead.Enabled = True
        btnStartIrisWrite.Enabled = True
        btnStop.Enabled = True
    End Sub

    'IRIS Rom Mode on/off
    Private Function SetIrisRomMode(ByVal IsOn As Boolean) As Boolean
        Dim Buff(2) As Byte
        Dim RespData As Object = Nothing

        Dim RetryCnt As Integer = 0

        Buff(0) = COM_IRIS_ROM
        Buff(1) = IRIS_ROM_CONTROL

        If IsOn Then
            Buff(2) = IRIS_ROM_CONTROL_ROM_MODE
        Else
            Buff(2) = IRIS_ROM_CONTROL_NORMAL_MODE
        End If


        If m_Command.SendCommandAndCheckSize(Buff, RespData, 1, 200, 3) = False Then
            Throw New Exception("通信エラーが発生しました")
        Else
            ' RespData is an Object, so this index is resolved at run time.
            Select Case RespData(0)
                Case 0
                    Return True
                Case Else
                    Return False
            End Select
        End If
    End Function

    ''' <summary>
    ''' Sends a 2-byte erase packet; the reply is read the same way as in SetIrisRomMode.
    ''' </summary>
    Private Function IrisChipErase() As Boolean
        Dim Buff(1) As Byte
        Dim RespData As Object = Nothing

        Dim RetryCnt As Integer = 0

        Buff(0) = COM_IRIS_ROM
        Buff(1) = IRIS_ROM_ERASE

        If m_Command.SendCommandAndCheckSize(Buff, RespData, 1, CHIP_ERASE_WAIT_TIME, 3) = False Then
            Throw New Exception("通信エラーが発生しました")
        Else
            Select Case RespData(0)
                Case 0
                    Return True
                Case Else
                    Return False
            End Select
        End If
    End Function


    ''' <summary>
    ''' Builds a packet of a 7-byte header plus the data, so the bound Length + 6 gives Length + 7
    ''' elements. Address 0x1FF00 encodes as 01 FF 00, and a length of 256 as 01 00.
    ''' </summary>
    Private Function WriteBytes(ByVal Address As Integer, ByVal WriteData() As Byte) As Boolean
        Dim Buff(WriteData.Length + 6) As Byte
        Dim RespData As Object = Nothing
        Dim i As Integer

        Buff(0) = COM_IRIS_ROM
        Buff(1) = IRIS_ROM_WRITE
        Buff(2) = Int(Address \ &H10000) And &HFF
        Buff(3) = Int(Address \ &H100) And &HFF
        Buff(4) = Address And &HFF
        Buff(5) = (WriteData.Length \ &H100) And &HFF
        Buff(6) = WriteData.Length And &HFF

        For i = 0 To WriteData.Length - 1
            Buff(7 + i) = WriteData(i)
        Next

        ' Passes WRITE_RETRY_MAX as the last argument where the other calls pass 3.
        If m_Command.SendCommandAndCheckSize(Buff, RespData, 1, WRITE_WAIT_TIME, WRITE_RETRY_MAX) = False Then
            Throw New Exception("通信エラーが発生しました")
        Else
            Select Case RespData(0)
                Case 0
                    Return True
                Case Else
                    Return False
            End Select
        End If
    End Function

    ''' <summary>
    ''' This only sets the flag; the read loop notices it at its next chunk.
    ''' </summary>
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        m_IsStop = True
    End Sub
End Class
