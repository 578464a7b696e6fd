<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBLProtocol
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
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBLProtocol))
		Me.txtInf = New System.Windows.Forms.TextBox
		Me.txtSrc = New System.Windows.Forms.TextBox
		Me.txtDis = New System.Windows.Forms.TextBox
		Me.btnSend = New System.Windows.Forms.Button
		Me.txtEdc = New System.Windows.Forms.TextBox
		Me.txtPcb = New System.Windows.Forms.TextBox
		Me.txtLen = New System.Windows.Forms.TextBox
		Me.lblSrc = New System.Windows.Forms.Label
		Me.lblDis = New System.Windows.Forms.Label
		Me.lblPcb = New System.Windows.Forms.Label
		Me.lblLen = New System.Windows.Forms.Label
		Me.lblEdc = New System.Windows.Forms.Label
		Me.lblInformation = New System.Windows.Forms.Label
		Me.lblMessage = New System.Windows.Forms.Label
		Me.txtWaitTime = New System.Windows.Forms.TextBox
		Me.lblMs = New System.Windows.Forms.Label
		Me.lblWait = New System.Windows.Forms.Label
		Me.txtLenR = New System.Windows.Forms.TextBox
		Me.txtPcbR = New System.Windows.Forms.TextBox
		Me.txtEdcR = New System.Windows.Forms.TextBox
		Me.txtDisR = New System.Windows.Forms.TextBox
		Me.txtSrcR = New System.Windows.Forms.TextBox
		Me.txtInfR = New System.Windows.Forms.TextBox
		Me.timWait = New System.Windows.Forms.Timer(Me.components)
		Me.timCheckComm = New System.Windows.Forms.Timer(Me.components)
		Me.txtData = New System.Windows.Forms.TextBox
		Me.SuspendLayout()
		'
		'txtInf
		'
		Me.txtInf.Location = New System.Drawing.Point(168, 50)
		Me.txtInf.Name = "txtInf"
		Me.txtInf.Size = New System.Drawing.Size(212, 19)
		Me.txtInf.TabIndex = 0
		'
		'txtSrc
		'
		Me.txtSrc.Location = New System.Drawing.Point(12, 50)
		Me.txtSrc.Name = "txtSrc"
		Me.txtSrc.Size = New System.Drawing.Size(27, 19)
		Me.txtSrc.TabIndex = 1
		Me.txtSrc.Text = "1"
		'
		'txtDis
		'
		Me.txtDis.Location = New System.Drawing.Point(45, 50)
		Me.txtDis.Name = "txtDis"
		Me.txtDis.Size = New System.Drawing.Size(27, 19)
		Me.txtDis.TabIndex = 2
		Me.txtDis.Text = "1"
		'
		'btnSend
		'
		Me.btnSend.Location = New System.Drawing.Point(423, 50)
		Me.btnSend.Name = "btnSend"
		Me.btnSend.Size = New System.Drawing.Size(22, 23)
		Me.btnSend.TabIndex = 3
		Me.btnSend.Text = "送信"
		Me.btnSend.UseVisualStyleBackColor = True
		'
		'txtEdc
		'
		Me.txtEdc.Enabled = False
		Me.txtEdc.Location = New System.Drawing.Point(386, 50)
		Me.txtEdc.Name = "txtEdc"
		Me.txtEdc.Size = New System.Drawing.Size(32, 19)
		Me.txtEdc.TabIndex = 4
		'
		'txtPcb
		'
		Me.txtPcb.Enabled = False
		Me.txtPcb.Location = New System.Drawing.Point(78, 50)
		Me.txtPcb.Name = "txtPcb"
		Me.txtPcb.Size = New System.Drawing.Size(27, 19)
		Me.txtPcb.TabIndex = 5
		Me.txtPcb.Text = "00"
		'
		'txtLen
		'
		Me.txtLen.Enabled = False
		Me.txtLen.Location = New System.Drawing.Point(111, 50)
		Me.txtLen.Name = "txtLen"
		Me.txtLen.Size = New System.Drawing.Size(51, 19)
		Me.txtLen.TabIndex = 6
		'
		'lblSrc
		'
		Me.lblSrc.AutoSize = True
		Me.lblSrc.Location = New System.Drawing.Point(12, 35)
		Me.lblSrc.Name = "lblSrc"
		Me.lblSrc.Size = New System.Drawing.Size(28, 12)
		Me.lblSrc.TabIndex = 7
		Me.lblSrc.Text = "SRC"
		'
		'lblDis
		'
		Me.lblDis.AutoSize = True
		Me.lblDis.Location = New System.Drawing.Point(46, 35)
		Me.lblDis.Name = "lblDis"
		Me.lblDis.Size = New System.Drawing.Size(23, 12)
		Me.lblDis.TabIndex = 8
		Me.lblDis.Text = "DIS"
		'
		'lblPcb
		'
		Me.lblPcb.AutoSize = True
		Me.lblPcb.Location = New System.Drawing.Point(77, 35)
		Me.lblPcb.Name = "lblPcb"
		Me.lblPcb.Size = New System.Drawing.Size(28, 12)
		Me.lblPcb.TabIndex = 9
		Me.lblPcb.Text = "PCB"
		'
		'lblLen
		'
		Me.lblLen.AutoSize = True
		Me.lblLen.Location = New System.Drawing.Point(111, 35)
		Me.lblLen.Name = "lblLen"
		Me.lblLen.Size = New System.Drawing.Size(26, 12)
		Me.lblLen.TabIndex = 10
		Me.lblLen.Text = "LEN"
		'
		'lblEdc
		'
		Me.lblEdc.AutoSize = True
		Me.lblEdc.Location = New System.Drawing.Point(389, 35)
		Me.lblEdc.Name = "lblEdc"
		Me.lblEdc.Size = New System.Drawing.Size(28, 12)
		Me.lblEdc.TabIndex = 11
		Me.lblEdc.Text = "EDC"
		'
		'lblInformation
		'
		Me.lblInformation.AutoSize = True
		Me.lblInformation.Location = New System.Drawing.Point(167, 35)
		Me.lblInformation.Name = "lblInformation"
		Me.lblInformation.Size = New System.Drawing.Size(82, 12)
		Me.lblInformation.TabIndex = 12
		Me.lblInformation.Text = "INFORMATION"
		'
		'lblMessage
		'
		Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblMessage.Location = New System.Drawing.Point(6, 184)
		Me.lblMessage.Name = "lblMessage"
		Me.lblMessage.Size = New System.Drawing.Size(435, 22)
		Me.lblMessage.TabIndex = 13
		'
		'txtWaitTime
		'
		Me.txtWaitTime.Location = New System.Drawing.Point(367, 9)
		Me.txtWaitTime.Name = "txtWaitTime"
		Me.txtWaitTime.Size = New System.Drawing.Size(51, 19)
		Me.txtWaitTime.TabIndex = 14
		Me.txtWaitTime.Text = "200"
		'
		'lblMs
		'
		Me.lblMs.AutoSize = True
		Me.lblMs.Location = New System.Drawing.Point(421, 12)
		Me.lblMs.Name = "lblMs"
		Me.lblMs.Size = New System.Drawing.Size(20, 12)
		Me.lblMs.TabIndex = 15
		Me.lblMs.Text = "ms"
		'
		'lblWait
		'
		Me.lblWait.AutoSize = True
		Me.lblWait.Location = New System.Drawing.Point(329, 12)
		Me.lblWait.Name = "lblWait"
		Me.lblWait.Size = New System.Drawing.Size(32, 12)
		Me.lblWait.TabIndex = 16
		Me.lblWait.Text = "WAIT"
		'
		'txtLenR
		'
		Me.txtLenR.Enabled = False
		Me.txtLenR.Location = New System.Drawing.Point(111, 75)
		Me.txtLenR.Name = "txtLenR"
		Me.txtLenR.Size = New System.Drawing.Size(51, 19)
		Me.txtLenR.TabIndex = 22
		'
		'txtPcbR
		'
		Me.txtPcbR.Enabled = False
		Me.txtPcbR.Location = New System.Drawing.Point(79, 75)
		Me.txtPcbR.Name = "txtPcbR"
		Me.txtPcbR.Size = New System.Drawing.Size(27, 19)
		Me.txtPcbR.TabIndex = 21
		'
		'txtEdcR
		'
		Me.txtEdcR.Enabled = False
		Me.txtEdcR.Location = New System.Drawing.Point(387, 75)
		Me.txtEdcR.Name = "txtEdcR"
		Me.txtEdcR.Size = New System.Drawing.Size(31, 19)
		Me.txtEdcR.TabIndex = 20
		'
		'txtDisR
		'
		Me.txtDisR.Enabled = False
		Me.txtDisR.Location = New System.Drawing.Point(46, 75)
		Me.txtDisR.Name = "txtDisR"
		Me.txtDisR.Size = New System.Drawing.Size(27, 19)
		Me.txtDisR.TabIndex = 19
		'
		'txtSrcR
		'
		Me.txtSrcR.Enabled = False
		Me.txtSrcR.Location = New System.Drawing.Point(13, 75)
		Me.txtSrcR.Name = "txtSrcR"
		Me.txtSrcR.Size = New System.Drawing.Size(27, 19)
		Me.txtSrcR.TabIndex = 18
		'
		'txtInfR
		'
		Me.txtInfR.Location = New System.Drawing.Point(168, 75)
		Me.txtInfR.Name = "txtInfR"
		Me.txtInfR.Size = New System.Drawing.Size(213, 19)
		Me.txtInfR.TabIndex = 17
		'
		'timCheckComm
		'
		Me.timCheckComm.Interval = 20
		'
		'txtData
		'
		Me.txtData.Location = New System.Drawing.Point(12, 100)
		Me.txtData.Multiline = True
		Me.txtData.Name = "txtData"
		Me.txtData.ScrollBars = System.Windows.Forms.ScrollBars.Both
		Me.txtData.Size = New System.Drawing.Size(427, 72)
		Me.txtData.TabIndex = 23
		'
		'frmBLProtocol
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(453, 215)
		Me.Controls.Add(Me.txtData)
		Me.Controls.Add(Me.txtLenR)
		Me.Controls.Add(Me.txtPcbR)
		Me.Controls.Add(Me.txtEdcR)
		Me.Controls.Add(Me.txtDisR)
		Me.Controls.Add(Me.txtSrcR)
		Me.Controls.Add(Me.txtInfR)
		Me.Controls.Add(Me.lblWait)
		Me.Controls.Add(Me.lblMs)
		Me.Controls.Add(Me.txtWaitTime)
		Me.Controls.Add(Me.lblMessage)
		Me.Controls.Add(Me.lblInformation)
		Me.Controls.Add(Me.lblEdc)
		Me.Controls.Add(Me.lblLen)
		Me.Controls.Add(Me.lblPcb)
		Me.Controls.Add(Me.lblDis)
		Me.Controls.Add(Me.lblSrc)
		Me.Controls.Add(Me.txtLen)
		Me.Controls.Add(Me.txtPcb)
		Me.Controls.Add(Me.txtEdc)
		Me.Controls.Add(Me.btnSend)
		Me.Controls.Add(Me.txtDis)
		Me.Controls.Add(Me.txtSrc)
		Me.Controls.Add(Me.txtInf)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Name = "frmBLProtocol"
		Me.Text = "通信"
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents txtInf As System.Windows.Forms.TextBox
	Friend WithEvents txtSrc As System.Windows.Forms.TextBox
	Friend WithEvents txtDis As System.Windows.Forms.TextBox
	Friend WithEvents btnSend As System.Windows.Forms.Button
	Friend WithEvents txtEdc As System.Windows.Forms.TextBox
	Friend WithEvents txtPcb As System.Windows.Forms.TextBox
	Friend WithEvents txtLen As System.Windows.Forms.TextBox
	Friend WithEvents lblSrc As System.Windows.Forms.Label
	Friend WithEvents lblDis As System.Windows.Forms.Label
	Friend WithEvents lblPcb As System.Windows.Forms.Label
	Friend WithEvents lblLen As System.Windows.Forms.Label
	Friend WithEvents lblEdc As System.Windows.Forms.Label
	Friend WithEvents lblInformation As System.Windows.Forms.Label
	Friend WithEvents lblMessage As System.Windows.Forms.Label
	Friend WithEvents txtWaitTime As System.Windows.Forms.TextBox
	Friend WithEvents lblMs As System.Windows.Forms.Label
	Friend WithEvents lblWait As System.Windows.Forms.Label
	Friend WithEvents txtLenR As System.Windows.Forms.TextBox
	Friend WithEvents txtPcbR As System.Windows.Forms.TextBox
	Friend WithEvents txtEdcR As System.Windows.Forms.TextBox
	Friend WithEvents txtDisR As System.Windows.Forms.TextBox
	Friend WithEvents txtSrcR As System.Windows.Forms.TextBox
	Friend WithEvents txtInfR As System.Windows.Forms.TextBox
	Friend WithEvents timWait As System.Windows.Forms.Timer
	Friend WithEvents timCheckComm As System.Windows.Forms.Timer
	Friend WithEvents txtData As System.Windows.Forms.TextBox
End Class
