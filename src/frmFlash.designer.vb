<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFlash
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnStartFlashWrite = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.pgbWriteData = New System.Windows.Forms.ProgressBar()
        Me.btnStartFlashRead = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'btnStartFlashWrite
        '
        Me.btnStartFlashWrite.Location = New System.Drawing.Point(12, 12)
        Me.btnStartFlashWrite.Name = "btnStartFlashWrite"
        Me.btnStartFlashWrite.Size = New System.Drawing.Size(71, 27)
        Me.btnStartFlashWrite.TabIndex = 0
        Me.btnStartFlashWrite.Text = "書込"
        Me.btnStartFlashWrite.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'pgbWriteData
        '
        Me.pgbWriteData.Location = New System.Drawing.Point(12, 45)
        Me.pgbWriteData.Name = "pgbWriteData"
        Me.pgbWriteData.Size = New System.Drawing.Size(244, 17)
        Me.pgbWriteData.TabIndex = 1
        '
        'btnStartFlashRead
        '
        Me.btnStartFlashRead.Location = New System.Drawing.Point(89, 12)
        Me.btnStartFlashRead.Name = "btnStartFlashRead"
        Me.btnStartFlashRead.Size = New System.Drawing.Size(67, 27)
        Me.btnStartFlashRead.TabIndex = 2
        Me.btnStartFlashRead.Text = "Read"
        Me.btnStartFlashRead.UseVisualStyleBackColor = True
        '
        'frmFlash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(268, 74)
        Me.Controls.Add(Me.btnStartFlashRead)
        Me.Controls.Add(Me.pgbWriteData)
        Me.Controls.Add(Me.btnStartFlashWrite)
        Me.Name = "frmFlash"
        Me.Text = "78K0R Flash書込み"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnStartFlashWrite As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents pgbWriteData As System.Windows.Forms.ProgressBar
    Friend WithEvents btnStartFlashRead As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
