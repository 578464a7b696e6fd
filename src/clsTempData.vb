' Keeps a series of temperature-grid measurements with version strings and the grid size, and
' stores them as a text log it can read back. Each clsMeasureData holds one timestamped grid of
' doubles, where three constants mark short, open and missing readings. AddMeasureData appends and
' numbers a measurement. WriteLogFile starts the log with a header plus the newest measurement,
' and AppendLogFile adds the newest one after each later addition, so a measurement must be added
' before either runs. ReadLogFile parses that layout and appends through AddMeasureData.
Imports System
Imports System.Drawing


Public Class clsTempData

    ''' <summary>
    ''' One measurement: summary statistics plus a column-by-row grid of readings or sentinel
    ''' constants.
    ''' </summary>
    Public Class clsMeasureData
        Public Const NO_DATA As Integer = -10001
        Public Const SHORT_ERROR As Integer = -10000
        Public Const OPEN_ERROR As Integer = 10000
        ' Values
        Public Seq As Integer
        Public DateTime As Date
        Public Average As Double
        Public Max As Double
        Public Min As Double
        Public Dif As Double
        ' Temperature
        Private m_Temperature(,) As Double

        ''' <summary>
        ''' Default property, so callers write data(col, row); the Object value is converted to
        ''' Double on store.
        ''' </summary>
        Default Property Temperature(ByVal col As Integer, ByVal row As Integer) As Object
            Get
                Return m_Temperature(col, row)
            End Get
            Set(ByVal Value As Object)
                m_Temperature(col, row) = Value
            End Set
        End Property

        ReadOnly Property ColSize()
            Get
                Return m_Temperature.GetUpperBound(0) + 1
            End Get
        End Property

        ReadOnly Property RowSize()
            Get
                Return m_Temperature.GetUpperBound(1) + 1
            End Get
        End Property

        ''' <summary>
        ''' Takes counts, not bounds: New(28, 12) gives indices 0 to 27 by 0 to 11, with all cells
        ''' starting at 0.
        ''' </summary>
        Public Sub New(ByVal colSize As Integer, ByVal rowSize As Integer)
            ReDim m_Temperature(colSize - 1, rowSize - 1)
        End Sub

    End Class

    ''' <summary>
    ''' Header grid size until ColSize/RowSize are set or a SIZE line is read.
    ''' </summary>
    Private Const DEFAULT_COLUMN_SIZE As Integer = 28
    Private Const DEFAULT_ROW_SIZE As Integer = 12

    Private m_MeasureArray() As clsMeasureData

    Private m_ColSize As Integer = DEFAULT_COLUMN_SIZE
    Private m_RowSize As Integer = DEFAULT_ROW_SIZE

    Private m_FpgaVersion As String = ""
    Private m_SubMVersion As String = ""

    Public Shared ReadOnly Property SHORT_ERROR() As Double
        Get
            Return clsMeasureData.SHORT_ERROR
        End Get
    End Property

    Public Shared ReadOnly Property OPEN_ERROR() As Double
        Get
            Return clsMeasureData.OPEN_ERROR
        End Get
    End Property

    Public Shared ReadOnly Property NO_DATA() As Double
        Get
            Return clsMeasureData.NO_DATA
        End Get
    End Property

    Public Property ColSize() As Integer
        Get
            Return m_ColSize
        End Get
        Set(ByVal Value As Integer)
            m_ColSize = Value
        End Set
    End Property

    Public Property RowSize() As Integer
        Get
            Return m_RowSize
        End Get
        Set(ByVal Value As Integer)
            m_RowSize = Value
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

    ReadOnly Property MeasureData() As clsMeasureData
        Get
            Return Me.MeasureData(m_MeasureArray.Length - 1)
        End Get
    End Property

    ''' <summary>
    ''' Zero-based, so entry num has Seq num + 1; returns Nothing before any measurement is added.
    ''' </summary>
    ReadOnly Property MeasureData(ByVal num As Integer)
        Get
            If (m_MeasureArray Is Nothing) Then
                Return Nothing
            Else
                Return m_MeasureArray(num)
            End If
        End Get
    End Property

    ReadOnly Property MeasureDataQty() As Integer
        Get
            If (m_MeasureArray Is Nothing) Then
                Return 0
            Else
                Return m_MeasureArray.Length
            End If
        End Get
    End Property

    ReadOnly Property StartDateTime() As Date
        Get
            If (m_MeasureArray Is Nothing) Then
                Return Nothing
            Else
                Return m_MeasureArray(0).DateTime
            End If
        End Get
    End Property

    ''' <summary>
    ''' Grows the array by one and stores the caller's object itself, overwriting its Seq with its
    ''' 1-based position: the third call sets Seq to 3.
    ''' </summary>
    Sub AddMeasureData(ByVal MeasureData As clsMeasureData)
        If (m_MeasureArray Is Nothing) Then
            ReDim m_MeasureArray(0)
        Else
            ReDim Preserve m_MeasureArray(m_MeasureArray.Length)
        End If
        m_MeasureArray(m_MeasureArray.Length - 1) = MeasureData
        m_MeasureArray(m_MeasureArray.Length - 1).Seq = m_MeasureArray.Length
    End Sub

    ''' <summary>
    ''' Overwrites the file with the header, then appends the newest measurement. ReadLogFile builds
    ''' every grid at the header's ColSize x RowSize, so each measurement's grid must have that
    ''' size.
    ''' </summary>
    Sub WriteLogFile(ByVal pathName As String)
        Dim strData As String
        Try
            strData = ""
            strData &= "SUBM VER: " & m_SubMVersion & vbCrLf
            strData &= "FPGA VER: " & m_FpgaVersion & vbCrLf
            strData &= String.Format("SIZE: {0:D}x{1:D}", m_ColSize, m_RowSize) & vbCrLf
            strData &= vbCrLf

            My.Computer.FileSystem.WriteAllText(pathName, strData, False, System.Text.Encoding.Default)

            AppendLogFile(pathName)
        Catch ex As Exception

            Throw ex

        End Try
    End Sub

    ''' <summary>
    ''' Reads back what WriteLogFile and AppendLogFile wrote: the header, then one grid per SEQ
    ''' block, with SHRT, OPEN and NO as the sentinels.
    ''' </summary>
    Sub ReadLogFile(ByVal pathName As String)
        Dim lines() As String = IO.File.ReadAllLines(pathName, System.Text.Encoding.Default)
        Dim i As Integer = 0
        ' Only lines with text before the first ': ' are handled; grid rows and blank lines just
        ' advance i.
        Do While i < lines.Length
            Dim pos As Integer = lines(i).IndexOf(": ")
            If pos > 0 Then
                Dim value As String = lines(i).Substring(pos + 2)
                Select Case lines(i).Substring(0, pos)
                    Case "SUBM VER"
                        m_SubMVersion = value
                    Case "FPGA VER"
                        m_FpgaVersion = value
                    Case "SIZE"
                        m_ColSize = CInt(value.Split("x"c)(0))
                        m_RowSize = CInt(value.Split("x"c)(1))
                    Case "SEQ"
                        ' SIZE must come before any SEQ block, since the grid uses the sizes read
                        ' so far. The five following lines are taken by position, in the order
                        ' AppendLogFile writes them.
                        Dim data As New clsMeasureData(m_ColSize, m_RowSize)
                        ' CDate and CDbl use the current culture, as the formatting in
                        ' AppendLogFile did, so a log reads back as written only under the same
                        ' culture.
                        data.DateTime = CDate(LogValue(lines(i + 1)))
                        data.Average = CDbl(LogValue(lines(i + 2)))
                        data.Max = CDbl(LogValue(lines(i + 3)))
                        data.Min = CDbl(LogValue(lines(i + 4)))
                        data.Dif = CDbl(LogValue(lines(i + 5)))
                        i += 6
                        For row As Integer = 0 To m_RowSize - 1
                            Dim cells() As String = lines(i + row).Split(","c)
                            For col As Integer = 0 To m_ColSize - 1
                                ' Trimming removes the padding, so the written 'NO  ' matches.
                                Select Case cells(col).Trim()
                                    Case "SHRT" : data(col, row) = SHORT_ERROR
                                    Case "OPEN" : data(col, row) = OPEN_ERROR
                                    Case "NO" : data(col, row) = NO_DATA
                                    Case Else : data(col, row) = CDbl(cells(col))
                                End Select
                            Next
                        Next
                        i += m_RowSize - 1
                        ' The file's SEQ value is ignored: AddMeasureData renumbers from the
                        ' current count, and measurements already held are kept.
                        AddMeasureData(data)
                End Select
            End If
            i += 1
        Loop
    End Sub

    Private Function LogValue(ByVal line As String) As String
        Return line.Substring(line.IndexOf(": ") + 2)
    End Function

    Sub AppendLogFile(ByVal pathName As String)
        Dim strData As String
        Try
            strData = ""

            ' Only the newest measurement is written.
            With m_MeasureArray(m_MeasureArray.Length - 1)
                strData &= String.Format("SEQ: {0:000}", .Seq) & vbCrLf
                strData &= String.Format("TIME: {0}", .DateTime) & vbCrLf
                ' Rounded to one decimal, so 23.456 is logged and read back as 23.5.
                strData &= String.Format("AVE: {0:0.0}", .Average) & vbCrLf
                strData &= String.Format("MAX: {0:0.0}", .Max) & vbCrLf
                strData &= String.Format("MIN: {0:0.0}", .Min) & vbCrLf
                strData &= String.Format("DIF: {0:0.0}", .Dif) & vbCrLf
                Dim row As Integer
                Dim col As Integer
                For row = 0 To .RowSize - 1
                    For col = 0 To .ColSize - 1
                        Dim data As Object
                        data = .Temperature(col, row)
                        If data = SHORT_ERROR Then
                            strData &= "SHRT" & " ,"
                        ElseIf data = OPEN_ERROR Then
                            strData &= "OPEN" & " ,"
                        ElseIf data = NO_DATA Then
                            ' Padded to four characters to match the width of '{0,4:0.0}' output
                            ' such as ' 5.0'.
                            strData &= "NO  " & " ,"
                        Else
                            strData &= String.Format("{0,4:0.0}", .Temperature(col, row)) & " ,"
                        End If
                    Next
                    ' Each cell ends in ' ,', so removing the last character drops the row's final
                    ' comma and leaves a space.
                    strData = Left(strData, strData.Length - 1)
                    strData &= vbCrLf
                Next
            End With
            strData &= vbCrLf

            ' True appends, using the same Encoding.Default as WriteLogFile and ReadLogFile.
            My.Computer.FileSystem.WriteAllText(pathName, strData, True, System.Text.Encoding.Default)

        Catch ex As Exception

            Throw ex

        End Try
    End Sub

End Class
