' Saves and loads string settings under HKCU\Software\<company>\<product>\Setting, with each Key
' enum value mapped to a registry name and a default.
Imports Microsoft.Win32
Imports System

Public Class clsSetting
    Public Enum Key
        CommPort = 0
        MainTop
        MainLeft
    End Enum

    ''' <summary>
    ''' A flat list of pairs: index Key*2 holds the value name and Key*2+1 holds its default. A new
    ''' Key member needs a pair at the matching position.
    ''' </summary>
    Private mc_CodeAndDefault() = {"CommPort", "COM1", _
                                       "MainTop", "0", _
                                       "MainLeft", "0"}

    Public Sub SetValue(ByVal Key As Key, ByVal Value As String)
        Dim Regkey As Object = GetRegkey()
        Regkey.SetValue(mc_CodeAndDefault(Int(Key * 2)), Value)
        Regkey.Close()
    End Sub

    Public Function GetValue(ByVal Key As Key) As String
        Dim Regkey As Object = GetRegkey()
        ' The default from the list is returned when the value is not in the registry yet.
        GetValue = CStr(Regkey.GetValue(mc_CodeAndDefault(Int(Key * 2)), mc_CodeAndDefault(Int(Key * 2 + 1))))
        Regkey.Close()
    End Function

    Private Function GetRegkey() As RegistryKey
        ' CreateSubKey opens the key if it exists and creates it otherwise, so reading works on
        ' first run.
        GetRegkey = Registry.CurrentUser.CreateSubKey("Software\" + My.Application.Info.CompanyName + "\" + My.Application.Info.ProductName + "\Setting")
    End Function
End Class
