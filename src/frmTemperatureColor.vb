''' <summary>
''' Maps a temperature to a background colour through a table of half-open bands, and on load draws
''' a legend of those bands on the form. ChgColorFromTemperature scans the table in order and
''' returns the colour of the first band containing the value. The Load handler walks the same table
''' to build one row per band: a range label, a "MIN" label and a "MAX" label. The three read-only
''' colours set the text colours of those labels.
''' </summary>
Public Class frmTemperatureColor

#Region "ReadOnlyプロパティー"
    Public ReadOnly Property NormalForeColor() As Color
        Get
            Return Color.Black
        End Get
    End Property

    Public ReadOnly Property MinForeColor() As Color
        Get
            Return Color.Blue
        End Get
    End Property

    Public ReadOnly Property MaxForeColor() As Color
        Get
            Return Color.Crimson
        End Get
    End Property
#End Region

#Region "温度と背景色"
    ''' <summary>
    ''' One band: Above is the inclusive lower bound and Under the exclusive upper bound, with an
    ''' infinity at an open end.
    ''' </summary>
    Private Structure TempColor
        Private Above As Double
        Private Under As Double
        Public BackColor As Color

        Public Sub New(ByVal aboveTemp As Double, ByVal underTemp As Double, ByVal colorCode As Color)
            Me.Above = aboveTemp
            Me.Under = underTemp
            Me.BackColor = colorCode
        End Sub

        Public Function IsInside(ByVal temperature As Double) As Boolean
            ' The interval is half-open, so a boundary value belongs to the upper band: 25 fails
            ' 25 < 25 for the 20–25 band and matches the 25–30 band. NaN fails both tests.
            If Me.Above <= temperature And temperature < Me.Under Then
                Return True
            Else
                Return False
            End If
        End Function

        Public Overrides Function ToString() As String
            ' An infinite end is dropped from the text, so only the finite bound is shown.
            If Me.Above = Double.NegativeInfinity Then
                Return "             ～ " & Me.Under & "℃未満"
            ElseIf Me.Under = Double.PositiveInfinity Then
                Return Me.Above & "℃以上 ～ "
            Else
                Return Me.Above & "℃以上 ～ " & Me.Under & "℃未満"
            End If
        End Function
    End Structure

    ''' <summary>
    ''' The bands are contiguous and ascending from −∞ to +∞, so every finite temperature matches
    ''' exactly one entry. Their order is also the legend's row order.
    ''' </summary>
    Private m_ColorTemp As TempColor() = { _
       New TempColor(Double.NegativeInfinity, 10, Color.FromArgb(&H59, &H71, &H9D)), _
       New TempColor(10, 20, Color.FromArgb(&H3A, &H98, &HCD)), _
       New TempColor(20, 25, Color.FromArgb(&H17, &H9E, &H97)), _
       New TempColor(25, 30, Color.FromArgb(&H16, &HAA, &H81)), _
       New TempColor(30, 35, Color.FromArgb(&HE, &H97, &H72)), _
       New TempColor(35, 40, Color.FromArgb(&H23, &HA2, &H38)), _
       New TempColor(40, 45, Color.FromArgb(&H3B, &H95, &H2A)), _
       New TempColor(45, 50, Color.FromArgb(&H53, &HA6, &H39)), _
       New TempColor(50, 55, Color.FromArgb(&HB9, &HC6, &H0)), _
       New TempColor(55, 60, Color.FromArgb(&HFF, &HE7, &H0)), _
       New TempColor(60, 65, Color.FromArgb(&HFC, &HCA, &H0)), _
       New TempColor(65, 70, Color.FromArgb(&HF7, &H99, &H0)), _
       New TempColor(70, 80, Color.FromArgb(&HEB, &H61, &H19)), _
       New TempColor(80, Double.PositiveInfinity, Color.FromArgb(&HEA, &H40, &H26))}

    ''' <summary>
    ''' No return type is declared, so the Color comes back as Object. NaN and +∞ match no band (+∞
    ''' &lt; +∞ is false) and fall through to white. −∞ matches the first band.
    ''' </summary>
    Public Function ChgColorFromTemperature(ByVal temperature As Double)
        For i As Integer = 0 To m_ColorTemp.Length - 1
            If m_ColorTemp(i).IsInside(temperature) Then
                Return m_ColorTemp(i).BackColor
            End If
        Next

        Return Color.White
    End Function

#End Region

    Private Sub frmTemperatureColor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Top As Object
        For i As Integer = 0 To m_ColorTemp.Length - 1
            ' Rows are 30 pixels apart from a 10-pixel margin: row 0 at 10, row 1 at 40.
            Top = (i * 30) + 10

            Dim currentLabel As New Label
            With currentLabel
                .Text = m_ColorTemp(i).ToString
                .Top = Top
                ' The widths split the form into fifths. At a width of 500, the range label spans
                ' 0–300, MIN spans 300–400 and MAX spans 400–500.
                .Width = Me.Width / 5 * 3
                .BackColor = m_ColorTemp(i).BackColor
                .ForeColor = Me.NormalForeColor
            End With
            Me.Controls.Add(currentLabel)


            currentLabel = New Label
            With currentLabel
                .Text = "MIN"
                .Top = Top
                .Left = Me.Width / 5 * 3
                .Width = Me.Width / 5
                .BackColor = m_ColorTemp(i).BackColor
                .ForeColor = Me.MinForeColor
                .TextAlign = ContentAlignment.TopCenter
                .Font = New Font("MS UI Gothic", 9, FontStyle.Bold)
            End With
            Me.Controls.Add(currentLabel)

            currentLabel = New Label
            With currentLabel
                .Text = "MAX"
                .Top = Top
                .Left = Me.Width / 5 * 4
                .Width = Me.Width / 5
                .BackColor = m_ColorTemp(i).BackColor
                .ForeColor = Me.MaxForeColor
                .TextAlign = ContentAlignment.TopCenter
                .Font = New Font("MS UI Gothic", 9, FontStyle.Bold)

            End With
            Me.Controls.Add(currentLabel)
        Next
    End Sub
End Class
