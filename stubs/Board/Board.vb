' Stand-in for the LED-TCON board (a device, not rebuilt here). It answers on one end of a
' pseudo-terminal pair what ../shared/BOARD.md lists, from memories it keeps: registers, FPGA RAMs,
' EEPROM, EPCS, IRIS ROM and flash. Readings only a real board can take come from a text file of
' lines "NAME INDEX VALUE", read again at each request; a missing one is 0, and a request that
' meets one outside 0-255 is answered with an error:
'   TH a v   thermistor RAM (FPGA RAM 1) address a (0-95) reads v
'   MODE i v the PD/TH check reads v at row r, column c, i = r * 100 + c, where MODE is R-ON,
'            G-ON, B-ON, R-OFF, G-OFF, B-OFF (LEDs lit or not), R-SCAN-OFF, G-SCAN-OFF,
'            B-SCAN-OFF (register 08 bit 7 set), TH-ON or TH-OFF
'   CHIP 0 v the flash chip id is v (03 while none is given)
' Usage: mono Board.exe PORT [READINGS-FILE]
Imports System.IO
Imports System.IO.Ports
Imports System.Threading

Module Board
    Const ACK As Byte = &HF0
    Const FLASH_BLOCK As Integer = 2048
    Const TH_RAM As Byte = 1

    Private m_Register(255) As Byte
    Private m_Ram As New Dictionary(Of Integer, Byte())
    Private m_Eeprom(&HFFFF) As Byte
    Private m_Epcs(128 * 1024 - 1) As Byte
    Private m_Iris(128 * 1024 - 1) As Byte
    Private m_Flash(48 * FLASH_BLOCK - 1) As Byte
    Private m_ReadingsFile As String = ""
    Private m_Readings As New Dictionary(Of String, Integer)
    Private m_ReadingsStamp As String = ""

    Sub Main(ByVal args() As String)
        If args.Length > 1 Then m_ReadingsFile = args(1)
        Dim port As New SerialPort(args(0))
        port.Open()
        Dim last As Integer = 0
        Do
            Thread.Sleep(3)
            Dim size As Integer = port.BytesToRead
            If size > 0 AndAlso size = last Then
                Dim request(size - 1) As Byte
                port.Read(request, 0, size)
                Dim reply() As Byte = Answer(request)
                If reply IsNot Nothing Then port.Write(reply, 0, reply.Length)
                size = 0
            End If
            last = size
        Loop
    End Sub

    ''' <summary>
    ''' A BL frame when its LEN fits the bytes received, else an SP packet when its LEN and checksum
    ''' fit; anything else gets no answer.
    ''' </summary>
    Function Answer(ByVal request() As Byte) As Byte()
        Dim n As Integer = request.Length
        If n >= 5 AndAlso request(2) * 256 + request(3) = n - 5 Then
            Dim edc As Byte = 0
            For i As Integer = 0 To n - 2
                edc = edc Xor request(i)
            Next
            If edc <> request(n - 1) Then Return BlFrame(request(0), 1, New Byte() {})
            Dim info(n - 6) As Byte
            Array.Copy(request, 4, info, 0, n - 5)
            Dim result() As Byte = Nothing
            Try
                result = Command(info)
            Catch ex As Exception ' malformed, or a reading outside 0-255: the board fails it
                result = Nothing
            End Try
            If result Is Nothing Then Return BlFrame(request(0), 2, New Byte() {})
            Return BlFrame(request(0), 0, result)
        End If
        Dim sum As Integer = 0
        For Each b As Byte In request
            sum += b
        Next
        If n >= 4 AndAlso request(1) * 256 + request(2) = n AndAlso sum Mod 256 = 0 Then
            Dim reply(n - 1) As Byte
            Array.Copy(request, reply, n - 1)
            reply(n - 1) = 0
            sum = 0
            For Each b As Byte In reply
                sum += b
            Next
            reply(n - 1) = CByte((256 - sum Mod 256) Mod 256)
            Return reply
        End If
        Return Nothing
    End Function

    Function BlFrame(ByVal sd As Byte, ByVal pcb As Byte, ByVal info() As Byte) As Byte()
        Dim frame(info.Length + 4) As Byte
        frame(0) = CByte((sd And &HF) * 16 + (sd \ 16))
        frame(1) = pcb
        frame(2) = CByte(info.Length \ 256)
        frame(3) = CByte(info.Length And &HFF)
        info.CopyTo(frame, 4)
        For i As Integer = 0 To frame.Length - 2
            frame(frame.Length - 1) = frame(frame.Length - 1) Xor frame(i)
        Next
        Return frame
    End Function

    ''' <summary>
    ''' The answer's INFORMATION, or Nothing for an unknown or malformed command.
    ''' </summary>
    Function Command(ByVal info() As Byte) As Byte()
        Dim n As Integer = info.Length
        Select Case info(0)
            Case &HA7 ' register: read, or write with a value
                If n = 2 Then Return New Byte() {m_Register(info(1))}
                If n = 3 Then m_Register(info(1)) = info(2) : Return Ok()
            Case &HAA ' FPGA RAM: ram bank addr len [data]; the thermistor RAM is read from the readings
                If info(1) = TH_RAM AndAlso n = 5 Then Return Readings("TH", info(3), info(4))
                Return Access(Ram(info(1), info(2)), info(3), info(4), info, 5)
            Case &HA6 ' EEPROM: aHi aLo lenHi lenLo [data]
                Return Access(m_Eeprom, info(1) * 256 + info(2), info(3) * 256 + info(4), info, 5)
            Case &HA8 ' EPCS
                Select Case info(1)
                    Case &H11, &H12 : Return Ok()
                    Case &H17 : Return New Byte() {&H10}
                    Case &H13 : Fill(m_Epcs, 0, m_Epcs.Length) : Return Ok()
                    Case &H14, &H15 : Return Access(m_Epcs, Address3(info, 2), info(5) * 256 + info(6), info, 7)
                End Select
            Case &HB8 ' IRIS SPI ROM
                Select Case info(1)
                    Case 1 : If n = 3 Then Return Ok()
                    Case 2 : Fill(m_Iris, 0, m_Iris.Length) : Return Ok()
                    Case 3, 4 : Return Access(m_Iris, Address3(info, 2), info(5) * 256 + info(6), info, 7)
                End Select
            Case &HB5 ' PD line: colour line lit scanLine cols -> 4 rows x cols
                If n = 6 AndAlso info(1) < 3 Then
                    Dim mode As String = If(m_Register(8) And &H80, "-SCAN-OFF", If(info(3) = 1, "-ON", "-OFF"))
                    Return LineReadings({"R", "G", "B"}(info(1)) & mode, info(2), info(5))
                End If
            Case &HB7 ' TH line: line lit cols -> 4 rows x cols
                If n = 4 Then Return LineReadings(If(info(2) = 1, "TH-ON", "TH-OFF"), info(1), info(3))
            Case &HF0 ' unit self-test
                Return New Byte() {AscW("O"), AscW("K")}
            Case &HFF ' self-programming mode, chip id
                If n = 3 AndAlso info(1) = &H55 AndAlso info(2) = &HAA Then Return Ok()
                If n = 2 AndAlso info(1) = &HFD Then Return New Byte() {CByte(If(Reading("CHIP", 0) = 0, 3, Reading("CHIP", 0)))}
            Case &HFE ' reset
                If n = 3 Then Return Ok()
            Case 1, 6 ' flash mode, back to user mode
                If n = 1 Then Return New Byte() {ACK}
            Case 0 ' flash block erase
                If n = 2 AndAlso info(1) < m_Flash.Length \ FLASH_BLOCK Then
                    Fill(m_Flash, info(1) * FLASH_BLOCK, FLASH_BLOCK)
                    Return New Byte() {ACK}
                End If
            Case 2, &H10 ' flash write, read
                Dim result() As Byte = Access(m_Flash, Address3(info, 1), info(4) * 256 + info(5), info, 6)
                If result IsNot Nothing AndAlso info(0) = 2 Then result(0) = ACK
                Return result
            Case &HA ' boot swap: blocks 0-1 with 2-3
                Dim swap(2 * FLASH_BLOCK - 1) As Byte
                Array.Copy(m_Flash, 0, swap, 0, swap.Length)
                Array.Copy(m_Flash, swap.Length, m_Flash, 0, swap.Length)
                Array.Copy(swap, 0, m_Flash, swap.Length, swap.Length)
                Return New Byte() {ACK}
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' A read when info ends at dataAt, a write of len bytes when it carries them.
    ''' </summary>
    Function Access(ByVal memory() As Byte, ByVal address As Integer, ByVal len As Integer, ByVal info() As Byte, ByVal dataAt As Integer) As Byte()
        If address + len > memory.Length Then Return Nothing
        If info.Length = dataAt Then
            Dim data(len - 1) As Byte
            Array.Copy(memory, address, data, 0, len)
            Return data
        End If
        If info.Length <> dataAt + len Then Return Nothing
        Array.Copy(info, dataAt, memory, address, len)
        Return Ok()
    End Function

    Function Ram(ByVal ramNo As Byte, ByVal bank As Byte) As Byte()
        Dim key As Integer = ramNo * 256 + bank
        If Not m_Ram.ContainsKey(key) Then m_Ram(key) = New Byte(255) {}
        Return m_Ram(key)
    End Function

    Function Address3(ByVal info() As Byte, ByVal at As Integer) As Integer
        Return (info(at) * 256 + info(at + 1)) * 256 + info(at + 2)
    End Function

    Sub Fill(ByVal memory() As Byte, ByVal start As Integer, ByVal count As Integer)
        For i As Integer = start To start + count - 1
            memory(i) = &HFF
        Next
    End Sub

    Function Ok() As Byte()
        Return New Byte() {0}
    End Function

    Function LineReadings(ByVal name As String, ByVal line As Integer, ByVal cols As Integer) As Byte()
        Dim data(4 * cols - 1) As Byte
        For i As Integer = 0 To data.Length - 1
            data(i) = CByte(Reading(name, (line * 4 + i \ cols) * 100 + i Mod cols))
        Next
        Return data
    End Function

    Function Readings(ByVal name As String, ByVal start As Integer, ByVal count As Integer) As Byte()
        Dim data(count - 1) As Byte
        For i As Integer = 0 To count - 1
            data(i) = CByte(Reading(name, start + i))
        Next
        Return data
    End Function

    ''' <summary>
    ''' The reading NAME INDEX from the readings file, 0 where it gives none. The file is read
    ''' again whenever it has changed; the first line for a reading counts.
    ''' </summary>
    Function Reading(ByVal name As String, ByVal index As Integer) As Integer
        If m_ReadingsFile = "" OrElse Not File.Exists(m_ReadingsFile) Then Return 0
        Dim stamp As String = File.GetLastWriteTimeUtc(m_ReadingsFile).Ticks & "/" & New FileInfo(m_ReadingsFile).Length
        If stamp <> m_ReadingsStamp Then
            m_Readings.Clear()
            For Each line As String In File.ReadAllLines(m_ReadingsFile)
                Dim f() As String = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                If f.Length = 3 AndAlso Not m_Readings.ContainsKey(f(0) & " " & CInt(f(1))) Then m_Readings(f(0) & " " & CInt(f(1))) = CInt(f(2))
            Next
            m_ReadingsStamp = stamp
        End If
        Dim value As Integer = 0
        m_Readings.TryGetValue(name & " " & index, value)
        Return value
    End Function
End Module
