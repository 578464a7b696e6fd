' Lets the user pick a log folder and stores it per user in the registry under Software, then
' company name, product name and the Temperature section. On load the stored path fills the text
' box. OK saves the path only if the folder exists; otherwise the form stays open with the text
' selected and a warning shown. Every read or write opens the key through GetRegkey and closes it
' afterwards.
Imports Microsoft.Win32

Public Class frmTemperatureSetting
    Public Enum eKeys
        LogFolder
    End Enum
    Private Const SECTION_NAME As String = "Temperature"

    Private Structure eSetting
        Dim KeyString As String
        Dim DefaultValue As String
        Sub New(ByVal aKeyString, ByVal aDefaultValue)
            Me.KeyString = aKeyString
            Me.DefaultValue = aDefaultValue
        End Sub
    End Structure


    ''' <summary>
    ''' Indexed by the eKeys value, so entries must keep the enum's order: LogFolder (0) maps to
    ''' value name "LogFolder" with an empty default.
    ''' </summary>
    Private m_Setting() As eSetting = {New eSetting("LogFolder", "")}

    Public Function GetValue(ByVal key As eKeys) As String
        Dim regkey As RegistryKey = GetRegkey(SECTION_NAME)
        ' When the value name is absent, the registry call returns the entry's default instead.
        GetValue = CStr(regkey.GetValue(m_Setting(key).KeyString,
                         m_Setting(key).DefaultValue))
        regkey.Close()
    End Function

    Public Sub SetValue(ByVal key As eKeys, ByVal value As String)
        Dim regkey As RegistryKey = GetRegkey(SECTION_NAME)
        regkey.SetValue(m_Setting(key).KeyString, value)
        regkey.Close()
    End Sub

    Private Sub btnFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolder.Click
        Dim result As DialogResult

        With dlgFolder
            .Description = "ログファイルを保存するフォルダを指定"
            result = .ShowDialog()
            If result = Windows.Forms.DialogResult.OK Then
                txtLogFolder.Text = .SelectedPath
            End If
        End With
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            If System.IO.Directory.Exists(txtLogFolder.Text) = False Then
                txtLogFolder.Focus()
                txtLogFolder.Select(0, txtLogFolder.Text.Length)
                ' The throw only routes this message to the Catch below, which shows it.
                Throw New Exception("フォルダが存在しません")
            Else
                SetValue(eKeys.LogFolder, txtLogFolder.Text)
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub frmTemperatureSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtLogFolder.Text = GetValue(eKeys.LogFolder)
    End Sub

    Private Function GetRegkey(ByVal section As String) As RegistryKey
        Dim regkey As RegistryKey
        Dim key As String
        key = "Software\" &
                My.Application.Info.CompanyName &
                "\" & My.Application.Info.ProductName &
                "\" & section
        ' CreateSubKey opens the key if it exists or creates it, returning it writable.
        regkey = Registry.CurrentUser.CreateSubKey(key)
        GetRegkey = regkey
    End Function
End Class
