Partial Class frmMonitor
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMonitor))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblDacSlope_B = New System.Windows.Forms.Label
        Me.lblDacSlope_G = New System.Windows.Forms.Label
        Me.lblDacAdjust_B = New System.Windows.Forms.Label
        Me.lblDacAdjust_G = New System.Windows.Forms.Label
        Me.lblAdjADC_R = New System.Windows.Forms.Label
        Me.lblAdjVolt_R = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblDacSlope_R = New System.Windows.Forms.Label
        Me.lblDacAdjust_R = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.lblAdjADC_B = New System.Windows.Forms.Label
        Me.lblAdjADC_G = New System.Windows.Forms.Label
        Me.lblAdjVolt_B = New System.Windows.Forms.Label
        Me.lblAdjVolt_G = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.chkStart = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblAveTempAdc = New System.Windows.Forms.Label
        Me.lblMinTempAdc = New System.Windows.Forms.Label
        Me.lblMaxTempAdc = New System.Windows.Forms.Label
        Me.lblAveTemp = New System.Windows.Forms.Label
        Me.lblMinTemp = New System.Windows.Forms.Label
        Me.lblMaxTemp = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblOnRatio = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblLimitLPercent = New System.Windows.Forms.Label
        Me.lblLimitL = New System.Windows.Forms.Label
        Me.lblLimitFunction = New System.Windows.Forms.Label
        Me.lblLimitAfterPercent = New System.Windows.Forms.Label
        Me.lblLimitAfter = New System.Windows.Forms.Label
        Me.lblLimitBefore = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblFreqF = New System.Windows.Forms.Label
        Me.lblFreqFunction = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblBlFreq = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblAdjLumi = New System.Windows.Forms.Label
        Me.lblAdjTemp = New System.Windows.Forms.Label
        Me.lblAdjWhite = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lblBSFItvl = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.lblBSFStep = New System.Windows.Forms.Label
        Me.lblBsfPatY = New System.Windows.Forms.Label
        Me.lblBsfPatX = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lblErrVLED = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.lblErrV033 = New System.Windows.Forms.Label
        Me.lblErrTHSD = New System.Windows.Forms.Label
        Me.lblErrTHInit = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.lblErrSPI = New System.Windows.Forms.Label
        Me.lblErrLEDOpen = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.lblLEDType = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.lblverSMC = New System.Windows.Forms.Label
        Me.lblverFPGA = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.lblMtoLT = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.lblUD = New System.Windows.Forms.Label
        Me.lblLR = New System.Windows.Forms.Label
        Me.lblErrSPIMaster = New System.Windows.Forms.Label
        Me.lblAreaFunc = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.lblLEDy = New System.Windows.Forms.Label
        Me.lblLEDx = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.nudLEDy = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.nudLEDx = New System.Windows.Forms.NumericUpDown
        Me.Label61 = New System.Windows.Forms.Label
        Me.lblIledB = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.lblIledG = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.lblIledR = New System.Windows.Forms.Label
        Me.lblOnRatioB = New System.Windows.Forms.Label
        Me.lblOnRatioG = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.lblOnRatioR = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.lblPower = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.nudVB = New System.Windows.Forms.NumericUpDown
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.nudVG = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.nudVR = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.nudLEDy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLEDx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblDacSlope_B)
        Me.GroupBox1.Controls.Add(Me.lblDacSlope_G)
        Me.GroupBox1.Controls.Add(Me.lblDacAdjust_B)
        Me.GroupBox1.Controls.Add(Me.lblDacAdjust_G)
        Me.GroupBox1.Controls.Add(Me.lblAdjADC_R)
        Me.GroupBox1.Controls.Add(Me.lblAdjVolt_R)
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.lblDacSlope_R)
        Me.GroupBox1.Controls.Add(Me.lblDacAdjust_R)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.lblAdjADC_B)
        Me.GroupBox1.Controls.Add(Me.lblAdjADC_G)
        Me.GroupBox1.Controls.Add(Me.lblAdjVolt_B)
        Me.GroupBox1.Controls.Add(Me.lblAdjVolt_G)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 117)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(395, 108)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'lblDacSlope_B
        '
        Me.lblDacSlope_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDacSlope_B.Location = New System.Drawing.Point(317, 30)
        Me.lblDacSlope_B.Name = "lblDacSlope_B"
        Me.lblDacSlope_B.Size = New System.Drawing.Size(55, 18)
        Me.lblDacSlope_B.TabIndex = 22
        Me.lblDacSlope_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDacSlope_G
        '
        Me.lblDacSlope_G.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDacSlope_G.Location = New System.Drawing.Point(262, 30)
        Me.lblDacSlope_G.Name = "lblDacSlope_G"
        Me.lblDacSlope_G.Size = New System.Drawing.Size(55, 18)
        Me.lblDacSlope_G.TabIndex = 21
        Me.lblDacSlope_G.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDacAdjust_B
        '
        Me.lblDacAdjust_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDacAdjust_B.Location = New System.Drawing.Point(317, 12)
        Me.lblDacAdjust_B.Name = "lblDacAdjust_B"
        Me.lblDacAdjust_B.Size = New System.Drawing.Size(55, 18)
        Me.lblDacAdjust_B.TabIndex = 20
        Me.lblDacAdjust_B.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDacAdjust_G
        '
        Me.lblDacAdjust_G.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDacAdjust_G.Location = New System.Drawing.Point(262, 12)
        Me.lblDacAdjust_G.Name = "lblDacAdjust_G"
        Me.lblDacAdjust_G.Size = New System.Drawing.Size(55, 18)
        Me.lblDacAdjust_G.TabIndex = 19
        Me.lblDacAdjust_G.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdjADC_R
        '
        Me.lblAdjADC_R.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAdjADC_R.Location = New System.Drawing.Point(274, 49)
        Me.lblAdjADC_R.Name = "lblAdjADC_R"
        Me.lblAdjADC_R.Size = New System.Drawing.Size(115, 18)
        Me.lblAdjADC_R.TabIndex = 18
        Me.lblAdjADC_R.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAdjVolt_R
        '
        Me.lblAdjVolt_R.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAdjVolt_R.Location = New System.Drawing.Point(207, 49)
        Me.lblAdjVolt_R.Name = "lblAdjVolt_R"
        Me.lblAdjVolt_R.Size = New System.Drawing.Size(70, 18)
        Me.lblAdjVolt_R.TabIndex = 17
        Me.lblAdjVolt_R.Text = "V"
        Me.lblAdjVolt_R.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Red
        Me.Label62.Location = New System.Drawing.Point(119, 52)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(40, 12)
        Me.Label62.TabIndex = 16
        Me.Label62.Text = "ADJ_R"
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(89, 33)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(114, 12)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "DAC_Slope"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDacSlope_R
        '
        Me.lblDacSlope_R.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDacSlope_R.Location = New System.Drawing.Point(207, 30)
        Me.lblDacSlope_R.Name = "lblDacSlope_R"
        Me.lblDacSlope_R.Size = New System.Drawing.Size(55, 18)
        Me.lblDacSlope_R.TabIndex = 13
        Me.lblDacSlope_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDacAdjust_R
        '
        Me.lblDacAdjust_R.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblDacAdjust_R.Location = New System.Drawing.Point(207, 12)
        Me.lblDacAdjust_R.Name = "lblDacAdjust_R"
        Me.lblDacAdjust_R.Size = New System.Drawing.Size(55, 18)
        Me.lblDacAdjust_R.TabIndex = 12
        Me.lblDacAdjust_R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(88, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(114, 12)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "制御 R/G/B"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdjADC_B
        '
        Me.lblAdjADC_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAdjADC_B.Location = New System.Drawing.Point(274, 85)
        Me.lblAdjADC_B.Name = "lblAdjADC_B"
        Me.lblAdjADC_B.Size = New System.Drawing.Size(115, 18)
        Me.lblAdjADC_B.TabIndex = 6
        Me.lblAdjADC_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAdjADC_G
        '
        Me.lblAdjADC_G.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAdjADC_G.Location = New System.Drawing.Point(274, 67)
        Me.lblAdjADC_G.Name = "lblAdjADC_G"
        Me.lblAdjADC_G.Size = New System.Drawing.Size(115, 18)
        Me.lblAdjADC_G.TabIndex = 5
        Me.lblAdjADC_G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAdjVolt_B
        '
        Me.lblAdjVolt_B.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAdjVolt_B.Location = New System.Drawing.Point(207, 85)
        Me.lblAdjVolt_B.Name = "lblAdjVolt_B"
        Me.lblAdjVolt_B.Size = New System.Drawing.Size(70, 18)
        Me.lblAdjVolt_B.TabIndex = 4
        Me.lblAdjVolt_B.Text = "V"
        Me.lblAdjVolt_B.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAdjVolt_G
        '
        Me.lblAdjVolt_G.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAdjVolt_G.Location = New System.Drawing.Point(207, 67)
        Me.lblAdjVolt_G.Name = "lblAdjVolt_G"
        Me.lblAdjVolt_G.Size = New System.Drawing.Size(70, 18)
        Me.lblAdjVolt_G.TabIndex = 3
        Me.lblAdjVolt_G.Text = "V"
        Me.lblAdjVolt_G.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(119, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "ADJ_B"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(119, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ADJ_G"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "DAC"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 602)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(712, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(0, 17)
        '
        'chkStart
        '
        Me.chkStart.Appearance = System.Windows.Forms.Appearance.Button
        Me.chkStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkStart.Location = New System.Drawing.Point(13, 16)
        Me.chkStart.Name = "chkStart"
        Me.chkStart.Size = New System.Drawing.Size(58, 21)
        Me.chkStart.TabIndex = 2
        Me.chkStart.Text = "開始"
        Me.chkStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkStart.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblAveTempAdc)
        Me.GroupBox2.Controls.Add(Me.lblMinTempAdc)
        Me.GroupBox2.Controls.Add(Me.lblMaxTempAdc)
        Me.GroupBox2.Controls.Add(Me.lblAveTemp)
        Me.GroupBox2.Controls.Add(Me.lblMinTemp)
        Me.GroupBox2.Controls.Add(Me.lblMaxTemp)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 43)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(396, 68)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'lblAveTempAdc
        '
        Me.lblAveTempAdc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAveTempAdc.Location = New System.Drawing.Point(275, 47)
        Me.lblAveTempAdc.Name = "lblAveTempAdc"
        Me.lblAveTempAdc.Size = New System.Drawing.Size(115, 18)
        Me.lblAveTempAdc.TabIndex = 10
        Me.lblAveTempAdc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMinTempAdc
        '
        Me.lblMinTempAdc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMinTempAdc.Location = New System.Drawing.Point(275, 29)
        Me.lblMinTempAdc.Name = "lblMinTempAdc"
        Me.lblMinTempAdc.Size = New System.Drawing.Size(115, 18)
        Me.lblMinTempAdc.TabIndex = 9
        Me.lblMinTempAdc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMaxTempAdc
        '
        Me.lblMaxTempAdc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMaxTempAdc.Location = New System.Drawing.Point(275, 11)
        Me.lblMaxTempAdc.Name = "lblMaxTempAdc"
        Me.lblMaxTempAdc.Size = New System.Drawing.Size(115, 18)
        Me.lblMaxTempAdc.TabIndex = 8
        Me.lblMaxTempAdc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAveTemp
        '
        Me.lblAveTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAveTemp.Location = New System.Drawing.Point(209, 47)
        Me.lblAveTemp.Name = "lblAveTemp"
        Me.lblAveTemp.Size = New System.Drawing.Size(70, 18)
        Me.lblAveTemp.TabIndex = 7
        Me.lblAveTemp.Text = "℃"
        Me.lblAveTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMinTemp
        '
        Me.lblMinTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMinTemp.Location = New System.Drawing.Point(209, 29)
        Me.lblMinTemp.Name = "lblMinTemp"
        Me.lblMinTemp.Size = New System.Drawing.Size(70, 18)
        Me.lblMinTemp.TabIndex = 6
        Me.lblMinTemp.Text = "℃"
        Me.lblMinTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMaxTemp
        '
        Me.lblMaxTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMaxTemp.Location = New System.Drawing.Point(209, 11)
        Me.lblMaxTemp.Name = "lblMaxTemp"
        Me.lblMaxTemp.Size = New System.Drawing.Size(70, 18)
        Me.lblMaxTemp.TabIndex = 5
        Me.lblMaxTemp.Text = "℃"
        Me.lblMaxTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(110, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "平均温度"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(110, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "最低温度"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(110, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "最高温度"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "温度"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblOnRatio)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.lblLimitLPercent)
        Me.GroupBox3.Controls.Add(Me.lblLimitL)
        Me.GroupBox3.Controls.Add(Me.lblLimitFunction)
        Me.GroupBox3.Controls.Add(Me.lblLimitAfterPercent)
        Me.GroupBox3.Controls.Add(Me.lblLimitAfter)
        Me.GroupBox3.Controls.Add(Me.lblLimitBefore)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 231)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(395, 103)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        '
        'lblOnRatio
        '
        Me.lblOnRatio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblOnRatio.Location = New System.Drawing.Point(209, 79)
        Me.lblOnRatio.Name = "lblOnRatio"
        Me.lblOnRatio.Size = New System.Drawing.Size(70, 18)
        Me.lblOnRatio.TabIndex = 15
        Me.lblOnRatio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(88, 85)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(114, 12)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "点灯率"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLimitLPercent
        '
        Me.lblLimitLPercent.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblLimitLPercent.Location = New System.Drawing.Point(278, 28)
        Me.lblLimitLPercent.Name = "lblLimitLPercent"
        Me.lblLimitLPercent.Size = New System.Drawing.Size(113, 18)
        Me.lblLimitLPercent.TabIndex = 13
        Me.lblLimitLPercent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLimitL
        '
        Me.lblLimitL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblLimitL.Location = New System.Drawing.Point(208, 28)
        Me.lblLimitL.Name = "lblLimitL"
        Me.lblLimitL.Size = New System.Drawing.Size(70, 18)
        Me.lblLimitL.TabIndex = 12
        Me.lblLimitL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLimitFunction
        '
        Me.lblLimitFunction.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblLimitFunction.Location = New System.Drawing.Point(208, 12)
        Me.lblLimitFunction.Name = "lblLimitFunction"
        Me.lblLimitFunction.Size = New System.Drawing.Size(100, 18)
        Me.lblLimitFunction.TabIndex = 11
        Me.lblLimitFunction.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLimitAfterPercent
        '
        Me.lblLimitAfterPercent.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLimitAfterPercent.Location = New System.Drawing.Point(278, 62)
        Me.lblLimitAfterPercent.Name = "lblLimitAfterPercent"
        Me.lblLimitAfterPercent.Size = New System.Drawing.Size(113, 18)
        Me.lblLimitAfterPercent.TabIndex = 10
        Me.lblLimitAfterPercent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLimitAfter
        '
        Me.lblLimitAfter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLimitAfter.Location = New System.Drawing.Point(209, 62)
        Me.lblLimitAfter.Name = "lblLimitAfter"
        Me.lblLimitAfter.Size = New System.Drawing.Size(70, 18)
        Me.lblLimitAfter.TabIndex = 9
        Me.lblLimitAfter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLimitBefore
        '
        Me.lblLimitBefore.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLimitBefore.Location = New System.Drawing.Point(209, 46)
        Me.lblLimitBefore.Name = "lblLimitBefore"
        Me.lblLimitBefore.Size = New System.Drawing.Size(70, 18)
        Me.lblLimitBefore.TabIndex = 8
        Me.lblLimitBefore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(89, 66)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(114, 12)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "算出値(リミット制御後)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(89, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 12)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "算出値(リミット制御前)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(89, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 12)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "閾値Ｌ"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(89, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 12)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "機能"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 12)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "電力リミット"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblFreqF)
        Me.GroupBox4.Controls.Add(Me.lblFreqFunction)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.lblBlFreq)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 340)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(395, 71)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        '
        'lblFreqF
        '
        Me.lblFreqF.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFreqF.Location = New System.Drawing.Point(209, 25)
        Me.lblFreqF.Name = "lblFreqF"
        Me.lblFreqF.Size = New System.Drawing.Size(70, 18)
        Me.lblFreqF.TabIndex = 14
        Me.lblFreqF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFreqFunction
        '
        Me.lblFreqFunction.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFreqFunction.Location = New System.Drawing.Point(209, 9)
        Me.lblFreqFunction.Name = "lblFreqFunction"
        Me.lblFreqFunction.Size = New System.Drawing.Size(70, 18)
        Me.lblFreqFunction.TabIndex = 13
        Me.lblFreqFunction.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(283, 31)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(105, 12)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "( 0～4095 )"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBlFreq
        '
        Me.lblBlFreq.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblBlFreq.Location = New System.Drawing.Point(209, 44)
        Me.lblBlFreq.Name = "lblBlFreq"
        Me.lblBlFreq.Size = New System.Drawing.Size(70, 18)
        Me.lblBlFreq.TabIndex = 11
        Me.lblBlFreq.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(89, 47)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(114, 12)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "ＢＬ駆動周波数"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(89, 31)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(114, 12)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "閾値Ｆ"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(89, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(114, 12)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "機能"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(65, 12)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "周波数切替"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblAdjLumi)
        Me.GroupBox5.Controls.Add(Me.lblAdjTemp)
        Me.GroupBox5.Controls.Add(Me.lblAdjWhite)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 417)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(395, 71)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        '
        'lblAdjLumi
        '
        Me.lblAdjLumi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAdjLumi.Location = New System.Drawing.Point(209, 43)
        Me.lblAdjLumi.Name = "lblAdjLumi"
        Me.lblAdjLumi.Size = New System.Drawing.Size(70, 18)
        Me.lblAdjLumi.TabIndex = 15
        Me.lblAdjLumi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdjTemp
        '
        Me.lblAdjTemp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAdjTemp.Location = New System.Drawing.Point(209, 25)
        Me.lblAdjTemp.Name = "lblAdjTemp"
        Me.lblAdjTemp.Size = New System.Drawing.Size(70, 18)
        Me.lblAdjTemp.TabIndex = 14
        Me.lblAdjTemp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdjWhite
        '
        Me.lblAdjWhite.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblAdjWhite.Location = New System.Drawing.Point(209, 9)
        Me.lblAdjWhite.Name = "lblAdjWhite"
        Me.lblAdjWhite.Size = New System.Drawing.Size(70, 18)
        Me.lblAdjWhite.TabIndex = 13
        Me.lblAdjWhite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(89, 47)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(114, 12)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "輝度補正"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(89, 31)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(114, 12)
        Me.Label27.TabIndex = 9
        Me.Label27.Text = "温度補正"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(89, 15)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(114, 12)
        Me.Label28.TabIndex = 8
        Me.Label28.Text = "白合わせ"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(15, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 12)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "補正機能"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblBSFItvl)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.lblBSFStep)
        Me.GroupBox6.Controls.Add(Me.lblBsfPatY)
        Me.GroupBox6.Controls.Add(Me.lblBsfPatX)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Location = New System.Drawing.Point(417, 43)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(286, 68)
        Me.GroupBox6.TabIndex = 16
        Me.GroupBox6.TabStop = False
        '
        'lblBSFItvl
        '
        Me.lblBSFItvl.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblBSFItvl.Location = New System.Drawing.Point(244, 45)
        Me.lblBSFItvl.Name = "lblBSFItvl"
        Me.lblBSFItvl.Size = New System.Drawing.Size(35, 18)
        Me.lblBSFItvl.TabIndex = 17
        Me.lblBSFItvl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(105, 46)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(81, 16)
        Me.Label36.TabIndex = 16
        Me.Label36.Text = "Step / Interval"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBSFStep
        '
        Me.lblBSFStep.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblBSFStep.Location = New System.Drawing.Point(209, 45)
        Me.lblBSFStep.Name = "lblBSFStep"
        Me.lblBSFStep.Size = New System.Drawing.Size(35, 18)
        Me.lblBSFStep.TabIndex = 15
        Me.lblBSFStep.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBsfPatY
        '
        Me.lblBsfPatY.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblBsfPatY.Location = New System.Drawing.Point(209, 27)
        Me.lblBsfPatY.Name = "lblBsfPatY"
        Me.lblBsfPatY.Size = New System.Drawing.Size(70, 18)
        Me.lblBsfPatY.TabIndex = 14
        Me.lblBsfPatY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblBsfPatX
        '
        Me.lblBsfPatX.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblBsfPatX.Location = New System.Drawing.Point(209, 11)
        Me.lblBsfPatX.Name = "lblBsfPatX"
        Me.lblBsfPatX.Size = New System.Drawing.Size(70, 18)
        Me.lblBsfPatX.TabIndex = 13
        Me.lblBsfPatX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(107, 30)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(79, 16)
        Me.Label30.TabIndex = 9
        Me.Label30.Text = "Y-Pattern"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(107, 12)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(79, 16)
        Me.Label31.TabIndex = 8
        Me.Label31.Text = "X-Pattern"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(15, 15)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(86, 12)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "輝度傾斜フィルタ"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblErrVLED)
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.lblErrV033)
        Me.GroupBox7.Controls.Add(Me.lblErrTHSD)
        Me.GroupBox7.Controls.Add(Me.lblErrTHInit)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.lblErrSPI)
        Me.GroupBox7.Controls.Add(Me.lblErrLEDOpen)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Location = New System.Drawing.Point(417, 117)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(286, 124)
        Me.GroupBox7.TabIndex = 17
        Me.GroupBox7.TabStop = False
        '
        'lblErrVLED
        '
        Me.lblErrVLED.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblErrVLED.Location = New System.Drawing.Point(209, 102)
        Me.lblErrVLED.Name = "lblErrVLED"
        Me.lblErrVLED.Size = New System.Drawing.Size(70, 18)
        Me.lblErrVLED.TabIndex = 23
        Me.lblErrVLED.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(107, 66)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(79, 16)
        Me.Label38.TabIndex = 19
        Me.Label38.Text = "THSDｴﾗｰ"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblErrV033
        '
        Me.lblErrV033.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblErrV033.Location = New System.Drawing.Point(209, 84)
        Me.lblErrV033.Name = "lblErrV033"
        Me.lblErrV033.Size = New System.Drawing.Size(70, 18)
        Me.lblErrV033.TabIndex = 21
        Me.lblErrV033.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblErrTHSD
        '
        Me.lblErrTHSD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblErrTHSD.Location = New System.Drawing.Point(209, 66)
        Me.lblErrTHSD.Name = "lblErrTHSD"
        Me.lblErrTHSD.Size = New System.Drawing.Size(70, 18)
        Me.lblErrTHSD.TabIndex = 20
        Me.lblErrTHSD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblErrTHInit
        '
        Me.lblErrTHInit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblErrTHInit.Location = New System.Drawing.Point(209, 48)
        Me.lblErrTHInit.Name = "lblErrTHInit"
        Me.lblErrTHInit.Size = New System.Drawing.Size(70, 18)
        Me.lblErrTHInit.TabIndex = 19
        Me.lblErrTHInit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(107, 102)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(79, 16)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "VLEDｴﾗｰ"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(107, 84)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(79, 16)
        Me.Label35.TabIndex = 16
        Me.Label35.Text = "3.3Vｴﾗｰ"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(107, 48)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(79, 16)
        Me.Label34.TabIndex = 15
        Me.Label34.Text = "TH初期化ｴﾗｰ"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblErrSPI
        '
        Me.lblErrSPI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblErrSPI.Location = New System.Drawing.Point(209, 30)
        Me.lblErrSPI.Name = "lblErrSPI"
        Me.lblErrSPI.Size = New System.Drawing.Size(70, 18)
        Me.lblErrSPI.TabIndex = 14
        Me.lblErrSPI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblErrLEDOpen
        '
        Me.lblErrLEDOpen.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblErrLEDOpen.Location = New System.Drawing.Point(209, 12)
        Me.lblErrLEDOpen.Name = "lblErrLEDOpen"
        Me.lblErrLEDOpen.Size = New System.Drawing.Size(70, 18)
        Me.lblErrLEDOpen.TabIndex = 13
        Me.lblErrLEDOpen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(107, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(79, 16)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "SPI通信ｴﾗｰ"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(107, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(79, 16)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "LED Open"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(15, 15)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(67, 12)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "Error Status"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblLEDType)
        Me.GroupBox8.Controls.Add(Me.Label55)
        Me.GroupBox8.Controls.Add(Me.lblverSMC)
        Me.GroupBox8.Controls.Add(Me.lblverFPGA)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Location = New System.Drawing.Point(13, 530)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(287, 66)
        Me.GroupBox8.TabIndex = 18
        Me.GroupBox8.TabStop = False
        '
        'lblLEDType
        '
        Me.lblLEDType.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblLEDType.Location = New System.Drawing.Point(209, 42)
        Me.lblLEDType.Name = "lblLEDType"
        Me.lblLEDType.Size = New System.Drawing.Size(70, 18)
        Me.lblLEDType.TabIndex = 16
        Me.lblLEDType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(16, 42)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(58, 12)
        Me.Label55.TabIndex = 15
        Me.Label55.Text = "LED TYPE"
        '
        'lblverSMC
        '
        Me.lblverSMC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblverSMC.Location = New System.Drawing.Point(209, 26)
        Me.lblverSMC.Name = "lblverSMC"
        Me.lblverSMC.Size = New System.Drawing.Size(70, 18)
        Me.lblverSMC.TabIndex = 14
        Me.lblverSMC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblverFPGA
        '
        Me.lblverFPGA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblverFPGA.Location = New System.Drawing.Point(209, 10)
        Me.lblverFPGA.Name = "lblverFPGA"
        Me.lblverFPGA.Size = New System.Drawing.Size(70, 18)
        Me.lblverFPGA.TabIndex = 13
        Me.lblverFPGA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(107, 26)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(79, 16)
        Me.Label39.TabIndex = 9
        Me.Label39.Text = "SubMicon"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(107, 10)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(79, 16)
        Me.Label40.TabIndex = 8
        Me.Label40.Text = "FPGA"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(15, 15)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(71, 12)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "Firm Version"
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnUpdate.Location = New System.Drawing.Point(82, 16)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(93, 21)
        Me.btnUpdate.TabIndex = 3
        Me.btnUpdate.Text = "設定Update"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lblMtoLT)
        Me.GroupBox9.Controls.Add(Me.Label20)
        Me.GroupBox9.Controls.Add(Me.Label44)
        Me.GroupBox9.Controls.Add(Me.Label43)
        Me.GroupBox9.Controls.Add(Me.lblUD)
        Me.GroupBox9.Controls.Add(Me.lblLR)
        Me.GroupBox9.Controls.Add(Me.lblErrSPIMaster)
        Me.GroupBox9.Controls.Add(Me.lblAreaFunc)
        Me.GroupBox9.Controls.Add(Me.Label47)
        Me.GroupBox9.Controls.Add(Me.Label48)
        Me.GroupBox9.Controls.Add(Me.lblLEDy)
        Me.GroupBox9.Controls.Add(Me.lblLEDx)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Controls.Add(Me.Label54)
        Me.GroupBox9.Location = New System.Drawing.Point(417, 247)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(286, 144)
        Me.GroupBox9.TabIndex = 24
        Me.GroupBox9.TabStop = False
        '
        'lblMtoLT
        '
        Me.lblMtoLT.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMtoLT.Location = New System.Drawing.Point(209, 120)
        Me.lblMtoLT.Name = "lblMtoLT"
        Me.lblMtoLT.Size = New System.Drawing.Size(70, 18)
        Me.lblMtoLT.TabIndex = 28
        Me.lblMtoLT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(81, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(129, 18)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Message to LEDTCON"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(103, 102)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(87, 18)
        Me.Label44.TabIndex = 26
        Me.Label44.Text = "U/D"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(103, 84)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(87, 18)
        Me.Label43.TabIndex = 25
        Me.Label43.Text = "L/R"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblUD
        '
        Me.lblUD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblUD.Location = New System.Drawing.Point(209, 102)
        Me.lblUD.Name = "lblUD"
        Me.lblUD.Size = New System.Drawing.Size(70, 18)
        Me.lblUD.TabIndex = 24
        Me.lblUD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLR
        '
        Me.lblLR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLR.Location = New System.Drawing.Point(209, 84)
        Me.lblLR.Name = "lblLR"
        Me.lblLR.Size = New System.Drawing.Size(70, 18)
        Me.lblLR.TabIndex = 23
        Me.lblLR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblErrSPIMaster
        '
        Me.lblErrSPIMaster.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblErrSPIMaster.Location = New System.Drawing.Point(209, 66)
        Me.lblErrSPIMaster.Name = "lblErrSPIMaster"
        Me.lblErrSPIMaster.Size = New System.Drawing.Size(70, 18)
        Me.lblErrSPIMaster.TabIndex = 22
        Me.lblErrSPIMaster.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAreaFunc
        '
        Me.lblAreaFunc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblAreaFunc.Location = New System.Drawing.Point(209, 48)
        Me.lblAreaFunc.Name = "lblAreaFunc"
        Me.lblAreaFunc.Size = New System.Drawing.Size(70, 18)
        Me.lblAreaFunc.TabIndex = 21
        Me.lblAreaFunc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(103, 66)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(87, 18)
        Me.Label47.TabIndex = 17
        Me.Label47.Text = "SPI Master ｴﾗｰ"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(107, 48)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(79, 16)
        Me.Label48.TabIndex = 16
        Me.Label48.Text = "エリア制御"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLEDy
        '
        Me.lblLEDy.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLEDy.Location = New System.Drawing.Point(209, 30)
        Me.lblLEDy.Name = "lblLEDy"
        Me.lblLEDy.Size = New System.Drawing.Size(70, 18)
        Me.lblLEDy.TabIndex = 14
        Me.lblLEDy.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLEDx
        '
        Me.lblLEDx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblLEDx.Location = New System.Drawing.Point(209, 12)
        Me.lblLEDx.Name = "lblLEDx"
        Me.lblLEDx.Size = New System.Drawing.Size(70, 18)
        Me.lblLEDx.TabIndex = 13
        Me.lblLEDx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(107, 30)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(79, 16)
        Me.Label52.TabIndex = 9
        Me.Label52.Text = "LED y"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(107, 12)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(79, 16)
        Me.Label53.TabIndex = 8
        Me.Label53.Text = "LED x"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(15, 15)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(59, 12)
        Me.Label54.TabIndex = 7
        Me.Label54.Text = "SPI Status"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.nudLEDy)
        Me.GroupBox10.Controls.Add(Me.Label22)
        Me.GroupBox10.Controls.Add(Me.nudLEDx)
        Me.GroupBox10.Controls.Add(Me.Label61)
        Me.GroupBox10.Controls.Add(Me.lblIledB)
        Me.GroupBox10.Controls.Add(Me.Label65)
        Me.GroupBox10.Controls.Add(Me.lblIledG)
        Me.GroupBox10.Controls.Add(Me.Label63)
        Me.GroupBox10.Controls.Add(Me.Label60)
        Me.GroupBox10.Controls.Add(Me.lblIledR)
        Me.GroupBox10.Controls.Add(Me.lblOnRatioB)
        Me.GroupBox10.Controls.Add(Me.lblOnRatioG)
        Me.GroupBox10.Controls.Add(Me.Label57)
        Me.GroupBox10.Controls.Add(Me.Label58)
        Me.GroupBox10.Controls.Add(Me.Label59)
        Me.GroupBox10.Controls.Add(Me.lblOnRatioR)
        Me.GroupBox10.Controls.Add(Me.Label56)
        Me.GroupBox10.Controls.Add(Me.lblPower)
        Me.GroupBox10.Controls.Add(Me.Label50)
        Me.GroupBox10.Controls.Add(Me.nudVB)
        Me.GroupBox10.Controls.Add(Me.Label51)
        Me.GroupBox10.Controls.Add(Me.Label45)
        Me.GroupBox10.Controls.Add(Me.nudVG)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.Label23)
        Me.GroupBox10.Controls.Add(Me.nudVR)
        Me.GroupBox10.Controls.Add(Me.Label42)
        Me.GroupBox10.Controls.Add(Me.Label49)
        Me.GroupBox10.Location = New System.Drawing.Point(417, 397)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(286, 199)
        Me.GroupBox10.TabIndex = 19
        Me.GroupBox10.TabStop = False
        '
        'nudLEDy
        '
        Me.nudLEDy.Location = New System.Drawing.Point(211, 30)
        Me.nudLEDy.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudLEDy.Name = "nudLEDy"
        Me.nudLEDy.Size = New System.Drawing.Size(49, 19)
        Me.nudLEDy.TabIndex = 45
        Me.nudLEDy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudLEDy.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(163, 32)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 12)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "LEDy"
        '
        'nudLEDx
        '
        Me.nudLEDx.Location = New System.Drawing.Point(211, 13)
        Me.nudLEDx.Maximum = New Decimal(New Integer() {28, 0, 0, 0})
        Me.nudLEDx.Name = "nudLEDx"
        Me.nudLEDx.Size = New System.Drawing.Size(49, 19)
        Me.nudLEDx.TabIndex = 43
        Me.nudLEDx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudLEDx.Value = New Decimal(New Integer() {28, 0, 0, 0})
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(163, 15)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(32, 12)
        Me.Label61.TabIndex = 42
        Me.Label61.Text = "LEDx"
        '
        'lblIledB
        '
        Me.lblIledB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblIledB.Location = New System.Drawing.Point(209, 98)
        Me.lblIledB.Name = "lblIledB"
        Me.lblIledB.Size = New System.Drawing.Size(70, 18)
        Me.lblIledB.TabIndex = 41
        Me.lblIledB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.ForeColor = System.Drawing.Color.Blue
        Me.Label65.Location = New System.Drawing.Point(163, 102)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(41, 12)
        Me.Label65.TabIndex = 40
        Me.Label65.Text = "ILED_B"
        '
        'lblIledG
        '
        Me.lblIledG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblIledG.Location = New System.Drawing.Point(209, 80)
        Me.lblIledG.Name = "lblIledG"
        Me.lblIledG.Size = New System.Drawing.Size(70, 18)
        Me.lblIledG.TabIndex = 39
        Me.lblIledG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.ForeColor = System.Drawing.Color.Green
        Me.Label63.Location = New System.Drawing.Point(163, 84)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(41, 12)
        Me.Label63.TabIndex = 38
        Me.Label63.Text = "ILED_G"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.Color.Red
        Me.Label60.Location = New System.Drawing.Point(163, 66)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(41, 12)
        Me.Label60.TabIndex = 37
        Me.Label60.Text = "ILED_R"
        '
        'lblIledR
        '
        Me.lblIledR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblIledR.Location = New System.Drawing.Point(209, 62)
        Me.lblIledR.Name = "lblIledR"
        Me.lblIledR.Size = New System.Drawing.Size(70, 18)
        Me.lblIledR.TabIndex = 36
        Me.lblIledR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOnRatioB
        '
        Me.lblOnRatioB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblOnRatioB.Location = New System.Drawing.Point(75, 173)
        Me.lblOnRatioB.Name = "lblOnRatioB"
        Me.lblOnRatioB.Size = New System.Drawing.Size(70, 18)
        Me.lblOnRatioB.TabIndex = 35
        Me.lblOnRatioB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOnRatioG
        '
        Me.lblOnRatioG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblOnRatioG.Location = New System.Drawing.Point(75, 155)
        Me.lblOnRatioG.Name = "lblOnRatioG"
        Me.lblOnRatioG.Size = New System.Drawing.Size(70, 18)
        Me.lblOnRatioG.TabIndex = 34
        Me.lblOnRatioG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(15, 174)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(53, 12)
        Me.Label57.TabIndex = 33
        Me.Label57.Text = "点灯率_B"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.Green
        Me.Label58.Location = New System.Drawing.Point(15, 156)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(53, 12)
        Me.Label58.TabIndex = 32
        Me.Label58.Text = "点灯率_G"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.Red
        Me.Label59.Location = New System.Drawing.Point(15, 138)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(53, 12)
        Me.Label59.TabIndex = 31
        Me.Label59.Text = "点灯率_R"
        '
        'lblOnRatioR
        '
        Me.lblOnRatioR.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblOnRatioR.Location = New System.Drawing.Point(75, 137)
        Me.lblOnRatioR.Name = "lblOnRatioR"
        Me.lblOnRatioR.Size = New System.Drawing.Size(70, 18)
        Me.lblOnRatioR.TabIndex = 29
        Me.lblOnRatioR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(178, 141)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(91, 16)
        Me.Label56.TabIndex = 30
        Me.Label56.Text = "BL消費電力"
        '
        'lblPower
        '
        Me.lblPower.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblPower.Font = New System.Drawing.Font("HGPｺﾞｼｯｸE", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPower.Location = New System.Drawing.Point(165, 162)
        Me.lblPower.Name = "lblPower"
        Me.lblPower.Size = New System.Drawing.Size(114, 29)
        Me.lblPower.TabIndex = 29
        Me.lblPower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(130, 102)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(21, 12)
        Me.Label50.TabIndex = 25
        Me.Label50.Text = "(V)"
        '
        'nudVB
        '
        Me.nudVB.DecimalPlaces = 1
        Me.nudVB.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudVB.Location = New System.Drawing.Point(67, 98)
        Me.nudVB.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudVB.Name = "nudVB"
        Me.nudVB.Size = New System.Drawing.Size(60, 19)
        Me.nudVB.TabIndex = 24
        Me.nudVB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudVB.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.ForeColor = System.Drawing.Color.Blue
        Me.Label51.Location = New System.Drawing.Point(15, 101)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(46, 12)
        Me.Label51.TabIndex = 23
        Me.Label51.Text = "VLED_B"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(130, 84)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(21, 12)
        Me.Label45.TabIndex = 22
        Me.Label45.Text = "(V)"
        '
        'nudVG
        '
        Me.nudVG.DecimalPlaces = 1
        Me.nudVG.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudVG.Location = New System.Drawing.Point(67, 80)
        Me.nudVG.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudVG.Name = "nudVG"
        Me.nudVG.Size = New System.Drawing.Size(60, 19)
        Me.nudVG.TabIndex = 21
        Me.nudVG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudVG.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Green
        Me.Label46.Location = New System.Drawing.Point(15, 83)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(46, 12)
        Me.Label46.TabIndex = 20
        Me.Label46.Text = "VLED_G"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(130, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 12)
        Me.Label23.TabIndex = 19
        Me.Label23.Text = "(V)"
        '
        'nudVR
        '
        Me.nudVR.DecimalPlaces = 1
        Me.nudVR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.nudVR.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudVR.Location = New System.Drawing.Point(67, 62)
        Me.nudVR.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.nudVR.Name = "nudVR"
        Me.nudVR.Size = New System.Drawing.Size(60, 19)
        Me.nudVR.TabIndex = 18
        Me.nudVR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudVR.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.Color.Red
        Me.Label42.Location = New System.Drawing.Point(15, 65)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 12)
        Me.Label42.TabIndex = 17
        Me.Label42.Text = "VLED_R"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(15, 15)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(67, 12)
        Me.Label49.TabIndex = 7
        Me.Label49.Text = "BL消費電力"
        '
        'frmMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(712, 624)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.chkStart)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMonitor"
        Me.Text = "Monitor"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.nudLEDy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLEDx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
