' Shared helpers that turn loose hex text into bytes and bytes back into spaced hex text, pad
' numbers to fixed-width hex, and compute an 8-bit two's-complement checksum.
Imports System

Public Class clsCommon
    Public Shared Function BytesFromStringHex(ByVal StringHex As String) As Byte()

        Dim Data As String
        Dim Chr As String
        Dim i As Integer

        Data = StringHex

        ' Each byte takes at least one character, so Len(Data)+1 slots are always enough before
        ' the array is trimmed below.
        ReDim BytesFromStringHex(Len(Data))

        Dim cnt As Integer = 0
        Dim chrFirst As String = ""
        For i = 1 To Len(Data)
            Chr = Mid(Data, i, 1)
            ' Two hex digits in a row form one byte, and any other character ends a single pending
            ' digit as its own byte. For example, "1 A2f" gives 01, A2, 0F.
            If "0" <= Chr And Chr <= "9" Or _
               "A" <= Chr And Chr <= "F" Or _
               "a" <= Chr And Chr <= "f" Then
                If chrFirst <> "" Then
                    BytesFromStringHex.SetValue(CByte(Val("&H" & chrFirst & Chr)), cnt)
                    cnt += 1
                    chrFirst = ""
                Else
                    chrFirst = Chr
                End If
            Else
                If chrFirst <> "" Then
                    BytesFromStringHex.SetValue(CByte(Val("&H" & chrFirst)), cnt)
                    cnt += 1
                    chrFirst = ""
                End If
            End If
        Next i

        If chrFirst <> "" Then
            BytesFromStringHex.SetValue(CByte(Val("&H" & chrFirst)), cnt)
            cnt += 1
        End If

        ' Text with no hex digits at all gives Nothing, not an empty array.
        If cnt > 0 Then
            ReDim Preserve BytesFromStringHex(cnt - 1)
        Else
            BytesFromStringHex = Nothing
        End If

    End Function

    Public Shared Function StringHexFromBytes(ByVal ByteData() As Byte) As String
        Dim i As Byte
        StringHexFromBytes = ""
        For Each i In ByteData
            ' Bytes are joined with a single space, such as "01 A2 0F", and the trailing space is
            ' cut off below. An empty input gives "".
            StringHexFromBytes &= Hex2(i) & " "
        Next
        If StringHexFromBytes.Length > 0 Then
            StringHexFromBytes = Left(StringHexFromBytes, StringHexFromBytes.Length - 1)
        End If

    End Function

    Public Shared Function Hex2(ByVal value) As String
        ' Keeps only the last two hex digits, so a value above FF loses its high digits.
        Hex2 = Right("0" & Hex(value), 2)
    End Function

    Public Shared Function Hex4(ByVal value) As String
        Hex4 = Right("000" & Hex(value), 4)
    End Function

    Public Shared Function CalcChecksum(ByRef Data() As Byte) As Byte
        Dim i As Integer
        CalcChecksum = 0
        For i = 0 To Data.Length() - 1
            CalcChecksum = (CInt(CalcChecksum) + Data(i)) Mod &H100
        Next
        ' Negates the sum modulo 256, so the data plus the checksum add up to 0 mod 256. For {01,
        ' 02} the sum is 3 and the result is FD. For a sum of 0, Not gives 255, adding 1 gives
        ' 256, and the And masks it back to 0.
        CalcChecksum = ((Not CalcChecksum) + 1) And &HFF
    End Function


End Class
