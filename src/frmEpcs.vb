''' <summary>
''' Reads and writes the whole contents of a flash device through m_Command. Each request is a
''' packet whose first byte is clsCommand.COM_EPCS, and each helper throws when
''' SendCommandAndCheckSize fails, so the button handler's Catch shows the error. The read and write
''' handlers follow the same order: send the mode-on packet, get the chip ID to size the memory,
''' move fixed-size blocks while updating the progress bar, then send the mode-off packet. The stop
''' button sets m_IsStop, and the loops check it between blocks.
''' </summary>
Public Class frmEpcs
#Region "定数"
    '********  Dir.EPCS Dev Ver5    **************************
    Private Const READ_BLOCK_SIZE As Integer = &HEF
    ''' <summary>
    ''' Bytes per write packet. The write loop pads the file's tail with &amp;HFF up to this size.
    ''' </summary>
    Private Const WRITE_BLOCK_SIZE As Integer = &H100
    ''' <summary>
    ''' Used as the reply timeout and then slept again after the erase command, so an erase takes at
    ''' least 20 seconds before writing starts.
    ''' </summary>
    Private Const BULK_ERASE_WAIT_TIME As Integer = 20000  '[ms]
    Private Const WRITE_WAIT_TIME As Integer = 400  '[ms]
    Private Const READ_WAIT_TIME As Integer = 300  '[ms]

    ''' <summary>
    ''' Opcodes sent as the second packet byte by ReadBytes, WriteBytes, SetWriteEnable and
    ''' EraseBulk.
    ''' </summary>
    Private Const AS_WRITE_ENABLE As Integer = &H6
    Private Const AS_WRITE_DISABLE As Integer = &H4
    Private Const AS_READ_STATUS As Integer = &H5
    Private Const AS_WRITE_STATUS As Integer = &H1
    Private Const AS_READ_BYTES As Integer = &H3
    Private Const AS_FAST_READ_BYTES As Integer = &HB
    Private Const AS_PAGE_PROGRAM As Integer = &H2
    Private Const AS_ERASE_SECTOR As Integer = &HD8
    Private Const AS_ERASE_BULK As Integer = &HC7
    Private Const AS_READ_SILICON_ID As Integer = &HAB


    '********  Dir.EPSC Dev Before Ver5    **************************
    Private Const EPCS_CMD_RELOAD_EPCS As Integer = &HFE    'ROM書込み
    ''' <summary>
    ''' Used by SetEpcsMode, which puts 1 or 0 in a third byte to switch the mode.
    ''' </summary>
    Private Const EPCS_CMD_MODE As Integer = &HFF

    ''' <summary>
    ''' Second packet byte for the "2" helpers, which are the ones the button handlers call.
    ''' </summary>
    Private Const EPCS_COM_DIRECT_CMD As Integer = &H10
    Private Const EPCS_COM_CONFIG_MODE_ON As Integer = &H11
    Private Const EPCS_COM_CONFIG_MODE_OFF As Integer = &H12
    Private Const EPCS_COM_ERASE_BULK As Integer = &H13
    Private Const EPCS_COM_WRITE_VERIVY As Integer = &H14
    Private Const EPCS_COM_READ_BLOCK As Integer = &H15
    Private Const EPCS_COM_ROM_RELOAD As Integer = &H16
    Private Const EPCS_COM_READ_CHIP_ID As Integer = &H17


#End Region
    ''' <summary>
    ''' Set by btnStop_Click and checked after each block. It is cleared when an operation starts
    ''' and when the user picks Cancel in the stop prompt.
    ''' </summary>
    Private m_IsStop As Boolean = False
    ''' <summary>
    ''' One command object shared by every helper on this form.
    ''' </summary>
    Private m_Command As New clsCommand

    Private Sub btnStartRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartRead.Click

        ' True from mode-on until mode-off, so the Catch can tell the device was switched into the
        ' mode.
        Dim ReadCompleted As Boolean = False
        Dim StopReadSelect As Boolean = False

        ' Both start buttons stay disabled until the end of the handler, so a second transfer
        ' cannot begin mid-run.
        btnStartRead.Enabled = False
        btnStartWrite.Enabled = False
        Try
            Try
                ' The port must be open before the first command. The Finally closes it on every
                ' path and ignores close errors.
                frmBLProtocol.OpenPort()
                m_IsStop = False
                pgbAccessData.Value = 0
                Dim daddr As Long
                SetEpcsMode2(True)
                ReadCompleted = True

                ' The buffer holds one byte per device address, sized from the chip ID reply.
                Dim Memorysize As Integer = GetMemorySize()
                Dim ReadBuff() As Byte = New Byte(Memorysize - 1) {}
                Dim StartAddress As Long = 0
                Dim EndAddress As Long = StartAddress + Memorysize - 1
                For daddr = StartAddress To EndAddress Step READ_BLOCK_SIZE
                    Dim ReadSize As Long
                    Dim TempBuff() As Byte
                    Dim Counter As Integer

                    ' Bytes left from daddr to the end, clamped to one block. With 131072 bytes,
                    ' the last pass has daddr = 130972, so ReadSize = 100.
                    ReadSize = Memorysize - (daddr - StartAddress)
                    If ReadSize >= READ_BLOCK_SIZE Then
                        ReadSize = READ_BLOCK_SIZE
                    End If

                    ' Copies each block to its offset from StartAddress, so the buffer mirrors
                    ' device addresses.
                    TempBuff = ReadBytes2(daddr, ReadSize)
                    For Counter = 0 To ReadSize - 1
                        ReadBuff(daddr - StartAddress + Counter) = TempBuff(Counter)
                    Next

                    ' Percentage of bytes read so far. On the last 100-byte block, (130972 + 100)
                    ' / 131072 * 100 = 100.
                    pgbAccessData.Value = ((daddr - StartAddress + ReadSize) / Memorysize) * 100
                    ' The stop check runs after the current block is stored, so a block in
                    ' progress always finishes first.
                    If m_IsStop Then
                        Select Case MsgBox("今までのデータを保存しますか？", MsgBoxStyle.YesNoCancel)
                            Case MsgBoxResult.Yes
                                ' Yes shrinks the buffer to the bytes read so far, so the saved
                                ' file holds only that prefix.
                                ReDim Preserve ReadBuff(daddr - StartAddress + ReadSize - 1)
                                Exit For
                            Case MsgBoxResult.No
                                ' No skips the save dialog entirely.
                                StopReadSelect = True
                                Exit For
                            Case MsgBoxResult.Cancel
                                ' Cancel clears the flag and reading resumes with the next block.
                                m_IsStop = False
                        End Select
                    End If
                Next

                ' A full read also reaches the save dialog.
                If StopReadSelect = False Then
                    With SaveFileDialog1
                        .Filter = "RPDファイル(*.rpd)|*.rpd|全てのファイル|*.*"
                        .OverwritePrompt = True  'ダイアログボックスを閉じる前に上書きするかどうかの確認メッセージを表示するかどうかを指定する値を取得または設定
                        If .ShowDialog() = DialogResult.OK And .FileName <> "" Then
                            Try
                                My.Computer.FileSystem.WriteAllBytes(.FileName, ReadBuff, False)
                            Catch ex As Exception
                                ' Only the outer message is shown by the MsgBox below. The file
                                ' error is kept as the inner exception.
                                Throw New Exception("ファイル出力に失敗しました", ex)
                            End Try
                        End If
                    End With
                End If
                ' Mode-off is sent after saving, once the file dialog has closed.
                SetEpcsMode2(False)
                ReadCompleted = False

                pgbAccessData.Value = 0
            Catch ex As Exception
                ' Errors from every helper and from file output end up in this message box.
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                If ReadCompleted Then
                    Try
                    Catch
                    End Try
                End If
            End Try
        Finally
            Try
                frmBLProtocol.ClosePort()
            Catch
            End Try
        End Try
        btnStartRead.Enabled = True
        btnStartWrite.Enabled = True
    End Sub

    Private Sub btnStartWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartWrite.Click
        ' Per-block flag: a block is sent only if at least one of its bytes comes from the file
        ' and is not &HFF. It is reset after each block.
        Dim IsWrite As Boolean = False
        Dim WriteCompleted As Boolean = False

        btnStartRead.Enabled = False
        btnStartWrite.Enabled = False
        ' Cleared before the file dialog, so a stop pressed earlier does not end this run.
        m_IsStop = False

        Try
            Dim FileName() As Byte
            pgbAccessData.Value = 0
            With OpenFileDialog1
                .Filter = "RPDファイル(*.rpd)|*.rpd|全てのファイル|*.*"
                .CheckFileExists = True
                ' If the dialog is cancelled, Exit Try leaves before any packet is sent, and the
                ' buttons are re-enabled below.
                If .ShowDialog() = DialogResult.OK And .FileName <> "" Then
                    Try
                        ' Despite its name, FileName holds the file's bytes.
                        FileName = My.Computer.FileSystem.ReadAllBytes(.FileName)
                    Catch ex As Exception
                        Throw New Exception("ファイルの読み込みに失敗しました", ex)
                    End Try
                Else
                    Exit Try
                End If
            End With

            SetEpcsMode2(True)
            WriteCompleted = True

            Dim MemorySize As Integer = GetMemorySize()

            ' The whole chip is erased before programming. Flash erases to &HFF, so blocks that
            ' are all &HFF are left as erased rather than written.
            EraseBulk2()
            ' Iterates over the device size, not the file length, so file bytes past MemorySize
            ' are not written. At 524288 bytes this is 2048 blocks.
            For index As Integer = 0 To MemorySize - 1 Step WRITE_BLOCK_SIZE
                Dim WriteBuff(WRITE_BLOCK_SIZE - 1) As Byte
                For Counter As Integer = 0 To WRITE_BLOCK_SIZE - 1
                    ' Positions past the end of the file become &HFF, so a short file leaves the
                    ' rest of the memory at &HFF.
                    If index + Counter < FileName.Length Then
                        If Not IsWrite AndAlso FileName(index + Counter) <> &HFF Then
                            IsWrite = True
                        End If
                        WriteBuff(Counter) = FileName(index + Counter)
                    Else
                        WriteBuff(Counter) = &HFF
                    End If
                Next

                ' m_IsStop is checked only after a block that was actually written. Runs of
                ' skipped blocks do not react to Stop until the next written block.
                If IsWrite Then
                    WriteBytes2(index, WriteBuff)
                    If m_IsStop Then
                        Select Case MsgBox("書き込みを中止しますか？", MsgBoxStyle.OkCancel)
                            ' Ok leaves the loop, and the mode-off packet after the loop is still
                            ' sent.
                            Case MsgBoxResult.Ok
                                Exit For
                            Case MsgBoxResult.Cancel
                                m_IsStop = False
                        End Select
                    End If
                End If

                IsWrite = False
                ' Progress after each block. For index 0 and 524288 bytes, 256 / 524288 * 100
                ' rounds to 0.
                pgbAccessData.Value = ((index + WRITE_BLOCK_SIZE) / MemorySize) * 100

            Next

            SetEpcsMode2(False)
            WriteCompleted = False
            pgbAccessData.Value = 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            If WriteCompleted Then
                Try
                Catch
                End Try
            End If
        End Try
        pgbAccessData.Value = 0
        btnStartRead.Enabled = True
        btnStartWrite.Enabled = True

    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        m_IsStop = True
    End Sub

    ''' <summary>
    ''' Sends a three-byte packet: COM_EPCS, the mode command and a 1/0 switch. It expects a
    ''' one-byte reply within 200 ms.
    ''' </summary>
    Private Sub SetEpcsMode(ByVal IsOn As Boolean)
        Dim SendPacketData(2) As Byte
        Dim ReceiveData As Object = Nothing
        Dim Retry As Boolean = False
        SendPacketData(0) = clsCommand.COM_EPCS
        SendPacketData(1) = EPCS_CMD_MODE
        If IsOn Then
            SendPacketData(2) = 1
        Else
            SendPacketData(2) = 0
        End If
        If Not m_Command.SendCommandAndCheckSize(SendPacketData, ReceiveData, 1, 200, &H3) Then
            Throw New Exception("通信エラーが発生しました")
        End If
    End Sub

    ''' <summary>
    ''' Sends a two-byte packet in which the second byte alone selects on or off.
    ''' </summary>
    Private Sub SetEpcsMode2(ByVal IsOn As Boolean)
        Dim SendPacketData(1) As Byte
        Dim ReceiveData As Object = Nothing
        Dim Retry As Boolean = False
        SendPacketData(0) = clsCommand.COM_EPCS
        If IsOn Then
            SendPacketData(1) = EPCS_COM_CONFIG_MODE_ON
        Else
            SendPacketData(1) = EPCS_COM_CONFIG_MODE_OFF
        End If
        If Not m_Command.SendCommandAndCheckSize(SendPacketData, ReceiveData, 1, 200, &H3) Then
            Throw New Exception("通信エラーが発生しました")
        End If
    End Sub

    ''' <summary>
    ''' The result of SendCommandAndCheckSize is not checked and no reply bytes are expected, so
    ''' this helper never throws for a missing reply.
    ''' </summary>
    Private Sub ReloadEpcs()
        Dim SendPacketData(1) As Byte
        Dim ReceiveData As Object = Nothing
        Dim Retry As Boolean = False

        SendPacketData(0) = clsCommand.COM_EPCS
        SendPacketData(1) = EPCS_COM_ROM_RELOAD
        m_Command.SendCommandAndCheckSize(SendPacketData, ReceiveData, 0, 200, &H3)
    End Sub


    ''' <summary>
    ''' The first reply byte picks a multiplier of &amp;H20000 (131072): &amp;H10 gives 131072,
    ''' &amp;H12 gives 524288 and &amp;H14 gives 2097152. Any other value throws as an unsupported
    ''' device.
    ''' </summary>
    Private Function GetMemorySize() As Integer
        Dim MemoryMode As Integer
        Dim SendPacketData() As Byte = {clsCommand.COM_EPCS, EPCS_COM_READ_CHIP_ID}
        Dim ReceiveData As Object = Nothing
        Dim MemorySize As Integer

        If Not m_Command.SendCommandAndCheckSize(SendPacketData, ReceiveData, 1, 200, &H3) Then
            Throw New Exception("通信エラーが発生しました")
        End If

        Select Case ReceiveData(0)
            Case &H10
                MemoryMode = 1
            Case &H12
                MemoryMode = 4
            Case &H14
                MemoryMode = 16
            Case Else
                Throw New Exception("対応していないデバイスです")
        End Select

        MemorySize = MemoryMode * &H20000

        Return MemorySize
    End Function

    ''' <summary>
    ''' The address goes out as three bytes, high byte first: &amp;H12345 becomes &amp;H01,
    ''' &amp;H23, &amp;H45. Size is a single byte here, so CByte throws for values above 255.
    ''' </summary>
    Private Function ReadBytes(ByVal Address As Integer, ByVal Size As Integer) As Byte()
        Dim SendPacketData() As Byte = {clsCommand.COM_EPCS, AS_READ_BYTES, &H3, &H0, &H0, &H0, CByte(Size)}
        Dim ReceiveData As Object = Nothing

        SendPacketData(3) = CByte(Int(Address / &H10000) And &HFF)
        SendPacketData(4) = CByte(Int(Address / &H100) And &HFF)
        SendPacketData(5) = CByte(Address And &HFF)

        If Not m_Command.SendCommandAndCheckSize(SendPacketData, ReceiveData, Size, READ_WAIT_TIME, &H3) Then
            Throw New Exception("通信エラーが発生しました")
        End If

        Return ReceiveData
    End Function

    ''' <summary>
    ''' Same address layout as ReadBytes, but Size takes two bytes, high first: 239 becomes
    ''' &amp;H00, &amp;HEF.
    ''' </summary>
    Private Function ReadBytes2(ByVal Address As Integer, ByVal Size As Integer) As Byte()
        Dim SendPacketData() As Byte = {clsCommand.COM_EPCS, EPCS_COM_READ_BLOCK, &H0, &H0, &H0, &H0, &H0}
        Dim ReceiveData As Object = Nothing

        SendPacketData(2) = CByte(Int(Address / &H10000) And &HFF)
        SendPacketData(3) = CByte(Int(Address / &H100) And &HFF)
        SendPacketData(4) = CByte(Address And &HFF)
        SendPacketData(5) = CByte(Size \ &H100 And &HFF)
        SendPacketData(6) = CByte(Size And &HFF)

        If Not m_Command.SendCommandAndCheckSize(SendPacketData, ReceiveData, Size, READ_WAIT_TIME, &H3) Then
            Throw New Exception("通信エラーが発生しました")
        End If

        Return ReceiveData
    End Function

    ''' <summary>
    ''' Byte 2 carries the data length plus the three address bytes, and data starts at byte 6.
    ''' WriteData.Length therefore has to stay at or below 252 for CByte.
    ''' </summary>
    Private Sub WriteBytes(ByVal Address As Integer, ByVal WriteData() As Byte)
        Dim SendPacketData(WriteData.Length + 5) As Byte
        Dim ReceiveData As Object = Nothing
        SendPacketData(0) = clsCommand.COM_EPCS
        SendPacketData(1) = AS_PAGE_PROGRAM
        SendPacketData(2) = CByte(WriteData.Length + 3)

        SendPacketData(3) = CByte(Int(Address / &H10000) And &HFF)
        SendPacketData(4) = CByte(Int(Address / &H100) And &HFF)
        SendPacketData(5) = CByte(Address And &HFF)

        For i As Integer = 0 To WriteData.Length - 1
            SendPacketData(6 + i) = WriteData(i)
        Next

        If Not m_Command.SendCommandAndCheckSize(SendPacketData, ReceiveData, 1, WRITE_WAIT_TIME, &H3) Then
            Throw New Exception("通信エラーが発生しました")
        End If
    End Sub

    ''' <summary>
    ''' Address in bytes 2–4 and a two-byte length in bytes 5–6 (256 becomes &amp;H01, &amp;H00),
    ''' with data starting at byte 7. The device sends a one-byte reply.
    ''' </summary>
    Private Sub WriteBytes2(ByVal Address As Integer, ByVal WriteData() As Byte)
        Dim SendPacketData(WriteData.Length + 6) As Byte
        Dim ReceiveData As Object = Nothing
        SendPacketData(0) = clsCommand.COM_EPCS
        SendPacketData(1) = EPCS_COM_WRITE_VERIVY
        SendPacketData(2) = CByte(Int(Address / &H10000) And &HFF)
        SendPacketData(3) = CByte(Int(Address / &H100) And &HFF)
        SendPacketData(4) = CByte(Address And &HFF)
        SendPacketData(5) = CByte(WriteData.Length \ &H100 And &HFF)
        SendPacketData(6) = CByte(WriteData.Length And &HFF)

        For i As Integer = 0 To WriteData.Length - 1
            SendPacketData(7 + i) = WriteData(i)
        Next

        If Not m_Command.SendCommandAndCheckSize(SendPacketData, ReceiveData, 1, WRITE_WAIT_TIME, &H3) Then
            Throw New Exception("通信エラーが発生しました")
        End If
    End Sub

    ''' <summary>
    ''' Two-byte packet with a one-byte reply, sent on the 200 ms timeout like the mode commands.
    ''' </summary>
    Private Sub SetWriteEnable()
        Dim SendPacketData() As Byte = {clsCommand.COM_EPCS, AS_WRITE_ENABLE}
        Dim ReceiveData As Object = Nothing

        If Not m_Command.SendCommandAndCheckSize(SendPacketData, ReceiveData, 1, 200, &H3) Then
            Throw New Exception("通信エラーが発生しました")
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as EraseBulk2 but sends the AS_ERASE_BULK opcode, including the extra 20-second
    ''' sleep after the reply.
    ''' </summary>
    Private Sub EraseBulk()
        Dim SendPacketData() As Byte = {clsCommand.COM_EPCS, AS_ERASE_BULK}
        Dim ReceiveData As Object = Nothing

        If Not m_Command.SendCommandAndCheckSize(SendPacketData, ReceiveData, 1, BULK_ERASE_WAIT_TIME, &H3) Then
            Throw New Exception("通信エラーが発生しました")
        End If

        Threading.Thread.Sleep(BULK_ERASE_WAIT_TIME)

    End Sub

    ''' <summary>
    ''' Sleeps for the full wait time after the reply, which blocks the UI thread for that time.
    ''' </summary>
    Private Sub EraseBulk2()
        Dim SendPacketData() As Byte = {clsCommand.COM_EPCS, EPCS_COM_ERASE_BULK}
        Dim ReceiveData As Object = Nothing

        If Not m_Command.SendCommandAndCheckSize(SendPacketData, ReceiveData, 1, BULK_ERASE_WAIT_TIME, &H3) Then
            Throw New Exception("通信エラーが発生しました")
        End If

        Threading.Thread.Sleep(BULK_ERASE_WAIT_TIME)

    End Sub
    ''' <summary>
    ''' Reverses bit order by testing Original from its lowest bit up while shifting the result
    ''' left, so bit 0 ends at bit 7. &amp;H01 gives &amp;H80 and &amp;H0D gives &amp;HB0. At most
    ''' seven bits are set before the last shift, so the Byte never exceeds 254 mid-loop.
    ''' </summary>
    Private Function ExchangeMsbForLsb(ByVal Original As Byte) As Byte
        Dim ReturnValue As Byte = 0
        Dim mask As Integer = 1

        For i As Integer = 0 To 7
            ReturnValue = ReturnValue * 2
            If Original And mask Then
                ReturnValue = ReturnValue Or &H1
            End If

            mask = mask * 2
        Next
        Return ReturnValue
    End Function
End Class
