<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEpcs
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEpcs))
        Me.btnStartWrite = New System.Windows.Forms.Button()
        Me.pgbAccessData = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.btnStartRead = New System.Windows.Forms.Button()
        Me.txtStopAddr = New System.Windows.Forms.TextBox()
        Me.txtStartAddr = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.timWait = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'btnStartWrite
        '
        Me.btnStartWrite.Location = New System.Drawing.Point(293, 10)
        Me.btnStartWrite.Name = "btnStartWrite"
        Me.btnStartWrite.Size = New System.Drawing.Size(54, 27)
        Me.btnStartWrite.TabIndex = 26
        Me.btnStartWrite.Text = "書込"
        Me.btnStartWrite.UseVisualStyleBackColor = True
        '
        'pgbAccessData
        '
        Me.pgbAccessData.Location = New System.Drawing.Point(8, 39)
        Me.pgbAccessData.Name = "pgbAccessData"
        Me.pgbAccessData.Size = New System.Drawing.Size(485, 15)
        Me.pgbAccessData.TabIndex = 25
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(97, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 12)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "～"
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(429, 11)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(54, 26)
        Me.btnStop.TabIndex = 23
        Me.btnStop.Text = "中止"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'btnStartRead
        '
        Me.btnStartRead.Location = New System.Drawing.Point(215, 10)
        Me.btnStartRead.Name = "btnStartRead"
        Me.btnStartRead.Size = New System.Drawing.Size(54, 27)
        Me.btnStartRead.TabIndex = 22
        Me.btnStartRead.Text = "取得"
        Me.btnStartRead.UseVisualStyleBackColor = True
        '
        'txtStopAddr
        '
        Me.txtStopAddr.Location = New System.Drawing.Point(131, 14)
        Me.txtStopAddr.Name = "txtStopAddr"
        Me.txtStopAddr.Size = New System.Drawing.Size(67, 19)
        Me.txtStopAddr.TabIndex = 21
        Me.txtStopAddr.Text = "7FFF"
        '
        'txtStartAddr
        '
        Me.txtStartAddr.Location = New System.Drawing.Point(24, 14)
        Me.txtStartAddr.Name = "txtStartAddr"
        Me.txtStartAddr.Size = New System.Drawing.Size(67, 19)
        Me.txtStartAddr.TabIndex = 20
        Me.txtStartAddr.Text = "0000"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmEpcs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(501, 65)
        Me.Controls.Add(Me.btnStartWrite)
        Me.Controls.Add(Me.pgbAccessData)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnStartRead)
        Me.Controls.Add(Me.txtStopAddr)
        Me.Controls.Add(Me.txtStartAddr)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEpcs"
        Me.Text = "EPCSアクセス"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnStartWrite As System.Windows.Forms.Button
    Friend WithEvents pgbAccessData As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnStartRead As System.Windows.Forms.Button
    Friend WithEvents txtStopAddr As System.Windows.Forms.TextBox
    Friend WithEvents txtStartAddr As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents timWait As System.Windows.Forms.Timer
End Class
