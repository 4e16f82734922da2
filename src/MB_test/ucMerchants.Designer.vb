Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMerchants
  Inherits System.Windows.Forms.UserControl

  'UserControl 重写 Dispose，以清理组件列表。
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

  'Windows 窗体设计器所必需的
  Private components As System.ComponentModel.IContainer

  '注意: 以下过程是 Windows 窗体设计器所必需的
  '可以使用 Windows 窗体设计器修改它。
  '不要使用代码编辑器修改它。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMerchants))
    Me.lblTroopsFed = New System.Windows.Forms.Label()
    Me.numArmorThreshold = New System.Windows.Forms.NumericUpDown()
    Me.lblFoodInterval = New System.Windows.Forms.Label()
    Me.numGoodsThreshold = New System.Windows.Forms.NumericUpDown()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.numArmorMax = New System.Windows.Forms.NumericUpDown()
    Me.numGoodsMax = New System.Windows.Forms.NumericUpDown()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.numArmorMin = New System.Windows.Forms.NumericUpDown()
    Me.numGoodsMin = New System.Windows.Forms.NumericUpDown()
    Me.numHorseMin = New System.Windows.Forms.NumericUpDown()
    Me.numWeaponsMin = New System.Windows.Forms.NumericUpDown()
    Me.numHorseMax = New System.Windows.Forms.NumericUpDown()
    Me.numWeaponsMax = New System.Windows.Forms.NumericUpDown()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.numHorseThreshold = New System.Windows.Forms.NumericUpDown()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.numWeaponsThreshold = New System.Windows.Forms.NumericUpDown()
    Me.Label12 = New System.Windows.Forms.Label()
    CType(Me.numArmorThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numGoodsThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numArmorMax, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numGoodsMax, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numArmorMin, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numGoodsMin, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numHorseMin, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numWeaponsMin, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numHorseMax, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numWeaponsMax, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numHorseThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.numWeaponsThreshold, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'lblTroopsFed
    '
    Me.lblTroopsFed.AutoSize = True
    Me.lblTroopsFed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblTroopsFed.Location = New System.Drawing.Point(261, 237)
    Me.lblTroopsFed.Name = "lblTroopsFed"
    Me.lblTroopsFed.Size = New System.Drawing.Size(300, 16)
    Me.lblTroopsFed.TabIndex = 16
    Me.lblTroopsFed.Text = "防具商人（默认：1000，250／500）"
    '
    'numArmorThreshold
    '
    Me.numArmorThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.numArmorThreshold.Location = New System.Drawing.Point(17, 235)
    Me.numArmorThreshold.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
    Me.numArmorThreshold.Name = "numArmorThreshold"
    Me.numArmorThreshold.Size = New System.Drawing.Size(63, 23)
    Me.numArmorThreshold.TabIndex = 3
    '
    'lblFoodInterval
    '
    Me.lblFoodInterval.AutoSize = True
    Me.lblFoodInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblFoodInterval.Location = New System.Drawing.Point(261, 208)
    Me.lblFoodInterval.Name = "lblFoodInterval"
    Me.lblFoodInterval.Size = New System.Drawing.Size(313, 16)
    Me.lblFoodInterval.TabIndex = 14
    Me.lblFoodInterval.Text = "杂货商人（默认：1500，500／1000）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    '
    'numGoodsThreshold
    '
    Me.numGoodsThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.numGoodsThreshold.Location = New System.Drawing.Point(17, 206)
    Me.numGoodsThreshold.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
    Me.numGoodsThreshold.Name = "numGoodsThreshold"
    Me.numGoodsThreshold.Size = New System.Drawing.Size(63, 23)
    Me.numGoodsThreshold.TabIndex = 0
    '
    'Label1
    '
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(3, 170)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(90, 33)
    Me.Label1.TabIndex = 17
    Me.Label1.Text = "增加资金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "的门槛"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label2
    '
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(179, 170)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(90, 33)
    Me.Label2.TabIndex = 20
    Me.Label2.Text = "最多增加"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'numArmorMax
    '
    Me.numArmorMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.numArmorMax.Location = New System.Drawing.Point(192, 235)
    Me.numArmorMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
    Me.numArmorMax.Name = "numArmorMax"
    Me.numArmorMax.Size = New System.Drawing.Size(63, 23)
    Me.numArmorMax.TabIndex = 5
    '
    'numGoodsMax
    '
    Me.numGoodsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.numGoodsMax.Location = New System.Drawing.Point(192, 206)
    Me.numGoodsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
    Me.numGoodsMax.Name = "numGoodsMax"
    Me.numGoodsMax.Size = New System.Drawing.Size(63, 23)
    Me.numGoodsMax.TabIndex = 2
    '
    'Label3
    '
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(98, 170)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(90, 33)
    Me.Label3.TabIndex = 23
    Me.Label3.Text = "最少增加"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'numArmorMin
    '
    Me.numArmorMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.numArmorMin.Location = New System.Drawing.Point(113, 235)
    Me.numArmorMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
    Me.numArmorMin.Name = "numArmorMin"
    Me.numArmorMin.Size = New System.Drawing.Size(63, 23)
    Me.numArmorMin.TabIndex = 4
    '
    'numGoodsMin
    '
    Me.numGoodsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.numGoodsMin.Location = New System.Drawing.Point(113, 206)
    Me.numGoodsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
    Me.numGoodsMin.Name = "numGoodsMin"
    Me.numGoodsMin.Size = New System.Drawing.Size(63, 23)
    Me.numGoodsMin.TabIndex = 1
    '
    'numHorseMin
    '
    Me.numHorseMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.numHorseMin.Location = New System.Drawing.Point(113, 293)
    Me.numHorseMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
    Me.numHorseMin.Name = "numHorseMin"
    Me.numHorseMin.Size = New System.Drawing.Size(63, 23)
    Me.numHorseMin.TabIndex = 10
    '
    'numWeaponsMin
    '
    Me.numWeaponsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.numWeaponsMin.Location = New System.Drawing.Point(113, 264)
    Me.numWeaponsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
    Me.numWeaponsMin.Name = "numWeaponsMin"
    Me.numWeaponsMin.Size = New System.Drawing.Size(63, 23)
    Me.numWeaponsMin.TabIndex = 7
    '
    'numHorseMax
    '
    Me.numHorseMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.numHorseMax.Location = New System.Drawing.Point(192, 293)
    Me.numHorseMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
    Me.numHorseMax.Name = "numHorseMax"
    Me.numHorseMax.Size = New System.Drawing.Size(63, 23)
    Me.numHorseMax.TabIndex = 11
    '
    'numWeaponsMax
    '
    Me.numWeaponsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.numWeaponsMax.Location = New System.Drawing.Point(192, 264)
    Me.numWeaponsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
    Me.numWeaponsMax.Name = "numWeaponsMax"
    Me.numWeaponsMax.Size = New System.Drawing.Size(63, 23)
    Me.numWeaponsMax.TabIndex = 8
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label4.Location = New System.Drawing.Point(261, 295)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(293, 16)
    Me.Label4.TabIndex = 27
    Me.Label4.Text = "马匹商人（默认：600，250／500）"
    '
    'numHorseThreshold
    '
    Me.numHorseThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.numHorseThreshold.Location = New System.Drawing.Point(17, 293)
    Me.numHorseThreshold.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
    Me.numHorseThreshold.Name = "numHorseThreshold"
    Me.numHorseThreshold.Size = New System.Drawing.Size(63, 23)
    Me.numHorseThreshold.TabIndex = 9
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label5.Location = New System.Drawing.Point(261, 266)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(325, 16)
    Me.Label5.TabIndex = 25
    Me.Label5.Text = "武器商人（默认：1000，250／500）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    '
    'numWeaponsThreshold
    '
    Me.numWeaponsThreshold.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.numWeaponsThreshold.Location = New System.Drawing.Point(17, 264)
    Me.numWeaponsThreshold.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
    Me.numWeaponsThreshold.Name = "numWeaponsThreshold"
    Me.numWeaponsThreshold.Size = New System.Drawing.Size(63, 23)
    Me.numWeaponsThreshold.TabIndex = 6
    '
    'Label12
    '
    Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label12.Location = New System.Drawing.Point(17, 11)
    Me.Label12.Name = "Label12"
    Me.Label12.Size = New System.Drawing.Size(573, 139)
    Me.Label12.TabIndex = 32
    Me.Label12.Text = resources.GetString("Label12.Text")
    Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'ucMerchants
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Controls.Add(Me.Label12)
    Me.Controls.Add(Me.numHorseMin)
    Me.Controls.Add(Me.numWeaponsMin)
    Me.Controls.Add(Me.numHorseMax)
    Me.Controls.Add(Me.numWeaponsMax)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.numHorseThreshold)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.numWeaponsThreshold)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.numArmorMin)
    Me.Controls.Add(Me.numGoodsMin)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.numArmorMax)
    Me.Controls.Add(Me.numGoodsMax)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.lblTroopsFed)
    Me.Controls.Add(Me.numArmorThreshold)
    Me.Controls.Add(Me.lblFoodInterval)
    Me.Controls.Add(Me.numGoodsThreshold)
    Me.Name = "ucMerchants"
    Me.Size = New System.Drawing.Size(607, 467)
    CType(Me.numArmorThreshold, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numGoodsThreshold, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numArmorMax, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numGoodsMax, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numArmorMin, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numGoodsMin, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numHorseMin, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numWeaponsMin, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numHorseMax, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numWeaponsMax, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numHorseThreshold, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.numWeaponsThreshold, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents lblTroopsFed As System.Windows.Forms.Label
  Friend WithEvents numArmorThreshold As System.Windows.Forms.NumericUpDown
  Friend WithEvents lblFoodInterval As System.Windows.Forms.Label
  Friend WithEvents numGoodsThreshold As System.Windows.Forms.NumericUpDown
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents numArmorMax As System.Windows.Forms.NumericUpDown
  Friend WithEvents numGoodsMax As System.Windows.Forms.NumericUpDown
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents numArmorMin As System.Windows.Forms.NumericUpDown
  Friend WithEvents numGoodsMin As System.Windows.Forms.NumericUpDown
  Friend WithEvents numHorseMin As System.Windows.Forms.NumericUpDown
  Friend WithEvents numWeaponsMin As System.Windows.Forms.NumericUpDown
  Friend WithEvents numHorseMax As System.Windows.Forms.NumericUpDown
  Friend WithEvents numWeaponsMax As System.Windows.Forms.NumericUpDown
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents numHorseThreshold As System.Windows.Forms.NumericUpDown
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents numWeaponsThreshold As System.Windows.Forms.NumericUpDown
  Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
End Namespace
