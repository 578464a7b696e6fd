''' <summary>
''' Edits the log folder path stored through clsPdThSetting. On load the stored path is shown, and
''' the browse button can replace it with a folder picked in a dialog. OK saves the path only if
''' that directory exists; otherwise the form stays open with the text selected and a warning shown.
''' </summary>
Public Class frmPdThSetting
    Private PdThSetting As clsPdThSetting = New clsPdThSetting()

    Private Sub btnFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolder.Click
        With dlgFolder
            .Description = "ログファイルを保存するフォルダを指定"

            ' Only an OK result replaces the text, so cancelling the dialog keeps the current
            ' path.
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtLogFolder.Text = .SelectedPath
            End If
        End With
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' Directory.Exists returns False for an empty path too, so nothing is saved and
            ' control jumps to the Catch.
            If System.IO.Directory.Exists(txtLogFolder.Text) = False Then
                txtLogFolder.Focus()
                txtLogFolder.Select(0, txtLogFolder.Text.Length)
                Throw New Exception("フォルダが存在しません")
            End If
            PdThSetting.SetValue(clsPdThSetting.eKeys.LogFolder, txtLogFolder.Text)
            Me.Close()
        Catch ex As Exception
            ' The message box shows the exception text, and the form stays open for correction.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub frmPdThSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtLogFolder.Text = PdThSetting.GetValue(clsPdThSetting.eKeys.LogFolder)
    End Sub
End Class
