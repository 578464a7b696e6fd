''' <summary>
''' Runs a firmware update of a LED-Tcon device through the one shared clsCommand channel, and
''' btnStartFlashWrite_Click sets the order of the steps. It reads the image file and enters
''' self-program mode, then flash mode. It reads the chip ID to choose the last program block, then
''' erases and writes flash in 2048-byte blocks, each write sent as 256-byte commands. Each command
''' helper builds a request that starts with a COM_SELF_ code and throws unless reply byte 0 is
''' FLASH_ACK. StatusCheck turns a False result into an exception, so a failure ends in the single
''' Catch, which logs it and shows a message box.
''' </summary>
Public Class WriteFRM
    '=====================================================================================================
    '定数宣言等
    'フラッシュ書込関連


    Private Const D_TRY_COUNT As Integer = 20
    Private Const D_WAIT_MILLI_SEC As Integer = 200

    ''' <summary>
    ''' Block number n starts at byte n * 2048 both in the image and on the device, so block 0x20
    ''' starts at 0x10000.
    ''' </summary>
    Private Const BLOCK_SIZE As Integer = 2048
    Private Const WRITE_SIZE As Integer = 256
    Private Const READ_SIZE As Integer = 256
    ''' <summary>
    ''' The address takes request bytes 1 to 3, high byte first, and the header and payload offsets
    ''' in WriteBlockRom and ReadBlockRom are built from this value.
    ''' </summary>
    Private Const ADDR_SIZE As Integer = 3
    Private Const WRITE_RETRY_COUNT As Integer = 10

    Private Const COM_SELF_BLOCK_ERASE = &H0
    Private Const COM_SELF_FLASH_MODE = &H1
    Private Const COM_SELF_FLASH_WRITE = &H2
    Private Const COM_SELF_DATE_VERIFY = &H3
    Private Const COM_SELF_GET_ERROR = &H4
    Private Const COM_SELF_INTERNAL_VERIFY = &H5
    Private Const COM_SELF_USER_MODE = &H6
    Private Const COM_SELF_CONNECT = &H7
    Private Const COM_SELF_EEPROM_WRITE = &H8
    Private Const COM_SELF_BLANK_CHECK = &H9
    Private Const COM_SELF_BOOT_SWAP = &HA
    Private Const COM_SELF_FLASH_READ = &H10
    Private Const COM_SELF_RESET = &HFE
    Private Const COM_SELF_UPDATE = &HFF

    Private Const PAR_UPDATE_CHIPID = &HFD
    Private Const PAR_UPDATE_VERSION = &HFE


    Private Const SIGNATURE_BLOCK_NUM = &H1D

    Private Const BOOT_CLUSTER1_0 = &H2
    Private Const BOOT_CLUSTER1_1 = &H3

    ''' <summary>
    ''' Area 0 ends at block 0x1D, the same block as SIGNATURE_BLOCK_NUM, and no step here erases or
    ''' writes blocks 0x1E and 0x1F between the two areas.
    ''' </summary>
    Private Const PROG_AREA_0_START_BLOCK = &H0
    Private Const PROG_AREA_0_END_BLOCK = &H1D
    Private Const PROG_AREA_1_START_BLOCK = &H20

    ''' <summary>
    ''' These give the last block of area 1 for each chip ID, so 0xFF gives blocks 0x20 to 0xFF,
    ''' which is 224 blocks.
    ''' </summary>
    Private Const PROG_AREA_END_CHIP63 = &H2F
    Private Const PROG_AREA_END_CHIP64 = &H3F
    Private Const PROG_AREA_END_CHIP65 = &H5F
    Private Const PROG_AREA_END_CHIP66 = &H7F
    Private Const PROG_AREA_END_CHIP67 = &HBF
    Private Const PROG_AREA_END_CHIP68 = &HFF

    Private Const FLASH_ACK = &HF0
    Private Const FLASH_NACK = &HF7
    Private Const FLASH_RESEND = &HF5


    '=====================================================================================================
    'メンバー変数
    Private m_Command As New clsCommand

    Public Sub btnStartFlashWrite_Click(ByVal binpath As String, MenuForm As LedTconFirmUp.frmMenu)



        ' Everything runs inside one Try, so the first exception stops the sequence at the step it
        ' reached and leaves earlier erases and writes on the device.
        Try
            'ファームウェア読み込み
            Dim bin As Byte() = My.Computer.FileSystem.ReadAllBytes(binpath)

            MenuForm.TextBox1.AppendText("Program:START" & vbCrLf)

            'LED-Tcon書き込みモード
            MenuForm.TextBox1.AppendText(" Start SetSelfProgramMode" & vbCrLf)
            ' SetSelfProgramMode returns the raw send result and never checks the reply byte, so
            ' this StatusCheck is what turns a failed send into an error.
            Dim ret As Boolean = SetSelfProgramMode(True)
            StatusCheck(ret)
            MenuForm.TextBox1.AppendText(" DONE" & vbCrLf)


            MenuForm.TextBox1.AppendText(" Start SetFlashMode" & vbCrLf)
            ret = SetFlashMode()
            StatusCheck(ret)
            MenuForm.TextBox1.AppendText(" DONE" & vbCrLf)

            Dim token As Integer = 0
            Dim EndBlock As Integer

            'ChipID読み込み
            MenuForm.TextBox1.AppendText(" Start GetChipID" & vbCrLf)
            Dim ChipID As Byte
            ' The Boolean result is dropped: ReadChipId throws when the send fails, and otherwise
            ' ChipID holds reply byte 0.
            ReadChipId(ChipID)
            ' ID 3 gives end block 0x2F, so area 1 covers blocks 0x20 to 0x2F (16 blocks, 32 KiB).
            ' Any ID outside 3 to 8 leaves EndBlock at 0 and stops here, before anything is erased.
            If ChipID = 3 Then EndBlock = PROG_AREA_END_CHIP63
            If ChipID = 4 Then EndBlock = PROG_AREA_END_CHIP64
            If ChipID = 5 Then EndBlock = PROG_AREA_END_CHIP65
            If ChipID = 6 Then EndBlock = PROG_AREA_END_CHIP66
            If ChipID = 7 Then EndBlock = PROG_AREA_END_CHIP67
            If ChipID = 8 Then EndBlock = PROG_AREA_END_CHIP68
            If EndBlock = 0 Then Throw New Exception("Chip Id Error")
            MenuForm.TextBox1.AppendText(" DONE" & vbCrLf)

            'Signature消去
            MenuForm.TextBox1.AppendText(" Start EraseSignature" & vbCrLf)
            ' The signature block 0x1D is erased before boot cluster blocks 2 and 3 are touched.
            ret = EraseSignature()
            StatusCheck(ret)
            MenuForm.TextBox1.AppendText(" DONE" & vbCrLf)

            'Boot Cluster消去
            MenuForm.TextBox1.AppendText(" Start EraseBootCluster1" & vbCrLf)
            ret = EraseBootCluster1()
            StatusCheck(ret)
            MenuForm.TextBox1.AppendText(" DONE" & vbCrLf)

            'スタートアドレス設定
            MenuForm.TextBox1.AppendText(" Start WriteBlockRom" & vbCrLf)
            ' This writes image bytes 0 to 4095 (image blocks 0 and 1) to device address 4096,
            ' which is blocks 2 and 3, just erased as boot cluster 1, before the swap.
            Dim address As Integer = BLOCK_SIZE * 2
            ret = WriteBlockRom(address, bin, 0, BLOCK_SIZE * 2)
            StatusCheck(ret)
            MenuForm.TextBox1.AppendText(" DONE" & vbCrLf)

            MenuForm.TextBox1.AppendText(" Start SwapBootCluster" & vbCrLf)
            ret = SwapBootCluster()
            StatusCheck(ret)
            MenuForm.TextBox1.AppendText(" DONE" & vbCrLf)


            MenuForm.TextBox1.AppendText(" Start EraseBlock(Not SelfProgram)" & vbCrLf)
            ' This erases blocks 2 through 0x1D, which again takes in blocks 2 and 3 written
            ' before the swap and the signature block erased earlier.
            For i As Byte = 2 To PROG_AREA_0_END_BLOCK
                ret = EraseBlock(i)
                StatusCheck(ret)
            Next
            MenuForm.TextBox1.AppendText(" DONE" & vbCrLf)

            MenuForm.TextBox1.AppendText(" Start WriteBlock(Not SelfProgram)" & vbCrLf)

            For i As Byte = 2 To PROG_AREA_0_END_BLOCK

                Dim Block As Byte() = New Byte(BLOCK_SIZE * 2 - 1) {}
                Dim check As Boolean = False
                address = BLOCK_SIZE * i

                ' Copies one 2048-byte block from the same offset in the image, and check turns
                ' True at the first byte that is not 0xFF. Only the first 2048 of the 4096 array
                ' bytes are filled and sent.
                For addcun As Integer = 0 To BLOCK_SIZE - 1
                    If check = False Then
                        If bin(address + addcun) <> 255 Then
                            check = True
                        End If
                    End If
                    Block(addcun) = bin(address + addcun)
                Next

                ' A block whose bytes are all 0xFF is never sent, so it stays as the erase loop
                ' above left it.
                If check Then
                    ret = WriteBlockRom(address, Block, 0, BLOCK_SIZE)
                    StatusCheck(ret)
                End If

            Next
            MenuForm.TextBox1.AppendText(" DONE" & vbCrLf)

            MenuForm.TextBox1.AppendText(" Start EraseBlock(Since SelfProgram)" & vbCrLf)

            ' CByte stays in range because every EndBlock value is at most 0xFF.
            For i As Integer = PROG_AREA_1_START_BLOCK To EndBlock
                ret = EraseBlock(CByte(i))
                StatusCheck(ret)
            Next

            MenuForm.TextBox1.AppendText(" DONE" & vbCrLf)

            'ブロック書込
            MenuForm.TextBox1.AppendText(" Start WriteBlock(Since SelfProgram)" & vbCrLf)

            ' The reads from bin reach offset (EndBlock + 1) * 2048 - 1, for example 0x17FFF when
            ' EndBlock is 0x2F. A shorter image raises an index exception here, which ends in the
            ' Catch.
            For i As Integer = PROG_AREA_1_START_BLOCK To EndBlock

                Dim Block As Byte() = New Byte(BLOCK_SIZE * 2 - 1) {}
                Dim check As Boolean = False
                address = BLOCK_SIZE * i

                For addcun As Integer = 0 To BLOCK_SIZE - 1
                    If check = False Then
                        If bin(address + addcun) <> 255 Then
                            check = True
                        End If
                    End If
                    Block(addcun) = bin(address + addcun)
                Next

                If check Then

                    ret = WriteBlockRom(address, Block, 0, BLOCK_SIZE)
                    StatusCheck(ret)
                End If

            Next

            MenuForm.TextBox1.AppendText(" DONE" & vbCrLf)


            'フラッシュモード終了
            MenuForm.TextBox1.AppendText(" Start EndFlashMode" & vbCrLf)
            ' Sends COM_SELF_USER_MODE, the last device command of a successful run.
            ret = EndFlashMode()
            StatusCheck(ret)
            MenuForm.TextBox1.AppendText(" DONE" & vbCrLf)

            MenuForm.TextBox1.AppendText("Complete!" & vbCrLf)

        Catch ex As Exception
            ' On this path the message goes to the log and a message box, and no EndFlashMode or
            ' reset is sent to the device.
            MenuForm.TextBox1.AppendText("ERROR:" & ex.Message & vbCrLf)
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Sends COM_SELF_UPDATE followed by two fixed bytes, allowing up to D_TRY_COUNT tries of
    ''' D_WAIT_MILLI_SEC each. The reply content is not checked.
    ''' </summary>
    Private Function SetSelfProgramMode(ByVal IsOn As Boolean) As Boolean
        Dim SendData(2) As Byte
        Dim ReceiveData As Byte() = Nothing
        Dim ret As Boolean = False

        SendData(0) = COM_SELF_UPDATE
        SendData(1) = &H55
        SendData(2) = &HAA

        ret = m_Command.SendCommandAndCheckSize(SendData, ReceiveData, 1, D_WAIT_MILLI_SEC, D_TRY_COUNT)
        Return ret

    End Function

    ''' <summary>
    ''' Any failure throws, so this function only ever returns True.
    ''' </summary>
    Private Function SetFlashMode() As Boolean

        Dim SendBuf As Byte() = {COM_SELF_FLASH_MODE}
        Dim ReceiveData(9) As Byte
        Dim ret As Boolean

        ret = m_Command.SendCommandAndCheckSize(SendBuf, ReceiveData, 1, D_WAIT_MILLI_SEC, 3)
        If ret Then
            If (ReceiveData(0) <> FLASH_ACK) Then
                ret = False
                Throw New Exception("Flash Mode Error(Not Ack)")
            End If
        Else
            Throw New Exception("Flash Mode Error(Not Ack)")
        End If
        Return ret

    End Function

    ''' <summary>
    ''' Sends a two-byte erase request and allows 10000 ms per try for 3 tries. It throws unless
    ''' RecvBuf(0) is FLASH_ACK, so it returns only True.
    ''' </summary>
    Public Function EraseBlock(ByVal BlockNum As Byte) As Boolean
        Dim SendData(1) As Byte
        Dim ReceiveData(1) As Byte
        Dim RecvBuf(9) As Byte
        Dim ret As Boolean

        SendData(0) = COM_SELF_BLOCK_ERASE
        SendData(1) = BlockNum
        ret = m_Command.SendCommandAndCheckSize(SendData, RecvBuf, 1, 10000, 3)
        If ret Then
            If RecvBuf(0) <> FLASH_ACK Then
                ret = False
                Throw New Exception("Block Erase Error")
            End If
        Else
            Throw New Exception("Block Erase Error")
        End If
        Return ret
    End Function

    Public Function EraseSignature() As Boolean
        Dim ret As Boolean
        ret = EraseBlock(SIGNATURE_BLOCK_NUM)

        Return ret
    End Function

    ''' <summary>
    ''' EraseBlock throws on failure, so when this test is reached ret is always True, and block 3
    ''' is erased only after block 2 succeeds.
    ''' </summary>
    Public Function EraseBootCluster1() As Boolean
        Dim ret As Boolean

        ret = EraseBlock(BOOT_CLUSTER1_0)
        If ret = True Then
            ret = EraseBlock(BOOT_CLUSTER1_1)
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Sends Size / 256 requests of 262 bytes each: the command, a 3-byte address, the bytes 1 and
    ''' 0, then 256 bytes taken from Data starting at Pt + i * 256. The caller's array must hold Pt
    ''' + Size bytes.
    ''' </summary>
    Public Function WriteBlockRom(ByVal Address As Integer, ByRef Data As Byte(), ByVal Pt As Integer, ByVal Size As Integer) As Boolean
        Dim ReceiveData(9) As Byte
        Dim ret As Boolean
        Dim Timeout As Integer
        Dim SendData(258) As Byte
        Dim AddressWork As Integer
        Dim SendDataLen As Integer

        SendDataLen = 262


        Dim SendBuf(SendDataLen - 1) As Byte

        ' If Size is not a multiple of 256, a message box is shown and ret stays False. A Size of
        ' 0 passes this test but runs no loop, so it also returns False, and the caller's
        ' StatusCheck then throws.
        If Size Mod 256 = 0 Then
            For i As Integer = 0 To Size \ 256 - 1
                SendBuf(0) = COM_SELF_FLASH_WRITE
                ' For Address 0x1000 and i = 1, AddressWork is 0x1100, giving SendBuf(1) = 0x00,
                ' SendBuf(2) = 0x11 and SendBuf(3) = 0x00.
                AddressWork = Address + (WRITE_SIZE * i)
                SendBuf(ADDR_SIZE) = AddressWork Mod 256
                AddressWork \= 256
                SendBuf(ADDR_SIZE - 1) = AddressWork Mod 256
                AddressWork \= 256
                SendBuf(ADDR_SIZE - 2) = AddressWork Mod 256
                SendBuf(ADDR_SIZE + 1) = 1
                SendBuf(ADDR_SIZE + 2) = 0


                For j As Integer = 0 To 255
                    SendBuf(ADDR_SIZE + 3 + j) = Data(Pt + i * 256 + j)
                Next

                ' Each 256-byte chunk allows 500 ms per try for WRITE_RETRY_COUNT tries, and it
                ' throws unless reply byte 0 is FLASH_ACK.
                Timeout = 500
                ret = m_Command.SendCommandAndCheckSize(SendBuf, ReceiveData, 1, Timeout, WRITE_RETRY_COUNT)
                If ret Then
                    If ReceiveData(0) <> FLASH_ACK Then
                        ret = False
                        Throw New Exception("Write Block Error")
                    End If
                Else
                    Throw New Exception("Write Block Error")
                End If
            Next
        Else
            MsgBox("Data Size Error", MsgBoxStyle.Exclamation)
        End If

        Return ret
    End Function

    ''' <summary>
    ''' Uses the same six-byte header as WriteBlockRom with no payload, passes READ_SIZE where
    ''' writes pass 1, and copies the 256 reply bytes to Data(256 * i + j). Data must hold Size
    ''' bytes, and Size 0 returns False.
    ''' </summary>
    Public Function ReadBlockRom(ByVal Address As Integer, ByRef Data As Byte(), ByVal Size As Integer) As Boolean
        Dim ReceiveData(255) As Byte
        Dim SendData(5) As Byte
        Dim Timeout As Integer
        Dim ret As Boolean
        Dim AddressWork As Integer

        If Size Mod 256 = 0 Then
            For i As Integer = 0 To Size \ 256 - 1
                SendData(0) = COM_SELF_FLASH_READ
                AddressWork = Address + (WRITE_SIZE * i)
                SendData(ADDR_SIZE) = AddressWork Mod 256
                AddressWork \= 256
                SendData(ADDR_SIZE - 1) = AddressWork Mod 256
                AddressWork \= 256
                SendData(ADDR_SIZE - 2) = AddressWork Mod 256
                SendData(4) = 1
                SendData(5) = 0

                Timeout = 3000
                ret = m_Command.SendCommandAndCheckSize(SendData, ReceiveData, READ_SIZE, Timeout, 3)
                If ret Then
                    For j As Long = 0 To 255
                        Data(256 * i + j) = ReceiveData(j)
                    Next
                Else
                    Throw New Exception("Read Error")
                End If
            Next
        Else
            MsgBox("Data Size Error", MsgBoxStyle.Exclamation)
        End If

        ReadBlockRom = ret

    End Function

    ''' <summary>
    ''' A one-byte request with 10000 ms per try for 3 tries; it throws unless the reply is
    ''' FLASH_ACK.
    ''' </summary>
    Public Function SwapBootCluster() As Boolean
        Dim SendBuf() As Byte = {COM_SELF_BOOT_SWAP}
        Dim ReceiveData(9) As Byte
        Dim Timeout As Integer
        Dim ret As Boolean

        Timeout = 10000
        ret = m_Command.SendCommandAndCheckSize(SendBuf, ReceiveData, 1, Timeout, 3)
        If ret Then
            If ReceiveData(0) <> FLASH_ACK Then
                ret = False
                Throw New Exception("Boot Swap Error")
            End If
        Else
            Throw New Exception("Boot Swap Error")
        End If
        Return ret
    End Function

    Public Function EndFlashMode() As Boolean
        Dim SendBuf() As Byte = {COM_SELF_USER_MODE}
        Dim ReceiveData(9) As Byte
        Dim ret As Boolean

        ret = m_Command.SendCommandAndCheckSize(SendBuf, ReceiveData, 1, D_WAIT_MILLI_SEC, 3)
        If ret Then
            If (ReceiveData(0) <> FLASH_ACK) Then
                ret = False
                Throw New Exception("Flash Mode Error(Not Ack)")
            End If
        Else
            Throw New Exception("Flash Mode Error(Not Ack)")
        End If
        Return ret
    End Function



    ''' <summary>
    ''' Sends COM_SELF_RESET with the same two fixed bytes that SetSelfProgramMode uses, and returns
    ''' the send result without checking the reply byte.
    ''' </summary>
    Public Function ResetLedTcom() As Boolean
        Dim SendBuf() As Byte = {COM_SELF_RESET, &H55, &HAA}
        Dim ReceiveData(9) As Byte
        Dim ret As Boolean

        ret = m_Command.SendCommandAndCheckSize(SendBuf, ReceiveData, 1, D_WAIT_MILLI_SEC, 3)
        Return ret
    End Function

    ''' <summary>
    ''' Copies reply byte 0 into Data with no ACK comparison, because that byte is the ID itself. A
    ''' failed send throws.
    ''' </summary>
    Public Function ReadChipId(ByRef Data As Byte) As Boolean
        Dim SendBuf() As Byte = {COM_SELF_UPDATE, PAR_UPDATE_CHIPID}
        Dim ReceiveData(9) As Byte
        Dim ret As Boolean

        ret = m_Command.SendCommandAndCheckSize(SendBuf, ReceiveData, 1, D_WAIT_MILLI_SEC, 3)
        If ret Then
            Data = ReceiveData(0)
        Else
            Throw New Exception("Read Chip Id Error")
        End If

        Return ret
    End Function

    ''' <summary>
    ''' The command helpers throw by themselves, so False arrives here only from SetSelfProgramMode
    ''' or from a WriteBlockRom size error. The message is m_Command.Message with a suffix added.
    ''' </summary>
    Public Sub StatusCheck(ByVal Status As Boolean)

        If Status = False Then
            Throw New Exception(m_Command.Message & "(Status Error)")
        End If

    End Sub
End Class
