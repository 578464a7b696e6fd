<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutoTest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoTest))
        Me.btnStartTest = New System.Windows.Forms.Button
        Me.btnStopTest = New System.Windows.Forms.Button
        Me.lblUnitTest = New System.Windows.Forms.Label
        Me.lblResultUnitTest = New System.Windows.Forms.Label
        Me.lblMessage = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnStartTest
        '
        Me.btnStartTest.Location = New System.Drawing.Point(466, 270)
        Me.btnStartTest.Name = "btnStartTest"
        Me.btnStartTest.Size = New System.Drawing.Size(68, 29)
        Me.btnStartTest.TabIndex = 0
        Me.btnStartTest.Text = "開始"
        Me.btnStartTest.UseVisualStyleBackColor = True
        '
        'btnStopTest
        '
        Me.btnStopTest.Location = New System.Drawing.Point(466, 220)
        Me.btnStopTest.Name = "btnStopTest"
        Me.btnStopTest.Size = New System.Drawing.Size(68, 29)
        Me.btnStopTest.TabIndex = 1
        Me.btnStopTest.Text = "中断"
        Me.btnStopTest.UseVisualStyleBackColor = True
        '
        'lblUnitTest
        '
        Me.lblUnitTest.AutoSize = True
        Me.lblUnitTest.Location = New System.Drawing.Point(22, 21)
        Me.lblUnitTest.Name = "lblUnitTest"
        Me.lblUnitTest.Size = New System.Drawing.Size(55, 12)
        Me.lblUnitTest.TabIndex = 2
        Me.lblUnitTest.Text = "単体テスト"
        '
        'lblResultUnitTest
        '
        Me.lblResultUnitTest.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblResultUnitTest.Location = New System.Drawing.Point(156, 15)
        Me.lblResultUnitTest.Name = "lblResultUnitTest"
        Me.lblResultUnitTest.Size = New System.Drawing.Size(31, 18)
        Me.lblResultUnitTest.TabIndex = 3
        '
        'lblMessage
        '
        Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMessage.Location = New System.Drawing.Point(12, 317)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(540, 18)
        Me.lblMessage.TabIndex = 4
        '
        'frmAutoTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 344)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblResultUnitTest)
        Me.Controls.Add(Me.lblUnitTest)
        Me.Controls.Add(Me.btnStopTest)
        Me.Controls.Add(Me.btnStartTest)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAutoTest"
        Me.Text = "自動テスト"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnStartTest As System.Windows.Forms.Button
    Friend WithEvents btnStopTest As System.Windows.Forms.Button
    Friend WithEvents lblUnitTest As System.Windows.Forms.Label
    Friend WithEvents lblResultUnitTest As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
End Class
