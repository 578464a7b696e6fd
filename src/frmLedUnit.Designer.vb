<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLedUnit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLedUnit))
        Me.nudRowQty = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nudColQty = New System.Windows.Forms.NumericUpDown()
        Me.btnWriteEeprom = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nudUseRow = New System.Windows.Forms.NumericUpDown()
        Me.nudUseCol = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.nudR = New System.Windows.Forms.NumericUpDown()
        Me.nudG = New System.Windows.Forms.NumericUpDown()
        Me.nudB = New System.Windows.Forms.NumericUpDown()
        Me.btnFpgaLucRamRead = New System.Windows.Forms.Button()
        CType(Me.nudRowQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudColQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUseRow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUseCol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nudRowQty
        '
        Me.nudRowQty.Location = New System.Drawing.Point(89, 10)
        Me.nudRowQty.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.nudRowQty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudRowQty.Name = "nudRowQty"
        Me.nudRowQty.Size = New System.Drawing.Size(42, 19)
        Me.nudRowQty.TabIndex = 23
        Me.nudRowQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudRowQty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 18)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "基板 - 行数"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(12, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 18)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "基板 - 列数"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudColQty
        '
        Me.nudColQty.Location = New System.Drawing.Point(89, 28)
        Me.nudColQty.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nudColQty.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudColQty.Name = "nudColQty"
        Me.nudColQty.Size = New System.Drawing.Size(42, 19)
        Me.nudColQty.TabIndex = 26
        Me.nudColQty.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudColQty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnWriteEeprom
        '
        Me.btnWriteEeprom.Location = New System.Drawing.Point(521, 9)
        Me.btnWriteEeprom.Name = "btnWriteEeprom"
        Me.btnWriteEeprom.Size = New System.Drawing.Size(66, 40)
        Me.btnWriteEeprom.TabIndex = 27
        Me.btnWriteEeprom.Text = "EEPROM書き込み"
        Me.btnWriteEeprom.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(151, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 18)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "補正 - 基板行"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(151, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 18)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "補正 - 基板列"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudUseRow
        '
        Me.nudUseRow.Location = New System.Drawing.Point(238, 10)
        Me.nudUseRow.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.nudUseRow.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudUseRow.Name = "nudUseRow"
        Me.nudUseRow.Size = New System.Drawing.Size(42, 19)
        Me.nudUseRow.TabIndex = 30
        Me.nudUseRow.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudUseRow.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudUseCol
        '
        Me.nudUseCol.Location = New System.Drawing.Point(238, 28)
        Me.nudUseCol.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.nudUseCol.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudUseCol.Name = "nudUseCol"
        Me.nudUseCol.Size = New System.Drawing.Size(42, 19)
        Me.nudUseCol.TabIndex = 31
        Me.nudUseCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudUseCol.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(299, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 18)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "補正R"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.ForeColor = System.Drawing.Color.Green
        Me.Label6.Location = New System.Drawing.Point(299, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 18)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "補正G"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(299, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 18)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "補正B"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudR
        '
        Me.nudR.Location = New System.Drawing.Point(359, 9)
        Me.nudR.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudR.Name = "nudR"
        Me.nudR.Size = New System.Drawing.Size(42, 19)
        Me.nudR.TabIndex = 35
        Me.nudR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudR.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudG
        '
        Me.nudG.Location = New System.Drawing.Point(359, 27)
        Me.nudG.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudG.Name = "nudG"
        Me.nudG.Size = New System.Drawing.Size(42, 19)
        Me.nudG.TabIndex = 36
        Me.nudG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudG.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudB
        '
        Me.nudB.Location = New System.Drawing.Point(359, 45)
        Me.nudB.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudB.Name = "nudB"
        Me.nudB.Size = New System.Drawing.Size(42, 19)
        Me.nudB.TabIndex = 37
        Me.nudB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudB.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnFpgaLucRamRead
        '
        Me.btnFpgaLucRamRead.Location = New System.Drawing.Point(431, 10)
        Me.btnFpgaLucRamRead.Name = "btnFpgaLucRamRead"
        Me.btnFpgaLucRamRead.Size = New System.Drawing.Size(66, 40)
        Me.btnFpgaLucRamRead.TabIndex = 38
        Me.btnFpgaLucRamRead.Text = "内部RAM Read"
        Me.btnFpgaLucRamRead.UseVisualStyleBackColor = True
        '
        'frmLedUnit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(599, 441)
        Me.Controls.Add(Me.btnFpgaLucRamRead)
        Me.Controls.Add(Me.nudB)
        Me.Controls.Add(Me.nudG)
        Me.Controls.Add(Me.nudR)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.nudUseCol)
        Me.Controls.Add(Me.nudUseRow)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnWriteEeprom)
        Me.Controls.Add(Me.nudColQty)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.nudRowQty)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLedUnit"
        Me.Text = "LED Unit Correction"
        CType(Me.nudRowQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudColQty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUseRow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUseCol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents nudRowQty As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nudColQty As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnWriteEeprom As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nudUseRow As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudUseCol As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents nudR As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudG As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudB As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnFpgaLucRamRead As System.Windows.Forms.Button
End Class
