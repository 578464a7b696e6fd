''' <summary>
''' Holds up to twelve per-mode grids of readings, each 28 by 28 doubles with an Exist flag, along
''' with header details: two version strings, a start time and the active column and row counts.
''' Callers index an instance by eDataMode to reach a grid, then index that grid by column and row.
''' WriteLogFile appends the header and each grid marked Exist to a text file, and ReadLogFile
''' parses that layout back. Both must agree on the key names, the doubled SIZE column count and the
''' comma-separated row format. The constructor gives every slot an empty grid, so ReadData returns
''' an object for any index in range.
''' </summary>
Public Class clsPdThData
    Private Const DATA_MODE_QTY As Integer = 12
    Private Const MAX_ROW_SIZE As Integer = 28
    Private Const MAX_COL_SIZE As Integer = 28
    ''' <summary>
    ''' Indexed by eDataMode value; twelve slots are allocated while eDataMode and DataModeString
    ''' cover indices 0 to 10.
    ''' </summary>
    Private m_ReadDataArray(DATA_MODE_QTY - 1) As clsPdTHReadData
    ''' <summary>
    ''' Active column count used by the read, write and display loops; the backing grids hold 28
    ''' columns, so only values up to 28 stay inside them.
    ''' </summary>
    Private m_ColSize As Integer = MAX_COL_SIZE
    Private m_RowSize As Integer = MAX_ROW_SIZE
    Private m_FpgaVersion As String = ""
    Private m_SubMVersion As String = ""
    Private m_DateTime As DateTime
    ''' <summary>
    ''' Log labels matched by position to eDataMode values; ReadLogFile finds a slot by looking up a
    ''' MODE label here, so labels must stay unique and in this order.
    ''' </summary>
    Private DataModeString() As String = _
        {"R-ON", "G-ON", "B-ON", "TH-ON", _
         "R-OFF", "G-OFF", "B-OFF", "TH-OFF", _
         "R-SCAN-OFF", "G-SCAN-OFF", "B-SCAN-OFF"}


    Public Class clsPdTHReadData
        ''' <summary>
        ''' Indexed (column, row), each from 0 to 27; a new instance starts with every value at 0.
        ''' </summary>
        Private m_PdThValue(MAX_COL_SIZE - 1, MAX_ROW_SIZE - 1) As Double
        Private m_Exist As Boolean

        ''' <summary>
        ''' Declared without a type, so it returns Object and accepts any value convertible to
        ''' Double; as the default property it lets an instance be indexed directly as readData(col,
        ''' row).
        ''' </summary>
        Default Public Property PdThValue(ByVal col As Integer, ByVal row As Integer)
            Get
                Return m_PdThValue(col, row)
            End Get
            Set(ByVal value)
                m_PdThValue(col, row) = value
            End Set
        End Property

        Public Property Exist() As Boolean
            Get
                Return m_Exist
            End Get
            Set(ByVal value As Boolean)
                m_Exist = value
            End Set
        End Property

    End Class

    Public Enum eDataMode
        RedOn = 0
        GreenOn = 1
        BlueOn = 2
        ThOn = 3
        RedOff = 4
        GreenOff = 5
        BlueOff = 6
        ThOff = 7
        RedScanOff = 8
        GreenScanOff = 9
        BlueScanOff = 10
    End Enum

    Public Property ColSize() As Integer
        Get
            Return m_ColSize
        End Get
        Set(ByVal value As Integer)
            m_ColSize = value
        End Set
    End Property

    Public Property RowSize() As Integer
        Get
            Return m_RowSize
        End Get
        Set(ByVal value As Integer)
            m_RowSize = value
        End Set
    End Property

    Public Property SubMVersion() As String
        Get
            Return m_SubMVersion
        End Get
        Set(ByVal Value As String)
            m_SubMVersion = Value
        End Set
    End Property


    Public Property FpgaVersion() As String
        Get
            Return m_FpgaVersion
        End Get
        Set(ByVal Value As String)
            m_FpgaVersion = Value
        End Set
    End Property

    ''' <summary>
    ''' The enum value is used directly as the array index, and the grid object itself is returned,
    ''' so writes through it change this instance.
    ''' </summary>
    Default Public ReadOnly Property ReadData(ByVal dataMode As eDataMode) As clsPdTHReadData
        Get
            Return m_ReadDataArray(dataMode)
        End Get
    End Property

    Public Property StartDateTime() As DateTime
        Get
            Return m_DateTime
        End Get
        Set(ByVal value As DateTime)
            m_DateTime = value
        End Set
    End Property

    Public Sub WriteLogFile(ByVal pathName As String)
        Try
            Dim logData As String = ""
            logData &= "SUBM VER: " & m_SubMVersion & vbCrLf
            logData &= "FPGA VER: " & m_FpgaVersion & vbCrLf
            ' The column count is written doubled, e.g. ColSize 28 gives "SIZE: 56x28";
            ' ReadLogFile halves it again.
            logData &= String.Format("SIZE: {0:D}x{1:D}", m_ColSize * 2, m_RowSize) & vbCrLf
            logData &= "TIME: " & m_DateTime & vbCrLf
            logData &= vbCrLf
            ' Only modes with Exist set are written, and only their first ColSize by RowSize
            ' cells.
            For modeIdx As Integer = 0 To m_ReadDataArray.Length - 1
                If m_ReadDataArray(modeIdx).Exist Then
                    With m_ReadDataArray(modeIdx)
                        logData &= "MODE: " & DataModeString(modeIdx) & vbCrLf
                        For rowIdx As Integer = 0 To RowSize - 1
                            For colIdx As Integer = 0 To ColSize - 1
                                ' Each value is right-aligned to width 3 and followed by " ,", so
                                ' 5 then 12 becomes "  5 , 12 ,".
                                logData &= String.Format("{0,3}", .PdThValue(colIdx, rowIdx)) & " ,"
                            Next
                            ' Drops the final comma, leaving "  5 , 12 ", so splitting on commas
                            ' later yields exactly ColSize fields.
                            logData = Left(logData, logData.Length - 1)
                            logData &= vbCrLf
                        Next
                        logData &= vbCrLf
                    End With
                End If
            Next
            ' The True argument appends, so writing to an existing path adds another full header
            ' and set of grids after its content.
            My.Computer.FileSystem.WriteAllText(pathName, logData, True, System.Text.Encoding.Default)
        Catch ex As Exception
            ' Any failure while building or writing the text reaches the caller.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Reads back what WriteLogFile wrote: the header, whose SIZE holds the doubled column count,
    ''' then one grid per MODE block, marking each mode found Exist.
    ''' </summary>
    Public Sub ReadLogFile(ByVal pathName As String)
        Dim lines() As String = IO.File.ReadAllLines(pathName, System.Text.Encoding.Default)
        Dim i As Integer = 0
        Do While i < lines.Length
            Dim pos As Integer = lines(i).IndexOf(": ")
            ' Lines with no ": " after at least one character, such as blank lines, are skipped.
            If pos > 0 Then
                Dim value As String = lines(i).Substring(pos + 2)
                Select Case lines(i).Substring(0, pos)
                    Case "SUBM VER"
                        m_SubMVersion = value
                    Case "FPGA VER"
                        m_FpgaVersion = value
                    ' SIZE must come before any MODE line, because each grid is read with the
                    ' sizes set here; e.g. "56x28" gives 28 columns and 28 rows.
                    Case "SIZE"
                        m_ColSize = CInt(value.Split("x"c)(0)) \ 2
                        m_RowSize = CInt(value.Split("x"c)(1))
                    Case "TIME"
                        m_DateTime = CDate(value)
                    Case "MODE"
                        ' A label not found in DataModeString gives index -1, which fails on the
                        ' array access.
                        Dim readData As clsPdTHReadData = m_ReadDataArray(Array.IndexOf(DataModeString, value))
                        For rowIdx As Integer = 0 To m_RowSize - 1
                            ' The RowSize lines right after the MODE line form the grid; CDbl
                            ' accepts the spaces around each field.
                            Dim values() As String = lines(i + 1 + rowIdx).Split(","c)
                            For colIdx As Integer = 0 To m_ColSize - 1
                                readData.PdThValue(colIdx, rowIdx) = CDbl(values(colIdx))
                            Next
                        Next
                        ' Modes absent from the file keep whatever Exist flag and values they held
                        ' before this call.
                        readData.Exist = True
                        ' Skips the grid lines just consumed; the increment below then moves past
                        ' the last of them.
                        i += m_RowSize
                End Select
            End If
            i += 1
        Loop
    End Sub

    Public Sub New()
        ClearAllData()
    End Sub

    Private Sub ClearAllData()
        For modeIdx As Integer = 0 To DATA_MODE_QTY - 1
            ' Replacing the object rather than zeroing it resets all 784 values to 0.
            m_ReadDataArray(modeIdx) = New clsPdTHReadData
            m_ReadDataArray(modeIdx).Exist = False
        Next
    End Sub

End Class
