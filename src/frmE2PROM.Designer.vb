<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmE2PROM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmE2PROM))
        Me.pgbAccessData = New System.Windows.Forms.ProgressBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnStop = New System.Windows.Forms.Button
        Me.btnStartRead = New System.Windows.Forms.Button
        Me.txtStopAddr = New System.Windows.Forms.TextBox
        Me.txtStartAddr = New System.Windows.Forms.TextBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.btnStartWrite = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'pgbAccessData
        '
        Me.pgbAccessData.Location = New System.Drawing.Point(12, 46)
        Me.pgbAccessData.Name = "pgbAccessData"
        Me.pgbAccessData.Size = New System.Drawing.Size(485, 15)
        Me.pgbAccessData.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(101, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 12)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "～"
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(433, 18)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(54, 26)
        Me.btnStop.TabIndex = 16
        Me.btnStop.Text = "中止"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'btnStartRead
        '
        Me.btnStartRead.Location = New System.Drawing.Point(219, 17)
        Me.btnStartRead.Name = "btnStartRead"
        Me.btnStartRead.Size = New System.Drawing.Size(54, 27)
        Me.btnStartRead.TabIndex = 15
        Me.btnStartRead.Text = "取得"
        Me.btnStartRead.UseVisualStyleBackColor = True
        '
        'txtStopAddr
        '
        Me.txtStopAddr.Location = New System.Drawing.Point(135, 21)
        Me.txtStopAddr.Name = "txtStopAddr"
        Me.txtStopAddr.Size = New System.Drawing.Size(67, 19)
        Me.txtStopAddr.TabIndex = 14
        Me.txtStopAddr.Text = "1FFF"
        '
        'txtStartAddr
        '
        Me.txtStartAddr.Location = New System.Drawing.Point(28, 21)
        Me.txtStartAddr.Name = "txtStartAddr"
        Me.txtStartAddr.Size = New System.Drawing.Size(67, 19)
        Me.txtStartAddr.TabIndex = 13
        Me.txtStartAddr.Text = "0000"
        '
        'btnStartWrite
        '
        Me.btnStartWrite.Location = New System.Drawing.Point(279, 17)
        Me.btnStartWrite.Name = "btnStartWrite"
        Me.btnStartWrite.Size = New System.Drawing.Size(54, 27)
        Me.btnStartWrite.TabIndex = 19
        Me.btnStartWrite.Text = "書込"
        Me.btnStartWrite.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmE2PROM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 81)
        Me.Controls.Add(Me.btnStartWrite)
        Me.Controls.Add(Me.pgbAccessData)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnStartRead)
        Me.Controls.Add(Me.txtStopAddr)
        Me.Controls.Add(Me.txtStartAddr)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmE2PROM"
        Me.Text = "EEPROM"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pgbAccessData As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnStartRead As System.Windows.Forms.Button
    Friend WithEvents txtStopAddr As System.Windows.Forms.TextBox
    Friend WithEvents txtStartAddr As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnStartWrite As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
