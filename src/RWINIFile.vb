' Wraps the ANSI Win32 profile functions so callers read and write INI-style files through one
' object that remembers the path. Set filename first, since every reader and writeString pass that
' stored path straight to the API. GetKey lists a section's key names, and GetStringArray and
' GetSectionPKG then call GetString once per key. Missing data falls back to caller-supplied
' defaults, and the API's return counts are otherwise ignored.
Imports System
Imports System.Runtime.InteropServices
Imports System.Text


Public Class RWINIFile

    ''' <summary>
    ''' Path used by every call; it is Nothing until filename is set. Per the profile API, a name
    ''' with no directory resolves to the Windows directory.
    ''' </summary>
    Private tname As String

  
    ''' <summary>
    ''' 取得符合指定的App、指定Key的資料
    ''' </summary>
    ''' <param name="lpAppName">Appの名前</param>
    ''' <param name="lpKeyName">Keyの名前</param>
    ''' <param name="lpDefault">デフォルト文字列</param>
    ''' <param name="lpReturnedString">文字列</param>
    ''' <param name="nSize">文字列のサイズ</param>
    ''' <param name="lpFileName">ファイル名</param>
    Declare Function GetPrivateProfileString Lib "KERNEL32.DLL" Alias _
        "GetPrivateProfileStringA" (<MarshalAs(UnmanagedType.LPStr)> ByVal lpAppName As String, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpKeyName As String, _
        ByVal lpDefault As String, _
        ByVal lpReturnedString As StringBuilder, _
        ByVal nSize As Integer, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' 取得符合指定的App、指定Key的資料
    ''' </summary>
    ''' <param name="lpAppName">Appの名前</param>
    ''' <param name="lpKeyName">Keyの名前</param>
    ''' <param name="lpDefault">デフォルト文字列</param>
    ''' <param name="lpReturnedString">文字列</param>
    ''' <param name="nSize">文字列のサイズ</param>
    ''' <param name="lpFileName">ファイル名</param>
    Declare Function GetPrivateProfileStringByByteArray Lib "KERNEL32.DLL" Alias _
        "GetPrivateProfileStringA" (<MarshalAs(UnmanagedType.LPStr)> ByVal lpAppName As String, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpKeyName As String, _
        ByVal lpDefault As String, _
        ByVal lpReturnedString As Byte(), _
        ByVal nSize As Integer, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' 取得符合指定的App、指定Key的Integer型の資料
    ''' </summary>
    ''' <param name="lpAppName">Appの名前</param>
    ''' <param name="lpKeyName">Keyの名前</param>
    ''' <param name="nDefault">デフォルト値</param>
    ''' <param name="lpFileName">ファイル名</param>
    Declare Function GetPrivateProfileInt Lib "KERNEL32.DLL" Alias _
        "GetPrivateProfileIntA" (<MarshalAs(UnmanagedType.LPStr)> ByVal lpAppName As String, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpKeyName As String, _
        ByVal nDefault As Integer, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' 文字列を書き込む
    ''' </summary>
    ''' <param name="lpAppName">Appの名前</param>
    ''' <param name="lpKeyName">Keyの名前</param>
    ''' <param name="lpString">書き込む文字列</param>
    ''' <param name="lpFileName">ファイル名</param>
    Declare Function WritePrivateProfileString Lib "KERNEL32.DLL" Alias _
        "WritePrivateProfileStringA" (<MarshalAs(UnmanagedType.LPStr)> ByVal lpAppName As String, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpKeyName As String, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpString As String, _
        <MarshalAs(UnmanagedType.LPStr)> ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' データの読み込み元となるファイル名を設定する
    ''' </summary>
    Property filename() As String
        Set(ByVal Value As String)
            tname = Value
        End Set
        Get
            filename = tname
        End Get
    End Property

    ''' <summary>
    ''' Integer型のデータを読み込む
    ''' </summary>
    ''' <param name="App">Appの名前</param>
    ''' <param name="Key">Keyの名前</param>
    ''' <param name="nDefault">デフォルト値</param>
    ''' <returns>Appで指定される項目内の、Keyで指定されたデータ</returns>
    Function GetInt(ByVal App As String, _
        ByVal Key As String, _
        Optional ByVal nDefault As Integer = Nothing) As Integer

        Dim nline As Integer

        ' The API returns nDefault when the key is absent, and an omitted nDefault is 0, so a
        ' missing key and a stored 0 read the same.
        nline = GetPrivateProfileInt(App, Key, _
            nDefault, tname)

        Return nline
    End Function

    ''' <summary>
    ''' String型のデータを読み込む
    ''' </summary>
    ''' <param name="App">Appの名前</param>
    ''' <param name="key">Keyの名前</param>
    ''' <param name="ndefault">デフォルト文字列</param>
    ''' <returns>Appで指定される項目内の、Keyで指定されたデータ</returns>
    Function GetString(ByVal App As String, _
        ByVal key As String, _
        Optional ByVal ndefault As String = "") As String

        Const BUFFER_SIZE As Integer = 4096
        Dim Word As New StringBuilder(BUFFER_SIZE)
        ' Values longer than the 4096-character buffer come back truncated, and the ignored return
        ' count is the only sign of that.
        GetPrivateProfileString(App, key, _
            ndefault, Word, Word.Capacity, tname)

        GetString = Word.ToString()
    End Function

    ''' <summary>
    ''' Double型のデータを読み込む
    ''' </summary>
    ''' <param name="App">Appの名前</param>
    ''' <param name="key">Keyの名前</param>
    ''' <param name="ndefault">デフォルト文字列</param>
    ''' <returns>Appで指定される項目内の、Keyで指定されたデータ</returns>
    Function GetDouble(ByVal App As String, _
        ByVal key As String, _
        Optional ByVal ndefault As Double = Nothing) As Double


        Const BUFFER_SIZE As Integer = 4096
        Dim Word As New StringBuilder(BUFFER_SIZE)
        ' The literal default makes a missing key produce text that TryParse rejects, so a missing
        ' key and a non-numeric value both yield ndefault, which is 0 when omitted. Parsing
        ' follows the current culture's decimal separator.
        GetPrivateProfileString(App, key, "nothing", Word, Word.Capacity, tname)

        Dim ret As Double

        If Double.TryParse(Word.ToString(), ret) Then
            GetDouble = ret
        Else
            GetDouble = ndefault
        End If

    End Function

    ''' <summary>
    ''' Fills keyArray with the key names of section App and returns their count. It returns -1 with
    ''' keyArray = {ndefault} when the section is missing or empty.
    ''' </summary>
    Function GetKey(ByVal App As String, ByRef keyArray() As String, _
    Optional ByVal ndefault As String = "") As Integer

        Dim buf(16384) As Byte
        Dim nret, nline As Integer
        Dim retArray As String
        ' A Nothing key makes the API return every key name, each null-terminated, plus a final
        ' extra null that nret does not count.
        nret = GetPrivateProfileStringByByteArray(App, Nothing, "", buf, buf.Length, tname)
        If nret = 0 Then
            ReDim keyArray(0)
            keyArray(0) = ndefault
            Return -1
        End If

        ' Dropping the last counted byte removes the final key's terminator, so Split leaves no
        ' empty tail. Keys A and BC give A\0BC\0\0 with nret 5, so the bytes taken are A\0BC,
        ' which split into {A, BC} for a count of 2.
        retArray = Encoding.Default.GetString(buf, 0, nret - 1)
        keyArray = retArray.Split(vbNullChar)
        nline = keyArray.GetUpperBound(0) + 1

        Return nline
    End Function


    ''' <summary>
    ''' Returns every value in section App in key order, with its count. A missing or empty section
    ''' gives -1 and one ndefault entry.
    ''' </summary>
    Function GetStringArray(ByVal App As String, ByRef wordarray() As String, _
    Optional ByVal ndefault As String = "") As Integer

        Dim nkey As Integer
        Dim keyArray() As String
        Dim nline As Integer


        nkey = Me.GetKey(App, keyArray, ndefault)

        If nkey < 0 Then
            ReDim wordarray(0)
            wordarray(0) = ndefault
            Return nkey
        End If

        ReDim wordarray(keyArray.GetUpperBound(0))
        For nline = 1 To keyArray.GetUpperBound(0) + 1
            ' One file read per key; index nline - 1 keeps each value aligned with its key.
            wordarray(nline - 1) = Me.GetString(App, keyArray(nline - 1), ndefault)
        Next

        Return wordarray.GetUpperBound(0) + 1

    End Function

    ''' <summary>
    ''' Like GetStringArray, but also returns the key names, so KeyArray(i) and WordArray(i) are one
    ''' pair.
    ''' </summary>
    Function GetSectionPKG(ByVal App As String, ByRef KeyArray() As String, ByRef WordArray() As String, _
    Optional ByVal ndefault As String = "") As Integer


        Dim nkey As Integer
        Dim nline As Integer


        nkey = Me.GetKey(App, KeyArray, ndefault)
        If nkey < 0 Then
            ReDim WordArray(0)
            WordArray(0) = ndefault
            Return nkey
        End If

        ReDim WordArray(KeyArray.GetUpperBound(0))
        For nline = 1 To KeyArray.GetUpperBound(0) + 1
            WordArray(nline - 1) = Me.GetString(App, KeyArray(nline - 1), ndefault)
        Next

        Return WordArray.GetUpperBound(0) + 1

    End Function


    Sub writeString(ByVal App As String, ByVal Key As String, ByVal word As String)
        ' Writes Key=word under App. The profile API creates the file, section or key as needed,
        ' and the result is ignored.
        WritePrivateProfileString(App, Key, word, tname)

    End Sub


End Class
