<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPdThLimitSetting
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPdThLimitSetting))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.nudPdOpen = New System.Windows.Forms.NumericUpDown
        Me.nudPdShrt = New System.Windows.Forms.NumericUpDown
        Me.nudThOpen = New System.Windows.Forms.NumericUpDown
        Me.nudThShort = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        CType(Me.nudPdOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPdShrt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudThOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudThShort, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(191, 166)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(79, 27)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(105, 166)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(80, 27)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'nudPdOpen
        '
        Me.nudPdOpen.Location = New System.Drawing.Point(149, 23)
        Me.nudPdOpen.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudPdOpen.Name = "nudPdOpen"
        Me.nudPdOpen.Size = New System.Drawing.Size(46, 19)
        Me.nudPdOpen.TabIndex = 7
        '
        'nudPdShrt
        '
        Me.nudPdShrt.Location = New System.Drawing.Point(149, 48)
        Me.nudPdShrt.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudPdShrt.Name = "nudPdShrt"
        Me.nudPdShrt.Size = New System.Drawing.Size(46, 19)
        Me.nudPdShrt.TabIndex = 8
        '
        'nudThOpen
        '
        Me.nudThOpen.Location = New System.Drawing.Point(149, 73)
        Me.nudThOpen.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudThOpen.Name = "nudThOpen"
        Me.nudThOpen.Size = New System.Drawing.Size(46, 19)
        Me.nudThOpen.TabIndex = 9
        '
        'nudThShort
        '
        Me.nudThShort.Location = New System.Drawing.Point(149, 98)
        Me.nudThShort.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudThShort.Name = "nudThShort"
        Me.nudThShort.Size = New System.Drawing.Size(46, 19)
        Me.nudThShort.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 12)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "PDオープン"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 12)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "PDオープン or ショート"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 12)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "THオープン"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(24, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 12)
        Me.Label4.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(24, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 12)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "THショート"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(201, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 12)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "以下ならエラー"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(201, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 12)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "以下ならエラー"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(201, 75)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 12)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "以上ならエラー"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(201, 100)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 12)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "以下ならエラー"
        '
        'frmPdThLimitSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 220)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nudThShort)
        Me.Controls.Add(Me.nudThOpen)
        Me.Controls.Add(Me.nudPdShrt)
        Me.Controls.Add(Me.nudPdOpen)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPdThLimitSetting"
        Me.Text = "エラー閾値設定"
        CType(Me.nudPdOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPdShrt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudThOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudThShort, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents nudPdOpen As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPdShrt As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudThOpen As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudThShort As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
