''' <summary>
''' Reads and writes the check limits and log folder as values under the current user's registry key
''' Software\&lt;company&gt;\&lt;product&gt;\CheckPdTh, named from the application's assembly info.
''' Each call opens that key, creating it if missing, and closes it again. GetValue returns the
''' stored text, or the default from m_Setting when the value is absent.
''' </summary>
Public Class clsPdThSetting
    Private Const SECTION_NAME As String = "CheckPdTh"

    Private Structure eSetting
        Public KeyString As String
        Public DefaultValue As String

        Public Sub New(ByVal keyStr, ByVal defValue)
            Me.KeyString = keyStr
            Me.DefaultValue = defValue
        End Sub
    End Structure

    ''' <summary>
    ''' Indexed by eKeys, so entries must stay in the same order as the enum; numeric defaults are
    ''' held as text.
    ''' </summary>
    Private m_Setting() As eSetting = _
    {New eSetting("LogFolder", ""), _
     New eSetting("PdOpenLimit", 29), _
     New eSetting("PdShortLimit", 5), _
     New eSetting("ThOpenLimit", 240), _
     New eSetting("ThShortLimit", 15)}

    Public Enum eKeys
        LogFolder
        PdOpenLimit
        PdShortLimit
        ThOpenLimit
        ThShortLimit
    End Enum

    Public Function GetValue(ByVal key As eKeys) As String
        Dim thisRegKey As Microsoft.Win32.RegistryKey = GetRegkey(SECTION_NAME)
        GetValue = thisRegKey.GetValue(m_Setting(key).KeyString, m_Setting(key).DefaultValue)
        thisRegKey.Close()
    End Function

    Public Sub SetValue(ByVal key As eKeys, ByVal value As String)
        Dim thisRegKey As Microsoft.Win32.RegistryKey = GetRegkey(SECTION_NAME)
        thisRegKey.SetValue(m_Setting(key).KeyString, value)
        thisRegKey.Close()
    End Sub

    Private Function GetRegkey(ByVal section As String) As Microsoft.Win32.RegistryKey
        Dim regKey As Microsoft.Win32.RegistryKey
        Dim regPath As String = "Software\" & _
            My.Application.Info.CompanyName & "\" & _
            My.Application.Info.ProductName & "\" & _
            section
        ' CreateSubKey opens the key if it exists or creates it, and the key it returns is
        ' writable for SetValue.
        regKey = _
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey(regPath)
        Return regKey
    End Function
End Class
