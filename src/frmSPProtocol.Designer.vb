<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSPProtocol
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnSend = New System.Windows.Forms.Button
        Me.txtTxCI = New System.Windows.Forms.TextBox
        Me.txtTxLen = New System.Windows.Forms.TextBox
        Me.txtTxData = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTxCS = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtRxData = New System.Windows.Forms.TextBox
        Me.txtMsgBox = New System.Windows.Forms.TextBox
        Me.timWait = New System.Windows.Forms.Timer(Me.components)
        Me.timCheckComm = New System.Windows.Forms.Timer(Me.components)
        Me.txtWaitTime = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(343, 42)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(52, 19)
        Me.btnSend.TabIndex = 0
        Me.btnSend.Text = "送信"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'txtTxCI
        '
        Me.txtTxCI.Location = New System.Drawing.Point(16, 42)
        Me.txtTxCI.Name = "txtTxCI"
        Me.txtTxCI.Size = New System.Drawing.Size(22, 19)
        Me.txtTxCI.TabIndex = 1
        '
        'txtTxLen
        '
        Me.txtTxLen.Location = New System.Drawing.Point(44, 42)
        Me.txtTxLen.Name = "txtTxLen"
        Me.txtTxLen.Size = New System.Drawing.Size(34, 19)
        Me.txtTxLen.TabIndex = 1
        '
        'txtTxData
        '
        Me.txtTxData.Location = New System.Drawing.Point(84, 42)
        Me.txtTxData.Name = "txtTxData"
        Me.txtTxData.Size = New System.Drawing.Size(225, 19)
        Me.txtTxData.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "CI"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(42, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "LEN"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(82, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "DATA"
        '
        'txtTxCS
        '
        Me.txtTxCS.Location = New System.Drawing.Point(315, 42)
        Me.txtTxCS.Name = "txtTxCS"
        Me.txtTxCS.Size = New System.Drawing.Size(22, 19)
        Me.txtTxCS.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(317, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "CS"
        '
        'txtRxData
        '
        Me.txtRxData.Location = New System.Drawing.Point(16, 67)
        Me.txtRxData.Name = "txtRxData"
        Me.txtRxData.Size = New System.Drawing.Size(321, 19)
        Me.txtRxData.TabIndex = 1
        '
        'txtMsgBox
        '
        Me.txtMsgBox.Location = New System.Drawing.Point(16, 109)
        Me.txtMsgBox.Name = "txtMsgBox"
        Me.txtMsgBox.Size = New System.Drawing.Size(321, 19)
        Me.txtMsgBox.TabIndex = 3
        '
        'timWait
        '
        '
        'timCheckComm
        '
        '
        'txtWaitTime
        '
        Me.txtWaitTime.Location = New System.Drawing.Point(344, 12)
        Me.txtWaitTime.Name = "txtWaitTime"
        Me.txtWaitTime.Size = New System.Drawing.Size(45, 19)
        Me.txtWaitTime.TabIndex = 4
        Me.txtWaitTime.Text = "100"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(310, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Wait"
        '
        'frmSPProtocol
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(401, 148)
        Me.Controls.Add(Me.txtWaitTime)
        Me.Controls.Add(Me.txtMsgBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtRxData)
        Me.Controls.Add(Me.txtTxData)
        Me.Controls.Add(Me.txtTxCS)
        Me.Controls.Add(Me.txtTxLen)
        Me.Controls.Add(Me.txtTxCI)
        Me.Controls.Add(Me.btnSend)
        Me.Name = "frmSPProtocol"
        Me.Text = "frmSPProtocol"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents txtTxCI As System.Windows.Forms.TextBox
    Friend WithEvents txtTxLen As System.Windows.Forms.TextBox
    Friend WithEvents txtTxData As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTxCS As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtRxData As System.Windows.Forms.TextBox
    Friend WithEvents txtMsgBox As System.Windows.Forms.TextBox
    Friend WithEvents timWait As System.Windows.Forms.Timer
    Friend WithEvents timCheckComm As System.Windows.Forms.Timer
    Friend WithEvents txtWaitTime As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
