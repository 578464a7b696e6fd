<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScript
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScript))
        Me.btnStop = New System.Windows.Forms.Button
        Me.btnLoop = New System.Windows.Forms.Button
        Me.txtScript = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnExec = New System.Windows.Forms.Button
        Me.btnFromFile = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(216, 15)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(51, 34)
        Me.btnStop.TabIndex = 5
        Me.btnStop.Text = "ストップ"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'btnLoop
        '
        Me.btnLoop.Location = New System.Drawing.Point(158, 14)
        Me.btnLoop.Name = "btnLoop"
        Me.btnLoop.Size = New System.Drawing.Size(52, 35)
        Me.btnLoop.TabIndex = 4
        Me.btnLoop.Text = "ループ"
        Me.btnLoop.UseVisualStyleBackColor = True
        '
        'txtScript
        '
        Me.txtScript.Location = New System.Drawing.Point(11, 65)
        Me.txtScript.Multiline = True
        Me.txtScript.Name = "txtScript"
        Me.txtScript.Size = New System.Drawing.Size(271, 188)
        Me.txtScript.TabIndex = 3
        '
        'Timer1
        '
        '
        'btnExec
        '
        Me.btnExec.Location = New System.Drawing.Point(97, 14)
        Me.btnExec.Name = "btnExec"
        Me.btnExec.Size = New System.Drawing.Size(55, 35)
        Me.btnExec.TabIndex = 6
        Me.btnExec.Text = "実行"
        Me.btnExec.UseVisualStyleBackColor = True
        '
        'btnFromFile
        '
        Me.btnFromFile.Location = New System.Drawing.Point(25, 14)
        Me.btnFromFile.Name = "btnFromFile"
        Me.btnFromFile.Size = New System.Drawing.Size(66, 35)
        Me.btnFromFile.TabIndex = 7
        Me.btnFromFile.Text = "ファイルから実行"
        Me.btnFromFile.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmScript
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.btnFromFile)
        Me.Controls.Add(Me.btnExec)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnLoop)
        Me.Controls.Add(Me.txtScript)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmScript"
        Me.Text = "スクリプト実行"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnLoop As System.Windows.Forms.Button
    Friend WithEvents txtScript As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnExec As System.Windows.Forms.Button
    Friend WithEvents btnFromFile As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
