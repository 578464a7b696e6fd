''' <summary>
''' Main launcher form. On load it restores its screen position through a clsSetting instance, and
''' on close it saves the position again. The firmware button passes a chosen file and this form to
''' WriteFRM. Every other button shows one tool form.
''' </summary>
Public Class frmMenu
    ''' <summary>
    ''' Load and FormClosing share this instance and use it to read and write the MainTop and
    ''' MainLeft keys.
    ''' </summary>
    Private m_Setting As New clsSetting

    Private Sub frmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & " " & VERSION_STRING
        ' Val returns 0 when the stored text does not begin with a number, so the form then opens
        ' at that screen edge.
        Me.Top = Val(m_Setting.GetValue(clsSetting.Key.MainTop))
        Me.Left = Val(m_Setting.GetValue(clsSetting.Key.MainLeft))
    End Sub

    Private Sub frmMenu_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The position is saved exactly as it is at closing time, and the next Load restores it
        ' through Val.
        m_Setting.SetValue(clsSetting.Key.MainTop, Me.Top)
        m_Setting.SetValue(clsSetting.Key.MainLeft, Me.Left)
    End Sub

    ''' <summary>
    ''' WriteFRM logs each step of the update to TextBox1.
    ''' </summary>
    Private Sub btnFirmUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirmUpdate.Click
        ' And does not short-circuit in Visual Basic, so both tests always run. The empty-name
        ' test also rejects an OK that returns no file.
        If dlgOpen.ShowDialog() = DialogResult.OK And dlgOpen.FileName <> "" Then
            Dim Writer As New WriteFRM
            ' The log is cleared first so it shows only the steps of this update.
            TextBox1.Clear()
            ' The write runs inside this click handler, with the file path and this form as its
            ' arguments.
            Writer.btnStartFlashWrite_Click(dlgOpen.FileName, Me)
        End If
    End Sub

    Private Sub btnTerminal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTerminal.Click
        ' Each button shows the default instance of its form, so repeated clicks reuse one window
        ' instead of opening copies.
        frmTerminal.Show()
    End Sub

    Private Sub btnBLProtocol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBLProtocol.Click
        frmBLProtocol.Show()
    End Sub

    Private Sub btnSPProtocol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSPProtocol.Click
        frmSPProtocol.Show()
    End Sub

    Private Sub btnScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScript.Click
        frmScript.Show()
    End Sub

    Private Sub btnAutoTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAutoTest.Click
        frmAutoTest.Show()
    End Sub

    Private Sub btnFlash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFlash.Click
        frmFlash.Show()
    End Sub

    Private Sub btnE2PROM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnE2PROM.Click
        frmE2PROM.Show()
    End Sub

    Private Sub btnEpcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEpcs.Click
        frmEpcs.Show()
    End Sub

    Private Sub btnIrisRom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIrisRom.Click
        frmIrisRom.Show()
    End Sub

    Private Sub btnLedCtrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLedCtrl.Click
        frmLedCtrl.Show()
    End Sub

    Private Sub btnLedUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLedUnit.Click
        frmLedUnit.Show()
    End Sub

    Private Sub btnMonitor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMonitor.Click
        frmMonitor.Show()
    End Sub

    Private Sub btnTemperature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTemperature.Click
        frmTemperature.Show()
    End Sub

    Private Sub btnTemperatureView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTemperatureView.Click
        frmTemperatureView.Show()
    End Sub

    Private Sub btnCheckPdTh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckPdTh.Click
        frmCheckPdTh.Show()
    End Sub
End Class
