<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIrisRom
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.btnStartIrisWrite = New System.Windows.Forms.Button
        Me.pgbIris = New System.Windows.Forms.ProgressBar
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.btnStartIrisRead = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.btnStop = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnStartIrisWrite
        '
        Me.btnStartIrisWrite.Location = New System.Drawing.Point(12, 12)
        Me.btnStartIrisWrite.Name = "btnStartIrisWrite"
        Me.btnStartIrisWrite.Size = New System.Drawing.Size(68, 23)
        Me.btnStartIrisWrite.TabIndex = 0
        Me.btnStartIrisWrite.Text = "書込"
        Me.btnStartIrisWrite.UseVisualStyleBackColor = True
        '
        'pgbIris
        '
        Me.pgbIris.Location = New System.Drawing.Point(12, 43)
        Me.pgbIris.Name = "pgbIris"
        Me.pgbIris.Size = New System.Drawing.Size(264, 16)
        Me.pgbIris.TabIndex = 1
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnStartIrisRead
        '
        Me.btnStartIrisRead.Location = New System.Drawing.Point(86, 12)
        Me.btnStartIrisRead.Name = "btnStartIrisRead"
        Me.btnStartIrisRead.Size = New System.Drawing.Size(75, 23)
        Me.btnStartIrisRead.TabIndex = 2
        Me.btnStartIrisRead.Text = "読込"
        Me.btnStartIrisRead.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(215, 12)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(61, 22)
        Me.btnStop.TabIndex = 3
        Me.btnStop.Text = "中止"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'frmIrisRom
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 71)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnStartIrisRead)
        Me.Controls.Add(Me.pgbIris)
        Me.Controls.Add(Me.btnStartIrisWrite)
        Me.Name = "frmIrisRom"
        Me.Text = "IRIS SPI ROM書込み"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnStartIrisWrite As System.Windows.Forms.Button
    Friend WithEvents pgbIris As System.Windows.Forms.ProgressBar
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnStartIrisRead As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnStop As System.Windows.Forms.Button
End Class
