<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnFirmUpdate = New System.Windows.Forms.Button
        Me.btnTerminal = New System.Windows.Forms.Button
        Me.btnBLProtocol = New System.Windows.Forms.Button
        Me.btnSPProtocol = New System.Windows.Forms.Button
        Me.btnScript = New System.Windows.Forms.Button
        Me.btnAutoTest = New System.Windows.Forms.Button
        Me.btnFlash = New System.Windows.Forms.Button
        Me.btnE2PROM = New System.Windows.Forms.Button
        Me.btnEpcs = New System.Windows.Forms.Button
        Me.btnIrisRom = New System.Windows.Forms.Button
        Me.btnLedCtrl = New System.Windows.Forms.Button
        Me.btnLedUnit = New System.Windows.Forms.Button
        Me.btnMonitor = New System.Windows.Forms.Button
        Me.btnTemperature = New System.Windows.Forms.Button
        Me.btnTemperatureView = New System.Windows.Forms.Button
        Me.btnCheckPdTh = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'btnFirmUpdate
        '
        Me.btnFirmUpdate.Location = New System.Drawing.Point(12, 12)
        Me.btnFirmUpdate.Name = "btnFirmUpdate"
        Me.btnFirmUpdate.Size = New System.Drawing.Size(120, 26)
        Me.btnFirmUpdate.TabIndex = 0
        Me.btnFirmUpdate.Text = "Firmware Update"
        Me.btnFirmUpdate.UseVisualStyleBackColor = True
        '
        'btnTerminal
        '
        Me.btnTerminal.Location = New System.Drawing.Point(142, 12)
        Me.btnTerminal.Name = "btnTerminal"
        Me.btnTerminal.Size = New System.Drawing.Size(120, 26)
        Me.btnTerminal.TabIndex = 1
        Me.btnTerminal.Text = "Port"
        Me.btnTerminal.UseVisualStyleBackColor = True
        '
        'btnBLProtocol
        '
        Me.btnBLProtocol.Location = New System.Drawing.Point(12, 44)
        Me.btnBLProtocol.Name = "btnBLProtocol"
        Me.btnBLProtocol.Size = New System.Drawing.Size(120, 26)
        Me.btnBLProtocol.TabIndex = 2
        Me.btnBLProtocol.Text = "BL Protocol"
        Me.btnBLProtocol.UseVisualStyleBackColor = True
        '
        'btnSPProtocol
        '
        Me.btnSPProtocol.Location = New System.Drawing.Point(142, 44)
        Me.btnSPProtocol.Name = "btnSPProtocol"
        Me.btnSPProtocol.Size = New System.Drawing.Size(120, 26)
        Me.btnSPProtocol.TabIndex = 3
        Me.btnSPProtocol.Text = "SP Protocol"
        Me.btnSPProtocol.UseVisualStyleBackColor = True
        '
        'btnScript
        '
        Me.btnScript.Location = New System.Drawing.Point(12, 76)
        Me.btnScript.Name = "btnScript"
        Me.btnScript.Size = New System.Drawing.Size(120, 26)
        Me.btnScript.TabIndex = 4
        Me.btnScript.Text = "Script"
        Me.btnScript.UseVisualStyleBackColor = True
        '
        'btnAutoTest
        '
        Me.btnAutoTest.Location = New System.Drawing.Point(142, 76)
        Me.btnAutoTest.Name = "btnAutoTest"
        Me.btnAutoTest.Size = New System.Drawing.Size(120, 26)
        Me.btnAutoTest.TabIndex = 5
        Me.btnAutoTest.Text = "自動テスト"
        Me.btnAutoTest.UseVisualStyleBackColor = True
        '
        'btnFlash
        '
        Me.btnFlash.Location = New System.Drawing.Point(12, 108)
        Me.btnFlash.Name = "btnFlash"
        Me.btnFlash.Size = New System.Drawing.Size(120, 26)
        Me.btnFlash.TabIndex = 6
        Me.btnFlash.Text = "Flash"
        Me.btnFlash.UseVisualStyleBackColor = True
        '
        'btnE2PROM
        '
        Me.btnE2PROM.Location = New System.Drawing.Point(142, 108)
        Me.btnE2PROM.Name = "btnE2PROM"
        Me.btnE2PROM.Size = New System.Drawing.Size(120, 26)
        Me.btnE2PROM.TabIndex = 7
        Me.btnE2PROM.Text = "E2PROM"
        Me.btnE2PROM.UseVisualStyleBackColor = True
        '
        'btnEpcs
        '
        Me.btnEpcs.Location = New System.Drawing.Point(12, 140)
        Me.btnEpcs.Name = "btnEpcs"
        Me.btnEpcs.Size = New System.Drawing.Size(120, 26)
        Me.btnEpcs.TabIndex = 8
        Me.btnEpcs.Text = "EPCS"
        Me.btnEpcs.UseVisualStyleBackColor = True
        '
        'btnIrisRom
        '
        Me.btnIrisRom.Location = New System.Drawing.Point(142, 140)
        Me.btnIrisRom.Name = "btnIrisRom"
        Me.btnIrisRom.Size = New System.Drawing.Size(120, 26)
        Me.btnIrisRom.TabIndex = 9
        Me.btnIrisRom.Text = "IRIS ROM"
        Me.btnIrisRom.UseVisualStyleBackColor = True
        '
        'btnLedCtrl
        '
        Me.btnLedCtrl.Location = New System.Drawing.Point(12, 172)
        Me.btnLedCtrl.Name = "btnLedCtrl"
        Me.btnLedCtrl.Size = New System.Drawing.Size(120, 26)
        Me.btnLedCtrl.TabIndex = 10
        Me.btnLedCtrl.Text = "LED制御"
        Me.btnLedCtrl.UseVisualStyleBackColor = True
        '
        'btnLedUnit
        '
        Me.btnLedUnit.Location = New System.Drawing.Point(142, 172)
        Me.btnLedUnit.Name = "btnLedUnit"
        Me.btnLedUnit.Size = New System.Drawing.Size(120, 26)
        Me.btnLedUnit.TabIndex = 11
        Me.btnLedUnit.Text = "LEDユニット補正"
        Me.btnLedUnit.UseVisualStyleBackColor = True
        '
        'btnMonitor
        '
        Me.btnMonitor.Location = New System.Drawing.Point(12, 204)
        Me.btnMonitor.Name = "btnMonitor"
        Me.btnMonitor.Size = New System.Drawing.Size(120, 26)
        Me.btnMonitor.TabIndex = 12
        Me.btnMonitor.Text = "モニタ"
        Me.btnMonitor.UseVisualStyleBackColor = True
        '
        'btnTemperature
        '
        Me.btnTemperature.Location = New System.Drawing.Point(142, 204)
        Me.btnTemperature.Name = "btnTemperature"
        Me.btnTemperature.Size = New System.Drawing.Size(120, 26)
        Me.btnTemperature.TabIndex = 13
        Me.btnTemperature.Text = "温度測定"
        Me.btnTemperature.UseVisualStyleBackColor = True
        '
        'btnTemperatureView
        '
        Me.btnTemperatureView.Location = New System.Drawing.Point(12, 236)
        Me.btnTemperatureView.Name = "btnTemperatureView"
        Me.btnTemperatureView.Size = New System.Drawing.Size(120, 26)
        Me.btnTemperatureView.TabIndex = 14
        Me.btnTemperatureView.Text = "温度ログ"
        Me.btnTemperatureView.UseVisualStyleBackColor = True
        '
        'btnCheckPdTh
        '
        Me.btnCheckPdTh.Location = New System.Drawing.Point(142, 236)
        Me.btnCheckPdTh.Name = "btnCheckPdTh"
        Me.btnCheckPdTh.Size = New System.Drawing.Size(120, 26)
        Me.btnCheckPdTh.TabIndex = 15
        Me.btnCheckPdTh.Text = "PD/THチェック"
        Me.btnCheckPdTh.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 268)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(250, 150)
        Me.TextBox1.TabIndex = 16
        '
        'dlgOpen
        '
        Me.dlgOpen.Filter = "bin files (*.bin)|*.bin"
        '
        'frmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 430)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnFirmUpdate)
        Me.Controls.Add(Me.btnTerminal)
        Me.Controls.Add(Me.btnBLProtocol)
        Me.Controls.Add(Me.btnSPProtocol)
        Me.Controls.Add(Me.btnScript)
        Me.Controls.Add(Me.btnAutoTest)
        Me.Controls.Add(Me.btnFlash)
        Me.Controls.Add(Me.btnE2PROM)
        Me.Controls.Add(Me.btnEpcs)
        Me.Controls.Add(Me.btnIrisRom)
        Me.Controls.Add(Me.btnLedCtrl)
        Me.Controls.Add(Me.btnLedUnit)
        Me.Controls.Add(Me.btnMonitor)
        Me.Controls.Add(Me.btnTemperature)
        Me.Controls.Add(Me.btnTemperatureView)
        Me.Controls.Add(Me.btnCheckPdTh)
        Me.Name = "frmMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "LedTconFirmUp"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnFirmUpdate As System.Windows.Forms.Button
    Friend WithEvents btnTerminal As System.Windows.Forms.Button
    Friend WithEvents btnBLProtocol As System.Windows.Forms.Button
    Friend WithEvents btnSPProtocol As System.Windows.Forms.Button
    Friend WithEvents btnScript As System.Windows.Forms.Button
    Friend WithEvents btnAutoTest As System.Windows.Forms.Button
    Friend WithEvents btnFlash As System.Windows.Forms.Button
    Friend WithEvents btnE2PROM As System.Windows.Forms.Button
    Friend WithEvents btnEpcs As System.Windows.Forms.Button
    Friend WithEvents btnIrisRom As System.Windows.Forms.Button
    Friend WithEvents btnLedCtrl As System.Windows.Forms.Button
    Friend WithEvents btnLedUnit As System.Windows.Forms.Button
    Friend WithEvents btnMonitor As System.Windows.Forms.Button
    Friend WithEvents btnTemperature As System.Windows.Forms.Button
    Friend WithEvents btnTemperatureView As System.Windows.Forms.Button
    Friend WithEvents btnCheckPdTh As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
End Class
