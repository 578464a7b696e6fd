<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLedCtrl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLedCtrl))
        Me.cbxR = New System.Windows.Forms.CheckBox()
        Me.cbxG = New System.Windows.Forms.CheckBox()
        Me.cbxB = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.nudDcB = New System.Windows.Forms.NumericUpDown()
        Me.nudDcG = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.nudDcR = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbxGsB = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbxGsG = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbxGsR = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbxPwmFFF = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.nudFSDFreq = New System.Windows.Forms.NumericUpDown()
        Me.rbnFSD = New System.Windows.Forms.RadioButton()
        Me.rbnSetUnit = New System.Windows.Forms.RadioButton()
        Me.rbnA3C = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.nudPosX = New System.Windows.Forms.NumericUpDown()
        Me.nudPosY = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbnSetArea = New System.Windows.Forms.RadioButton()
        Me.rbnOneArea = New System.Windows.Forms.RadioButton()
        Me.rbnAllArea = New System.Windows.Forms.RadioButton()
        Me.btnLEDUpdate = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.tbxBSFItvl = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cbxBSFmode = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tbxBSFStep = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.rbnYBsfOff = New System.Windows.Forms.RadioButton()
        Me.rbnYBsfPatC = New System.Windows.Forms.RadioButton()
        Me.rbnYBsfPatA = New System.Windows.Forms.RadioButton()
        Me.rbnYBsfPatB = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.rbnXBsfOff = New System.Windows.Forms.RadioButton()
        Me.rbnXBsfPatC = New System.Windows.Forms.RadioButton()
        Me.rbnXBsfPatA = New System.Windows.Forms.RadioButton()
        Me.rbnXBsfPatB = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.rbnWbOff = New System.Windows.Forms.RadioButton()
        Me.rbnWbOn = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.rbnThfbOn = New System.Windows.Forms.RadioButton()
        Me.rbnThfbOff = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.rbnPdfbOn = New System.Windows.Forms.RadioButton()
        Me.rbnPdfbOff = New System.Windows.Forms.RadioButton()
        Me.cbxBlueCorr = New System.Windows.Forms.CheckBox()
        Me.tbxLimitThsd = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.cbxPLCM = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.rbnFreq120Hz = New System.Windows.Forms.RadioButton()
        Me.cbxFreqSw = New System.Windows.Forms.CheckBox()
        Me.rbnFreq480Hz = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tbxFreqThsd = New System.Windows.Forms.TextBox()
        Me.btnLEDInit = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.tbxLHDRamp = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.tbxLHDRth = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nudDcB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDcG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDcR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.nudFSDFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPosX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPosY, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbxR
        '
        Me.cbxR.AutoSize = True
        Me.cbxR.Location = New System.Drawing.Point(25, 18)
        Me.cbxR.Name = "cbxR"
        Me.cbxR.Size = New System.Drawing.Size(44, 16)
        Me.cbxR.TabIndex = 0
        Me.cbxR.Text = "Red"
        Me.cbxR.UseVisualStyleBackColor = True
        '
        'cbxG
        '
        Me.cbxG.AutoSize = True
        Me.cbxG.Location = New System.Drawing.Point(78, 18)
        Me.cbxG.Name = "cbxG"
        Me.cbxG.Size = New System.Drawing.Size(54, 16)
        Me.cbxG.TabIndex = 1
        Me.cbxG.Text = "Green"
        Me.cbxG.UseVisualStyleBackColor = True
        '
        'cbxB
        '
        Me.cbxB.AutoSize = True
        Me.cbxB.Location = New System.Drawing.Point(131, 18)
        Me.cbxB.Name = "cbxB"
        Me.cbxB.Size = New System.Drawing.Size(47, 16)
        Me.cbxB.TabIndex = 2
        Me.cbxB.Text = "Blue"
        Me.cbxB.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbxR)
        Me.GroupBox1.Controls.Add(Me.cbxB)
        Me.GroupBox1.Controls.Add(Me.cbxG)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(184, 46)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Color"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.nudDcB)
        Me.GroupBox2.Controls.Add(Me.nudDcG)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.nudDcR)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.tbxGsB)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.tbxGsG)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.tbxGsR)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.cbxPwmFFF)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 111)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(184, 213)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DC(300Ω) and GS"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(18, 70)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 12)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "DC_B"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Green
        Me.Label23.Location = New System.Drawing.Point(18, 45)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 12)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "DC_G"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(138, 70)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 12)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "(mA)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(138, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 12)
        Me.Label20.TabIndex = 22
        Me.Label20.Text = "(mA)"
        '
        'nudDcB
        '
        Me.nudDcB.Location = New System.Drawing.Point(61, 68)
        Me.nudDcB.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.nudDcB.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudDcB.Name = "nudDcB"
        Me.nudDcB.Size = New System.Drawing.Size(72, 19)
        Me.nudDcB.TabIndex = 21
        Me.nudDcB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudDcB.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'nudDcG
        '
        Me.nudDcG.Location = New System.Drawing.Point(61, 43)
        Me.nudDcG.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.nudDcG.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudDcG.Name = "nudDcG"
        Me.nudDcG.Size = New System.Drawing.Size(72, 19)
        Me.nudDcG.TabIndex = 20
        Me.nudDcG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudDcG.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(138, 157)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 12)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "/ 4096"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(138, 132)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 12)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "/ 4096"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(138, 107)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 12)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "/ 4096"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(138, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 12)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "(mA)"
        '
        'nudDcR
        '
        Me.nudDcR.Location = New System.Drawing.Point(61, 18)
        Me.nudDcR.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.nudDcR.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudDcR.Name = "nudDcR"
        Me.nudDcR.Size = New System.Drawing.Size(72, 19)
        Me.nudDcR.TabIndex = 15
        Me.nudDcR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudDcR.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(18, 157)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 12)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "GS_B"
        '
        'tbxGsB
        '
        Me.tbxGsB.Location = New System.Drawing.Point(60, 154)
        Me.tbxGsB.Name = "tbxGsB"
        Me.tbxGsB.Size = New System.Drawing.Size(72, 19)
        Me.tbxGsB.TabIndex = 13
        Me.tbxGsB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(18, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 12)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "GS_G"
        '
        'tbxGsG
        '
        Me.tbxGsG.Location = New System.Drawing.Point(60, 129)
        Me.tbxGsG.Name = "tbxGsG"
        Me.tbxGsG.Size = New System.Drawing.Size(72, 19)
        Me.tbxGsG.TabIndex = 11
        Me.tbxGsG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(18, 107)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 12)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "GS_R"
        '
        'tbxGsR
        '
        Me.tbxGsR.Location = New System.Drawing.Point(60, 104)
        Me.tbxGsR.Name = "tbxGsR"
        Me.tbxGsR.Size = New System.Drawing.Size(72, 19)
        Me.tbxGsR.TabIndex = 9
        Me.tbxGsR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(18, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 12)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "DC_R"
        '
        'cbxPwmFFF
        '
        Me.cbxPwmFFF.AutoSize = True
        Me.cbxPwmFFF.Location = New System.Drawing.Point(24, 187)
        Me.cbxPwmFFF.Name = "cbxPwmFFF"
        Me.cbxPwmFFF.Size = New System.Drawing.Size(68, 16)
        Me.cbxPwmFFF.TabIndex = 2
        Me.cbxPwmFFF.Text = "pwmFFF"
        Me.cbxPwmFFF.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.nudFSDFreq)
        Me.GroupBox3.Controls.Add(Me.rbnFSD)
        Me.GroupBox3.Controls.Add(Me.rbnSetUnit)
        Me.GroupBox3.Controls.Add(Me.rbnA3C)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.nudPosX)
        Me.GroupBox3.Controls.Add(Me.nudPosY)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.rbnSetArea)
        Me.GroupBox3.Controls.Add(Me.rbnOneArea)
        Me.GroupBox3.Controls.Add(Me.rbnAllArea)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 330)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(184, 197)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Test Pattern"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(138, 173)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(26, 12)
        Me.Label34.TabIndex = 27
        Me.Label34.Text = "(Hz)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(18, 171)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 12)
        Me.Label33.TabIndex = 26
        Me.Label33.Text = "周波数"
        '
        'nudFSDFreq
        '
        Me.nudFSDFreq.Increment = New Decimal(New Integer() {120, 0, 0, 0})
        Me.nudFSDFreq.Location = New System.Drawing.Point(60, 169)
        Me.nudFSDFreq.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.nudFSDFreq.Minimum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.nudFSDFreq.Name = "nudFSDFreq"
        Me.nudFSDFreq.Size = New System.Drawing.Size(72, 19)
        Me.nudFSDFreq.TabIndex = 25
        Me.nudFSDFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudFSDFreq.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'rbnFSD
        '
        Me.rbnFSD.AutoSize = True
        Me.rbnFSD.Location = New System.Drawing.Point(25, 147)
        Me.rbnFSD.Name = "rbnFSD"
        Me.rbnFSD.Size = New System.Drawing.Size(45, 16)
        Me.rbnFSD.TabIndex = 24
        Me.rbnFSD.TabStop = True
        Me.rbnFSD.Text = "FSD"
        Me.rbnFSD.UseVisualStyleBackColor = True
        '
        'rbnSetUnit
        '
        Me.rbnSetUnit.AutoSize = True
        Me.rbnSetUnit.Location = New System.Drawing.Point(103, 67)
        Me.rbnSetUnit.Name = "rbnSetUnit"
        Me.rbnSetUnit.Size = New System.Drawing.Size(71, 16)
        Me.rbnSetUnit.TabIndex = 23
        Me.rbnSetUnit.TabStop = True
        Me.rbnSetUnit.Text = "任意基板"
        Me.rbnSetUnit.UseVisualStyleBackColor = True
        '
        'rbnA3C
        '
        Me.rbnA3C.AutoSize = True
        Me.rbnA3C.Location = New System.Drawing.Point(25, 23)
        Me.rbnA3C.Name = "rbnA3C"
        Me.rbnA3C.Size = New System.Drawing.Size(69, 16)
        Me.rbnA3C.TabIndex = 22
        Me.rbnA3C.TabStop = True
        Me.rbnA3C.Text = "A3C制御"
        Me.rbnA3C.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(138, 121)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(37, 12)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "(1-12)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(138, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 12)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "(1-24)"
        '
        'nudPosX
        '
        Me.nudPosX.Location = New System.Drawing.Point(60, 93)
        Me.nudPosX.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudPosX.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudPosX.Name = "nudPosX"
        Me.nudPosX.Size = New System.Drawing.Size(72, 19)
        Me.nudPosX.TabIndex = 8
        Me.nudPosX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudPosX.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPosY
        '
        Me.nudPosY.Location = New System.Drawing.Point(60, 118)
        Me.nudPosY.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.nudPosY.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudPosY.Name = "nudPosY"
        Me.nudPosY.Size = New System.Drawing.Size(72, 19)
        Me.nudPosY.TabIndex = 9
        Me.nudPosY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudPosY.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 12)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "y座標"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 12)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "x座標"
        '
        'rbnSetArea
        '
        Me.rbnSetArea.AutoSize = True
        Me.rbnSetArea.Location = New System.Drawing.Point(25, 67)
        Me.rbnSetArea.Name = "rbnSetArea"
        Me.rbnSetArea.Size = New System.Drawing.Size(71, 16)
        Me.rbnSetArea.TabIndex = 2
        Me.rbnSetArea.TabStop = True
        Me.rbnSetArea.Text = "任意位置"
        Me.rbnSetArea.UseVisualStyleBackColor = True
        '
        'rbnOneArea
        '
        Me.rbnOneArea.AutoSize = True
        Me.rbnOneArea.Location = New System.Drawing.Point(103, 45)
        Me.rbnOneArea.Name = "rbnOneArea"
        Me.rbnOneArea.Size = New System.Drawing.Size(65, 16)
        Me.rbnOneArea.TabIndex = 1
        Me.rbnOneArea.TabStop = True
        Me.rbnOneArea.Text = "中央1x1"
        Me.rbnOneArea.UseVisualStyleBackColor = True
        '
        'rbnAllArea
        '
        Me.rbnAllArea.AutoSize = True
        Me.rbnAllArea.Location = New System.Drawing.Point(25, 45)
        Me.rbnAllArea.Name = "rbnAllArea"
        Me.rbnAllArea.Size = New System.Drawing.Size(65, 16)
        Me.rbnAllArea.TabIndex = 0
        Me.rbnAllArea.TabStop = True
        Me.rbnAllArea.Text = "ベタ点灯"
        Me.rbnAllArea.UseVisualStyleBackColor = True
        '
        'btnLEDUpdate
        '
        Me.btnLEDUpdate.Location = New System.Drawing.Point(122, 13)
        Me.btnLEDUpdate.Name = "btnLEDUpdate"
        Me.btnLEDUpdate.Size = New System.Drawing.Size(58, 37)
        Me.btnLEDUpdate.TabIndex = 6
        Me.btnLEDUpdate.Text = "Update"
        Me.btnLEDUpdate.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.tbxBSFItvl)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.cbxBSFmode)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.tbxBSFStep)
        Me.GroupBox4.Controls.Add(Me.GroupBox6)
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.Location = New System.Drawing.Point(210, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(179, 181)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "輝度傾斜ﾌｨﾙﾀ (BSF)"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(126, 111)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 12)
        Me.Label28.TabIndex = 29
        Me.Label28.Text = "(0-3)"
        '
        'tbxBSFItvl
        '
        Me.tbxBSFItvl.Location = New System.Drawing.Point(67, 133)
        Me.tbxBSFItvl.Name = "tbxBSFItvl"
        Me.tbxBSFItvl.Size = New System.Drawing.Size(53, 19)
        Me.tbxBSFItvl.TabIndex = 28
        Me.tbxBSFItvl.Text = "0"
        Me.tbxBSFItvl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(15, 136)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(43, 12)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "Interval"
        '
        'cbxBSFmode
        '
        Me.cbxBSFmode.AutoSize = True
        Me.cbxBSFmode.Location = New System.Drawing.Point(17, 158)
        Me.cbxBSFmode.Name = "cbxBSFmode"
        Me.cbxBSFmode.Size = New System.Drawing.Size(84, 16)
        Me.cbxBSFmode.TabIndex = 26
        Me.cbxBSFmode.Text = "省電力優先"
        Me.cbxBSFmode.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(126, 136)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(31, 12)
        Me.Label25.TabIndex = 20
        Me.Label25.Text = "(0-3)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(23, 111)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(28, 12)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "Step"
        '
        'tbxBSFStep
        '
        Me.tbxBSFStep.Location = New System.Drawing.Point(67, 108)
        Me.tbxBSFStep.Name = "tbxBSFStep"
        Me.tbxBSFStep.Size = New System.Drawing.Size(53, 19)
        Me.tbxBSFStep.TabIndex = 18
        Me.tbxBSFStep.Text = "0"
        Me.tbxBSFStep.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rbnYBsfOff)
        Me.GroupBox6.Controls.Add(Me.rbnYBsfPatC)
        Me.GroupBox6.Controls.Add(Me.rbnYBsfPatA)
        Me.GroupBox6.Controls.Add(Me.rbnYBsfPatB)
        Me.GroupBox6.Location = New System.Drawing.Point(92, 16)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(76, 86)
        Me.GroupBox6.TabIndex = 9
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Y"
        '
        'rbnYBsfOff
        '
        Me.rbnYBsfOff.AutoSize = True
        Me.rbnYBsfOff.Location = New System.Drawing.Point(15, 12)
        Me.rbnYBsfOff.Name = "rbnYBsfOff"
        Me.rbnYBsfOff.Size = New System.Drawing.Size(45, 16)
        Me.rbnYBsfOff.TabIndex = 0
        Me.rbnYBsfOff.TabStop = True
        Me.rbnYBsfOff.Text = "OFF"
        Me.rbnYBsfOff.UseVisualStyleBackColor = True
        '
        'rbnYBsfPatC
        '
        Me.rbnYBsfPatC.AutoSize = True
        Me.rbnYBsfPatC.Location = New System.Drawing.Point(15, 66)
        Me.rbnYBsfPatC.Name = "rbnYBsfPatC"
        Me.rbnYBsfPatC.Size = New System.Drawing.Size(50, 16)
        Me.rbnYBsfPatC.TabIndex = 3
        Me.rbnYBsfPatC.TabStop = True
        Me.rbnYBsfPatC.Text = "Pat.C"
        Me.rbnYBsfPatC.UseVisualStyleBackColor = True
        '
        'rbnYBsfPatA
        '
        Me.rbnYBsfPatA.AutoSize = True
        Me.rbnYBsfPatA.Location = New System.Drawing.Point(15, 30)
        Me.rbnYBsfPatA.Name = "rbnYBsfPatA"
        Me.rbnYBsfPatA.Size = New System.Drawing.Size(50, 16)
        Me.rbnYBsfPatA.TabIndex = 1
        Me.rbnYBsfPatA.TabStop = True
        Me.rbnYBsfPatA.Text = "Pat.A"
        Me.rbnYBsfPatA.UseVisualStyleBackColor = True
        '
        'rbnYBsfPatB
        '
        Me.rbnYBsfPatB.AutoSize = True
        Me.rbnYBsfPatB.Location = New System.Drawing.Point(15, 48)
        Me.rbnYBsfPatB.Name = "rbnYBsfPatB"
        Me.rbnYBsfPatB.Size = New System.Drawing.Size(50, 16)
        Me.rbnYBsfPatB.TabIndex = 2
        Me.rbnYBsfPatB.TabStop = True
        Me.rbnYBsfPatB.Text = "Pat.B"
        Me.rbnYBsfPatB.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rbnXBsfOff)
        Me.GroupBox5.Controls.Add(Me.rbnXBsfPatC)
        Me.GroupBox5.Controls.Add(Me.rbnXBsfPatA)
        Me.GroupBox5.Controls.Add(Me.rbnXBsfPatB)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(76, 86)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "X"
        '
        'rbnXBsfOff
        '
        Me.rbnXBsfOff.AutoSize = True
        Me.rbnXBsfOff.Location = New System.Drawing.Point(15, 12)
        Me.rbnXBsfOff.Name = "rbnXBsfOff"
        Me.rbnXBsfOff.Size = New System.Drawing.Size(45, 16)
        Me.rbnXBsfOff.TabIndex = 0
        Me.rbnXBsfOff.TabStop = True
        Me.rbnXBsfOff.Text = "OFF"
        Me.rbnXBsfOff.UseVisualStyleBackColor = True
        '
        'rbnXBsfPatC
        '
        Me.rbnXBsfPatC.AutoSize = True
        Me.rbnXBsfPatC.Location = New System.Drawing.Point(15, 66)
        Me.rbnXBsfPatC.Name = "rbnXBsfPatC"
        Me.rbnXBsfPatC.Size = New System.Drawing.Size(50, 16)
        Me.rbnXBsfPatC.TabIndex = 3
        Me.rbnXBsfPatC.TabStop = True
        Me.rbnXBsfPatC.Text = "Pat.C"
        Me.rbnXBsfPatC.UseVisualStyleBackColor = True
        '
        'rbnXBsfPatA
        '
        Me.rbnXBsfPatA.AutoSize = True
        Me.rbnXBsfPatA.Location = New System.Drawing.Point(15, 30)
        Me.rbnXBsfPatA.Name = "rbnXBsfPatA"
        Me.rbnXBsfPatA.Size = New System.Drawing.Size(50, 16)
        Me.rbnXBsfPatA.TabIndex = 1
        Me.rbnXBsfPatA.TabStop = True
        Me.rbnXBsfPatA.Text = "Pat.A"
        Me.rbnXBsfPatA.UseVisualStyleBackColor = True
        '
        'rbnXBsfPatB
        '
        Me.rbnXBsfPatB.AutoSize = True
        Me.rbnXBsfPatB.Location = New System.Drawing.Point(15, 48)
        Me.rbnXBsfPatB.Name = "rbnXBsfPatB"
        Me.rbnXBsfPatB.Size = New System.Drawing.Size(50, 16)
        Me.rbnXBsfPatB.TabIndex = 2
        Me.rbnXBsfPatB.TabStop = True
        Me.rbnXBsfPatB.Text = "Pat.B"
        Me.rbnXBsfPatB.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Controls.Add(Me.GroupBox9)
        Me.GroupBox7.Controls.Add(Me.GroupBox10)
        Me.GroupBox7.Controls.Add(Me.cbxBlueCorr)
        Me.GroupBox7.Location = New System.Drawing.Point(210, 201)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(179, 134)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "補正機能"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox8.Controls.Add(Me.rbnWbOff)
        Me.GroupBox8.Controls.Add(Me.rbnWbOn)
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(159, 31)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        '
        'rbnWbOff
        '
        Me.rbnWbOff.AutoSize = True
        Me.rbnWbOff.Location = New System.Drawing.Point(65, 11)
        Me.rbnWbOff.Name = "rbnWbOff"
        Me.rbnWbOff.Size = New System.Drawing.Size(45, 16)
        Me.rbnWbOff.TabIndex = 0
        Me.rbnWbOff.TabStop = True
        Me.rbnWbOff.Text = "OFF"
        Me.rbnWbOff.UseVisualStyleBackColor = True
        '
        'rbnWbOn
        '
        Me.rbnWbOn.AutoSize = True
        Me.rbnWbOn.Location = New System.Drawing.Point(114, 11)
        Me.rbnWbOn.Name = "rbnWbOn"
        Me.rbnWbOn.Size = New System.Drawing.Size(39, 16)
        Me.rbnWbOn.TabIndex = 1
        Me.rbnWbOn.TabStop = True
        Me.rbnWbOn.Text = "ON"
        Me.rbnWbOn.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(5, 13)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 12)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "白合わせ"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox9.Controls.Add(Me.rbnThfbOn)
        Me.GroupBox9.Controls.Add(Me.rbnThfbOff)
        Me.GroupBox9.Controls.Add(Me.Label14)
        Me.GroupBox9.Location = New System.Drawing.Point(10, 41)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(159, 31)
        Me.GroupBox9.TabIndex = 9
        Me.GroupBox9.TabStop = False
        '
        'rbnThfbOn
        '
        Me.rbnThfbOn.AutoSize = True
        Me.rbnThfbOn.Location = New System.Drawing.Point(114, 11)
        Me.rbnThfbOn.Name = "rbnThfbOn"
        Me.rbnThfbOn.Size = New System.Drawing.Size(39, 16)
        Me.rbnThfbOn.TabIndex = 12
        Me.rbnThfbOn.TabStop = True
        Me.rbnThfbOn.Text = "ON"
        Me.rbnThfbOn.UseVisualStyleBackColor = True
        '
        'rbnThfbOff
        '
        Me.rbnThfbOff.AutoSize = True
        Me.rbnThfbOff.Location = New System.Drawing.Point(65, 11)
        Me.rbnThfbOff.Name = "rbnThfbOff"
        Me.rbnThfbOff.Size = New System.Drawing.Size(45, 16)
        Me.rbnThfbOff.TabIndex = 11
        Me.rbnThfbOff.TabStop = True
        Me.rbnThfbOff.Text = "OFF"
        Me.rbnThfbOff.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "温度補正"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label15)
        Me.GroupBox10.Controls.Add(Me.rbnPdfbOn)
        Me.GroupBox10.Controls.Add(Me.rbnPdfbOff)
        Me.GroupBox10.Location = New System.Drawing.Point(10, 70)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(159, 31)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(5, 13)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 12)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "輝度補正"
        '
        'rbnPdfbOn
        '
        Me.rbnPdfbOn.AutoSize = True
        Me.rbnPdfbOn.Location = New System.Drawing.Point(114, 11)
        Me.rbnPdfbOn.Name = "rbnPdfbOn"
        Me.rbnPdfbOn.Size = New System.Drawing.Size(39, 16)
        Me.rbnPdfbOn.TabIndex = 15
        Me.rbnPdfbOn.TabStop = True
        Me.rbnPdfbOn.Text = "ON"
        Me.rbnPdfbOn.UseVisualStyleBackColor = True
        '
        'rbnPdfbOff
        '
        Me.rbnPdfbOff.AutoSize = True
        Me.rbnPdfbOff.Location = New System.Drawing.Point(65, 11)
        Me.rbnPdfbOff.Name = "rbnPdfbOff"
        Me.rbnPdfbOff.Size = New System.Drawing.Size(45, 16)
        Me.rbnPdfbOff.TabIndex = 14
        Me.rbnPdfbOff.TabStop = True
        Me.rbnPdfbOff.Text = "OFF"
        Me.rbnPdfbOff.UseVisualStyleBackColor = True
        '
        'cbxBlueCorr
        '
        Me.cbxBlueCorr.AutoSize = True
        Me.cbxBlueCorr.Location = New System.Drawing.Point(17, 112)
        Me.cbxBlueCorr.Name = "cbxBlueCorr"
        Me.cbxBlueCorr.Size = New System.Drawing.Size(80, 16)
        Me.cbxBlueCorr.TabIndex = 9
        Me.cbxBlueCorr.Text = "単色B補正"
        Me.cbxBlueCorr.UseVisualStyleBackColor = True
        '
        'tbxLimitThsd
        '
        Me.tbxLimitThsd.Location = New System.Drawing.Point(64, 50)
        Me.tbxLimitThsd.Name = "tbxLimitThsd"
        Me.tbxLimitThsd.Size = New System.Drawing.Size(72, 19)
        Me.tbxLimitThsd.TabIndex = 9
        Me.tbxLimitThsd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(15, 53)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(35, 12)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "閾値L"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(136, 53)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 12)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "/ 255"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.cbxPLCM)
        Me.GroupBox11.Controls.Add(Me.Label18)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.tbxLimitThsd)
        Me.GroupBox11.Location = New System.Drawing.Point(210, 341)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(179, 77)
        Me.GroupBox11.TabIndex = 20
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "電力リミット (PLCM)"
        '
        'cbxPLCM
        '
        Me.cbxPLCM.AutoSize = True
        Me.cbxPLCM.Location = New System.Drawing.Point(17, 23)
        Me.cbxPLCM.Name = "cbxPLCM"
        Me.cbxPLCM.Size = New System.Drawing.Size(64, 16)
        Me.cbxPLCM.TabIndex = 18
        Me.cbxPLCM.Text = "機能ON"
        Me.cbxPLCM.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label19)
        Me.GroupBox12.Controls.Add(Me.rbnFreq120Hz)
        Me.GroupBox12.Controls.Add(Me.cbxFreqSw)
        Me.GroupBox12.Controls.Add(Me.rbnFreq480Hz)
        Me.GroupBox12.Controls.Add(Me.Label16)
        Me.GroupBox12.Controls.Add(Me.Label17)
        Me.GroupBox12.Controls.Add(Me.tbxFreqThsd)
        Me.GroupBox12.Location = New System.Drawing.Point(210, 424)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(179, 103)
        Me.GroupBox12.TabIndex = 21
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "周波数切替"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(15, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 12)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "周波数"
        '
        'rbnFreq120Hz
        '
        Me.rbnFreq120Hz.AutoSize = True
        Me.rbnFreq120Hz.Location = New System.Drawing.Point(64, 18)
        Me.rbnFreq120Hz.Name = "rbnFreq120Hz"
        Me.rbnFreq120Hz.Size = New System.Drawing.Size(54, 16)
        Me.rbnFreq120Hz.TabIndex = 11
        Me.rbnFreq120Hz.TabStop = True
        Me.rbnFreq120Hz.Text = "120Hz"
        Me.rbnFreq120Hz.UseVisualStyleBackColor = True
        '
        'cbxFreqSw
        '
        Me.cbxFreqSw.AutoSize = True
        Me.cbxFreqSw.Location = New System.Drawing.Point(17, 50)
        Me.cbxFreqSw.Name = "cbxFreqSw"
        Me.cbxFreqSw.Size = New System.Drawing.Size(72, 16)
        Me.cbxFreqSw.TabIndex = 18
        Me.cbxFreqSw.Text = "自動切換"
        Me.cbxFreqSw.UseVisualStyleBackColor = True
        '
        'rbnFreq480Hz
        '
        Me.rbnFreq480Hz.AutoSize = True
        Me.rbnFreq480Hz.Location = New System.Drawing.Point(124, 18)
        Me.rbnFreq480Hz.Name = "rbnFreq480Hz"
        Me.rbnFreq480Hz.Size = New System.Drawing.Size(54, 16)
        Me.rbnFreq480Hz.TabIndex = 12
        Me.rbnFreq480Hz.TabStop = True
        Me.rbnFreq480Hz.Text = "480Hz"
        Me.rbnFreq480Hz.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(136, 75)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 12)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "/ 31"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(15, 75)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 12)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "閾値F"
        '
        'tbxFreqThsd
        '
        Me.tbxFreqThsd.Location = New System.Drawing.Point(64, 72)
        Me.tbxFreqThsd.Name = "tbxFreqThsd"
        Me.tbxFreqThsd.Size = New System.Drawing.Size(72, 19)
        Me.tbxFreqThsd.TabIndex = 9
        Me.tbxFreqThsd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnLEDInit
        '
        Me.btnLEDInit.Location = New System.Drawing.Point(37, 13)
        Me.btnLEDInit.Name = "btnLEDInit"
        Me.btnLEDInit.Size = New System.Drawing.Size(58, 37)
        Me.btnLEDInit.TabIndex = 22
        Me.btnLEDInit.Text = "Initialize"
        Me.btnLEDInit.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label31)
        Me.GroupBox13.Controls.Add(Me.Label32)
        Me.GroupBox13.Controls.Add(Me.tbxLHDRamp)
        Me.GroupBox13.Controls.Add(Me.Label29)
        Me.GroupBox13.Controls.Add(Me.Label30)
        Me.GroupBox13.Controls.Add(Me.tbxLHDRth)
        Me.GroupBox13.Location = New System.Drawing.Point(210, 545)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(179, 71)
        Me.GroupBox13.TabIndex = 21
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "LHDR"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(136, 21)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(37, 12)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "(0-15)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(15, 21)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 12)
        Me.Label32.TabIndex = 19
        Me.Label32.Text = "Amp_D"
        '
        'tbxLHDRamp
        '
        Me.tbxLHDRamp.Location = New System.Drawing.Point(64, 18)
        Me.tbxLHDRamp.Name = "tbxLHDRamp"
        Me.tbxLHDRamp.Size = New System.Drawing.Size(72, 19)
        Me.tbxLHDRamp.TabIndex = 18
        Me.tbxLHDRamp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(136, 46)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(37, 12)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "(0-15)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(15, 46)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(44, 12)
        Me.Label30.TabIndex = 10
        Me.Label30.Text = "PWM_th"
        '
        'tbxLHDRth
        '
        Me.tbxLHDRth.Location = New System.Drawing.Point(64, 43)
        Me.tbxLHDRth.Name = "tbxLHDRth"
        Me.tbxLHDRth.Size = New System.Drawing.Size(72, 19)
        Me.tbxLHDRth.TabIndex = 9
        Me.tbxLHDRth.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmLedCtrl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 625)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.btnLEDInit)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnLEDUpdate)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLedCtrl"
        Me.Text = "LED Control"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nudDcB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDcG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDcR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.nudFSDFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPosX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPosY, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbxR As System.Windows.Forms.CheckBox
    Friend WithEvents cbxG As System.Windows.Forms.CheckBox
    Friend WithEvents cbxB As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbxPwmFFF As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnSetArea As System.Windows.Forms.RadioButton
    Friend WithEvents rbnOneArea As System.Windows.Forms.RadioButton
    Friend WithEvents rbnAllArea As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnLEDUpdate As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbxGsB As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbxGsG As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbxGsR As System.Windows.Forms.TextBox
    Friend WithEvents nudPosX As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPosY As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDcR As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnXBsfPatB As System.Windows.Forms.RadioButton
    Friend WithEvents rbnXBsfPatA As System.Windows.Forms.RadioButton
    Friend WithEvents rbnXBsfOff As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnYBsfOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbnYBsfPatC As System.Windows.Forms.RadioButton
    Friend WithEvents rbnYBsfPatA As System.Windows.Forms.RadioButton
    Friend WithEvents rbnYBsfPatB As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnXBsfPatC As System.Windows.Forms.RadioButton
    Friend WithEvents rbnA3C As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents rbnWbOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbnWbOn As System.Windows.Forms.RadioButton
    Friend WithEvents cbxBlueCorr As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents rbnPdfbOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbnPdfbOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents rbnThfbOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbnThfbOn As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents tbxLimitThsd As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tbxFreqThsd As System.Windows.Forms.TextBox
    Friend WithEvents cbxFreqSw As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents rbnFreq120Hz As System.Windows.Forms.RadioButton
    Friend WithEvents rbnFreq480Hz As System.Windows.Forms.RadioButton
    Friend WithEvents rbnSetUnit As System.Windows.Forms.RadioButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents nudDcB As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudDcG As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tbxBSFStep As System.Windows.Forms.TextBox
    Friend WithEvents cbxBSFmode As System.Windows.Forms.CheckBox
    Friend WithEvents cbxPLCM As System.Windows.Forms.CheckBox
    Friend WithEvents btnLEDInit As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents tbxBSFItvl As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents tbxLHDRth As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents tbxLHDRamp As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents nudFSDFreq As System.Windows.Forms.NumericUpDown
    Friend WithEvents rbnFSD As System.Windows.Forms.RadioButton
End Class
