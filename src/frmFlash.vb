' Drives a self-programming update of a connected device's flash from a Windows form: one button
' writes a .bin image into flash, the other reads the program area back and saves it to a file.
' Every device exchange goes through the shared m_Command by SendCommandAndCheckSize. The
' flash-mode, erase, write, swap and user-mode helpers turn a failed send or a reply byte other
' than FLASH_ACK into an exception, which the handler's Catch shows in a message box. The write
' path runs in a fixed order: self-program command, flash mode, chip ID, erase, boot-cluster write
' and swap, then block writes, user mode and reset. The read path skips flash mode and reads the
' whole area in 256-byte chunks.
Option Explicit On

Public Class frmFlash
    ''' <summary>
    ''' BLOCK_SIZE bytes make one erase block, so block n starts at address n * 2048. Writes and
    ''' reads are sent in 256-byte pieces, and each address goes out as ADDR_SIZE bytes, most
    ''' significant first.
    ''' </summary>
    Private Const BLOCK_SIZE As Integer = 2048
    Private Const WRITE_SIZE As Integer = 256
    Private Const READ_SIZE As Integer = 256
    Private Const ADDR_SIZE As Integer = 3
    '//コマンドリスト-------------------------------------
    Private Const COM_SELF_BLOCK_ERASE As Integer = &H0
    Private Const COM_SELF_FLASH_MODE As Integer = &H1
    Private Const COM_SELF_FLASH_WRITE As Integer = &H2
    Private Const COM_SELF_DATE_VERIFY As Integer = &H3
    Private Const COM_SELF_GET_ERROR As Integer = &H4
    Private Const COM_SELF_INTERNAL_VERIFY As Integer = &H5
    Private Const COM_SELF_USER_MODE As Integer = &H6
    Private Const COM_SELF_CONNECT As Integer = &H7
    Private Const COM_SELF_EEPROM_WRITE As Integer = &H8
    Private Const COM_SELF_BLANK_CHECK As Integer = &H9
    Private Const COM_SELF_BOOT_SWAP As Integer = &HA
    Private Const COM_SELF_FLASH_READ As Integer = &H10
    Private Const COM_SELF_RESET As Integer = &HFE
    Private Const COM_SELF_UPDATE As Integer = &HFF
    Private Const PAR_UPDATE_CHIPID As Integer = &HFD
    Private Const PAR_UPDATE_VERSION As Integer = &HFE

    ''' <summary>
    ''' Block numbers used by the write path. Blocks 30 and 31 fall between the two program ranges
    ''' and are never erased or written. Each PROG_AREA_END_CHIP value is the last block for one
    ''' chip ID reported by ReadChipId.
    ''' </summary>
    Private Const SIGNATURE_BLOCK_NUM As Integer = 29
    Private Const BOOT_CLUSTER1_0 As Integer = 2
    Private Const BOOT_CLUSTER1_1 As Integer = 3
    Private Const PROG_AREA_0_START_BLOCK As Integer = 0
    Private Const PROG_AREA_0_END_BLOCK As Integer = 29
    Private Const PROG_AREA_1_START_BLOCK As Integer = 32
    Private Const PROG_AREA_END_CHIP63 As Integer = 47
    Private Const PROG_AREA_END_CHIP64 As Integer = 63
    Private Const PROG_AREA_END_CHIP65 As Integer = 95
    Private Const PROG_AREA_END_CHIP66 As Integer = 127
    Private Const PROG_AREA_END_CHIP67 As Integer = 191
    Private Const PROG_AREA_END_CHIP68 As Integer = 255
    ''' <summary>
    ''' Only byte 0 of a reply is compared with FLASH_ACK; FLASH_NACK and FLASH_RESEND are not
    ''' tested anywhere in this class.
    ''' </summary>
    Private Const FLASH_ACK As Integer = &HF0
    Private Const FLASH_NACK As Integer = &HF7
    Private Const FLASH_RESEND As Integer = &HF5

    ''' <summary>
    ''' One shared clsCommand instance carries every command in this form.
    ''' </summary>
    Private m_Command As New clsCommand

    ''' <summary>
    ''' The file must be at least (ProgramAreaEnd + 1) * 2048 bytes long, because blocks up to the
    ''' chip's end block are indexed straight into ReadData. A shorter file throws from that
    ''' indexing, and the Catch reports it after the erases already done.
    ''' </summary>
    Private Sub btnStartFlashWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartFlashWrite.Click
        Dim BlockNum As Integer = 0, iLoop As Integer, jLoop As Integer, ChipId As Byte
        Dim ProgramAreaEnd As Integer, Address As Integer
        Dim ReadData() As Byte, BlockData() As Byte
        Try
            pgbWriteData.Value = 0
            btnStartFlashWrite.Enabled = False
            btnStartFlashRead.Enabled = False


            With OpenFileDialog1
                .Filter = "BINファイル(*.bin)|*.bin|全てのファイル|*.*"
                .CheckFileExists = True

                'ダイアログを表示する
                If .ShowDialog() = DialogResult.OK And .FileName <> "" Then
                    'OKボタンがクリックされたとき、選択されたファイルを読み込む
                    Try
                        ReadData = My.Computer.FileSystem.ReadAllBytes(.FileName)
                    Catch ex As Exception
                        Throw New Exception("ファイルの読み込みに失敗しました", ex)
                    End Try
                Else
                    ' A cancelled dialog leaves the Try here, skipping all device traffic; the
                    ' lines after End Try still reset the progress bar and re-enable both buttons.
                    Exit Try
                End If
            End With


            SetSelfProgramMode(True)
            SetFlashMode()

            '★チップID読込み
            ReadChipId(ChipId)
            ' Any other chip ID stops here, before anything is erased.
            If ChipId = &H3 Then
                ProgramAreaEnd = PROG_AREA_END_CHIP63
            ElseIf ChipId = &H4 Then
                ProgramAreaEnd = PROG_AREA_END_CHIP64
            ElseIf ChipId = &H5 Then
                ProgramAreaEnd = PROG_AREA_END_CHIP65
            ElseIf ChipId = &H6 Then
                ProgramAreaEnd = PROG_AREA_END_CHIP66
            ElseIf ChipId = &H7 Then
                ProgramAreaEnd = PROG_AREA_END_CHIP67
            ElseIf ChipId = &H8 Then
                ProgramAreaEnd = PROG_AREA_END_CHIP68
            Else
                Throw New Exception("対応していないデバイスです")
            End If

            ' Erasing happens only after the chip ID is accepted. The signature block (29) is
            ' erased here and again in the block loop below.
            EraseSignature()
            EraseBootCluster1()


            ' The file's first 4096 bytes (file blocks 0 and 1) are written to address 4096, that
            ' is into blocks 2 and 3, before the swap command is sent.
            Address = BLOCK_SIZE * 2
            WriteBlockRom(Address, ReadData, 0, BLOCK_SIZE * 2)
            SwapBootCluster()

            ' All of blocks 2 to 29 are erased before any of them is written. Block 29 is
            ' included, so the signature block is rewritten from the file like the others.
            For jLoop = PROG_AREA_0_START_BLOCK + 2 To PROG_AREA_0_END_BLOCK
                EraseBlock(jLoop)
            Next

            For jLoop = PROG_AREA_0_START_BLOCK + 2 To PROG_AREA_0_END_BLOCK

                ' The buffer holds 4096 bytes, but only the first BLOCK_SIZE bytes are filled and
                ' only BLOCK_SIZE bytes are sent.
                ReDim BlockData(BLOCK_SIZE * 2 - 1)
                Dim FileEnd As Boolean = False

                Address = BLOCK_SIZE * jLoop

                ' FileEnd becomes True once any byte in the block differs from &HFF. An all-&HFF
                ' block is skipped, since the erase already left it that way.
                For iLoop = 0 To BLOCK_SIZE - 1
                    If FileEnd = False Then
                        If ReadData(Address + iLoop) <> &HFF Then
                            FileEnd = True
                        End If
                    End If
                    BlockData(iLoop) = ReadData(Address + iLoop)
                Next

                ' Example: chip ID &H3 gives end block 47, so block 29 shows 29 / 47 * 100 = 61.7,
                ' which CInt rounds to 62.
                pgbWriteData.Value = CInt(CDbl(jLoop) / CDbl(ProgramAreaEnd) * 100)
                If FileEnd = True Then
                    WriteBlockRom(Address, BlockData, 0, BLOCK_SIZE)
                End If
            Next

            ' CByte is fine here because the largest end block is 255. EraseBlock takes a Byte, so
            ' each Integer block number is narrowed on the call.
            For jLoop = PROG_AREA_1_START_BLOCK To CByte(ProgramAreaEnd)
                EraseBlock(jLoop)
            Next


            For jLoop = PROG_AREA_1_START_BLOCK To CByte(ProgramAreaEnd)

                ReDim BlockData(BLOCK_SIZE * 2 - 1)
                Dim FileEnd As Boolean = False

                Address = BLOCK_SIZE * jLoop

                For iLoop = 0 To BLOCK_SIZE - 1
                    If FileEnd = False Then
                        If ReadData(Address + iLoop) <> &HFF Then
                            FileEnd = True
                        End If
                    End If
                    BlockData(iLoop) = ReadData(Address + iLoop)
                Next

                pgbWriteData.Value = CInt(CDbl(jLoop) / CDbl(ProgramAreaEnd) * 100)
                If FileEnd = True Then
                    WriteBlockRom(Address, BlockData, 0, BLOCK_SIZE)
                End If


            Next


            ' User mode and reset are sent only after every block has been written; any exception
            ' before this skips both.
            EndFlashMode()


            ResetLedTcom()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)

        End Try
        pgbWriteData.Value = 0
        btnStartFlashWrite.Enabled = True
        btnStartFlashRead.Enabled = True
    End Sub

    ''' <summary>
    ''' IsOn is not used; the same three bytes (COM_SELF_UPDATE, &amp;H55, &amp;HAA) are sent either
    ''' way. The reply is neither stored nor checked.
    ''' </summary>
    Private Sub SetSelfProgramMode(ByVal IsOn As Boolean)

        Dim SendData(2) As Byte
        Dim OutData As Object = Nothing, bResult As Boolean = False
        SendData(0) = COM_SELF_UPDATE
        SendData(1) = &H55
        SendData(2) = &HAA
        m_Command.SendCommandAndCheckSize(SendData, OutData, 2, 0.2 * 1000, 3)
    End Sub

    ''' <summary>
    ''' Returns True or throws. The ReturnBool = False before each Throw is never seen by a caller.
    ''' </summary>
    Private Function SetFlashMode() As Boolean
        Dim SendData() As Byte, ReceiveData() As Byte, ReturnBool As Boolean
        ReDim SendData(0)
        SendData(0) = COM_SELF_FLASH_MODE
        ' The reply buffer is 10 bytes; only one byte is expected and only byte 0 is checked.
        ReDim ReceiveData(9)

        ReturnBool = m_Command.SendCommandAndCheckSize(SendData, ReceiveData, 1, 0.2 * 1000, 3)

        If ReturnBool = True Then
            If ReceiveData(0) <> FLASH_ACK Then
                ReturnBool = False
                Throw New Exception("Flash Mode Error(Not Ack)")
            End If
        Else
            Throw New Exception("Flash Mode Error(Not Ack)")
        End If


        Return ReturnBool
    End Function

    '---- ブロック消去 ----
    Function EraseBlock(ByVal BlockNum As Byte) As Boolean
        ' ReceiveData is declared but unused; the reply goes into the 10-byte ReceiveData2. The
        ' erase uses a 10 * 1000 value where most other commands use 0.2 * 1000.
        Dim SendData(1) As Byte, ReceiveData(1) As Byte, ReceiveData2() As Byte, ReturnBool As Boolean

        SendData(0) = COM_SELF_BLOCK_ERASE
        SendData(1) = BlockNum
        ReDim ReceiveData2(9)

        ReturnBool = m_Command.SendCommandAndCheckSize(SendData, ReceiveData2, 1, 10 * 1000, 3)
        If ReturnBool = True Then
            If ReceiveData2(0) <> FLASH_ACK Then
                ReturnBool = False
                Throw New Exception("Block Erase Error")
            End If
        Else
            Throw New Exception("Block Erase Error")
        End If
        Return ReturnBool
    End Function

    Function EraseSignature() As Boolean
        Return EraseBlock(SIGNATURE_BLOCK_NUM)
    End Function

    ''' <summary>
    ''' Block 3 is erased only after block 2. Since EraseBlock throws rather than returning False, a
    ''' failure on block 2 stops before block 3.
    ''' </summary>
    Function EraseBootCluster1() As Boolean
        Dim ReturnBool As Boolean
        ReturnBool = EraseBlock(BOOT_CLUSTER1_0)
        If ReturnBool = True Then ReturnBool = EraseBlock(BOOT_CLUSTER1_1)
        Return ReturnBool

    End Function

    '---- フラッシュメモリROM 書込み ----
    Function WriteBlockRom(ByVal Address As Integer, ByRef Data() As Byte, ByVal Pt As Integer, ByVal Size As Integer) As Boolean
        ' Each packet is 262 bytes: command, three address bytes, size bytes &H01 &H00, then 256
        ' data bytes. If Size is not a multiple of 256, or is 0, nothing is sent and False is
        ' returned.
        Dim Count As Integer, SendData(261) As Byte, ReceiveData(258) As Byte, ReceiveData2(9) As Byte, ReturnByte As Boolean, TimeOut As Integer, j As Integer
        If (Size Mod WRITE_SIZE) = 0 Then
            For i As Integer = 0 To Size \ WRITE_SIZE - 1
                'ヘッダー
                SendData(0) = COM_SELF_FLASH_WRITE

                '書き込みアドレス
                Count = Address + WRITE_SIZE * i
                ' The address is split big-endian. Example: Address 4096 with i = 1 gives 4352 =
                ' &H1100, so SendData(3) = &H00, SendData(2) = &H11 and SendData(1) = &H00.
                SendData(3) = CByte(Count Mod 256) : Count = Count \ 256
                SendData(2) = CByte(Count Mod 256) : Count = Count \ 256
                SendData(1) = CByte(Count Mod 256)

                'データサイズ（1*256）
                SendData(4) = &H1 : SendData(5) = &H0

                'データ
                For j = 0 To WRITE_SIZE - 1
                    ' Data is read from offset Pt + i * 256 in the caller's array, so Data must
                    ' hold at least Pt + Size bytes.
                    SendData(j + 6) = Data(Pt + (i * 256) + j)
                Next j
                ' Assigning the Double 500.0 to an Integer gives 500.
                TimeOut = 0.5 * 1000
                ReturnByte = m_Command.SendCommandAndCheckSize(SendData, ReceiveData2, 1, TimeOut, 3)
                If ReturnByte = True Then
                    If ReceiveData2(0) <> FLASH_ACK Then
                        ReturnByte = False : Throw New Exception("Write Block Error")
                    End If
                Else
                    Throw New Exception("Write Block Error")
                End If

            Next i
        Else
            MsgBox("Data Size Error", MsgBoxStyle.Exclamation)
        End If
        Return ReturnByte
    End Function

    '---- フラッシュメモリROM 読込み ----
    Function ReadBlockRom(ByVal Address As Integer, ByRef Data() As Byte, ByVal Size As Integer) As Boolean
        ' Unlike WriteBlockRom, this expects a 256-byte reply holding the data itself; no ACK byte
        ' is checked. The results are stored in Data starting at index 0 whatever the Address, so
        ' the caller passes a 256-byte buffer and reads one chunk per call.
        Dim Count As Integer, SendData(5) As Byte, ReceiveData(256 - 1) As Byte, ReturnByte As Boolean, TimeOut As Integer
        Dim jLoop As Long
        If (Size Mod READ_SIZE) = 0 Then
            For i As Integer = 0 To Size \ READ_SIZE - 1
                'ヘッダー
                SendData(0) = COM_SELF_FLASH_READ

                '読込みアドレス
                Count = Address + READ_SIZE * i
                SendData(3) = CByte(Count Mod 256) : Count = Count \ 256
                SendData(2) = CByte(Count Mod 256) : Count = Count \ 256
                SendData(1) = CByte(Count Mod 256)

                'データサイズ（1*256）
                SendData(4) = &H1 : SendData(5) = &H0

                TimeOut = 3 * 1000
                ' A failed send throws, so a True return means every chunk arrived. False comes
                ' back only from the size check.
                ReturnByte = m_Command.SendCommandAndCheckSize(SendData, ReceiveData, 256, TimeOut, 3)
                If ReturnByte = True Then
                    For jLoop = 0 To 255
                        Data((256 * i) + jLoop) = ReceiveData(jLoop)
                    Next
                Else
                    Throw New Exception("Read Error")
                End If
            Next i
        Else
            MsgBox("Data Size Error", MsgBoxStyle.Exclamation)
        End If
        Return ReturnByte
    End Function

    '---- ブート・クラスタ0/1スワップ ----
    Function SwapBootCluster() As Boolean
        ' Sent once, right after the first two file blocks are written to blocks 2 and 3 and
        ' before blocks 2 to 29 are erased.
        Dim SendData(0) As Byte, ReceiveData2() As Byte, ReturnBool As Boolean, TimeOut As Integer
        SendData(0) = COM_SELF_BOOT_SWAP
        ReDim ReceiveData2(9)

        TimeOut = 10 * 1000
        ReturnBool = m_Command.SendCommandAndCheckSize(SendData, ReceiveData2, 1, TimeOut, 3)
        If ReturnBool = True Then
            If ReceiveData2(0) <> FLASH_ACK Then
                ReturnBool = False
                Throw New Exception("Boot Swap Error")
            End If
        Else
            Throw New Exception("Boot Swap Error")
        End If

        Return ReturnBool

    End Function
    ''' <summary>
    ''' Sends COM_SELF_USER_MODE and requires FLASH_ACK, using the same error text as SetFlashMode.
    ''' </summary>
    Function EndFlashMode() As Boolean
        Dim SendData(0) As Byte, ReceiveData2() As Byte, ReturnBool As Boolean
        SendData(0) = COM_SELF_USER_MODE
        ReDim ReceiveData2(9)

        ReturnBool = m_Command.SendCommandAndCheckSize(SendData, ReceiveData2, 1, 0.2 * 1000, 3)

        If ReturnBool = True Then
            If ReceiveData2(0) <> FLASH_ACK Then
                ReturnBool = False
                Throw New Exception("Flash Mode Error(Not Ack)")
            End If
        Else
            Throw New Exception("Flash Mode Error(Not Ack)")
        End If
        Return ReturnBool
    End Function

    ''' <summary>
    ''' Sends COM_SELF_RESET with the same &amp;H55 &amp;HAA pair as SetSelfProgramMode. The reply
    ''' byte is not checked, and the write handler ignores the return value.
    ''' </summary>
    Function ResetLedTcom() As Boolean
        Dim SendData(2) As Byte, ReceiveData2() As Byte, ReturnBool As Boolean
        SendData(0) = COM_SELF_RESET
        SendData(1) = &H55
        SendData(2) = &HAA
        ReDim ReceiveData2(9)

        ReturnBool = m_Command.SendCommandAndCheckSize(SendData, ReceiveData2, 1, 0.2 * 1000, 3)

        Return ReturnBool
    End Function

    ''' <summary>
    ''' Whatever byte 0 of the reply holds is taken as the chip ID, with no ACK check. Only a failed
    ''' send throws.
    ''' </summary>
    Function ReadChipId(ByRef Data As Byte) As Boolean
        Dim SendData(1) As Byte, ReceiveData() As Byte, ReturnBool As Boolean
        SendData(0) = COM_SELF_UPDATE
        SendData(1) = PAR_UPDATE_CHIPID
        ReDim ReceiveData(9)

        ReturnBool = m_Command.SendCommandAndCheckSize(SendData, ReceiveData, 1, 0.2 * 1000, 3)

        If ReturnBool = True Then
            Data = ReceiveData(0)
        Else
            Throw New Exception("Read Chip Id Error")
        End If
        Return ReturnBool

    End Function

    ''' <summary>
    ''' The read path sends only the self-program command before the chip ID, with no flash-mode or
    ''' user-mode command. It reads every block from 0 to the end block, including 29 to 31, which
    ''' the write path treats separately.
    ''' </summary>
    Private Sub btnStartFlashRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartFlashRead.Click
        Dim Address As Long, i As Integer, ReadData(255) As Byte
        Dim ProgramAreaEnd As Integer, ChipId As Byte
        Dim StartProgAddress As Long, EndProgAddress As Long, ProgAreaSize As Long
        Try
            pgbWriteData.Value = 0
            btnStartFlashWrite.Enabled = False
            btnStartFlashRead.Enabled = False

            SetSelfProgramMode(True)

            '★チップID読込み
            ReadChipId(ChipId)
            If ChipId = &H3 Then
                ProgramAreaEnd = PROG_AREA_END_CHIP63
            ElseIf ChipId = &H4 Then
                ProgramAreaEnd = PROG_AREA_END_CHIP64
            ElseIf ChipId = &H5 Then
                ProgramAreaEnd = PROG_AREA_END_CHIP65
            ElseIf ChipId = &H6 Then
                ProgramAreaEnd = PROG_AREA_END_CHIP66
            ElseIf ChipId = &H7 Then
                ProgramAreaEnd = PROG_AREA_END_CHIP67
            ElseIf ChipId = &H8 Then
                ProgramAreaEnd = PROG_AREA_END_CHIP68
            Else
                Throw New Exception("対応していないデバイスです")
            End If


            StartProgAddress = 0
            ' Example: chip ID &H3 gives end block 47, so EndProgAddress = 48 * 2048 - 1 = 98303
            ' and ProgAreaSize = 98304, read as 384 chunks of 256 bytes.
            EndProgAddress = ((ProgramAreaEnd + 1) * BLOCK_SIZE) - 1
            ProgAreaSize = EndProgAddress - StartProgAddress + 1

            Dim ProgArea(ProgAreaSize - 1) As Byte


            For Address = StartProgAddress To EndProgAddress Step 256

                ' The percentage is taken against EndProgAddress, so the last chunk at 98048 shows
                ' about 100 before the save dialog opens.
                pgbWriteData.Value = CInt(CDbl(Address) / CDbl(EndProgAddress) * 100)
                If ReadBlockRom(Address, ReadData, 256) = True Then
                    For i = 0 To 256 - 1
                        ' Each 256-byte chunk is copied into the full image at its offset from
                        ' StartProgAddress. The file is written only after every chunk has
                        ' arrived.
                        ProgArea((Address - StartProgAddress) + i) = ReadData(i)
                    Next i
                Else
                    MsgBox("データ取得できません", MsgBoxStyle.Exclamation)
                    Exit Try
                End If
            Next Address

            With SaveFileDialog1
                'ファイルフィルタ設定
                .Filter = "バイナリファイル(*.bin)|*.bin|全てのファイル|*.*"
                .OverwritePrompt = True
                'ダイアログを表示する
                If .ShowDialog() = DialogResult.OK And .FileName <> "" Then
                    '選択されたファイルに書き込む
                    My.Computer.FileSystem.WriteAllBytes(.FileName, ProgArea, False)
                End If
            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        pgbWriteData.Value = 0
        btnStartFlashWrite.Enabled = True
        btnStartFlashRead.Enabled = True
    End Sub

End Class
