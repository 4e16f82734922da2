Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFiefIncome
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucFiefIncome))
        Me.numBaseIncomeTown = New System.Windows.Forms.NumericUpDown()
        Me.lblFoodInterval = New System.Windows.Forms.Label()
        Me.numBaseIncomeVillage = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numDivider = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numProsperity = New System.Windows.Forms.NumericUpDown()
        Me.lblVillageIncome = New System.Windows.Forms.Label()
        Me.lblTownIncome = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numBaseIncomeCastle = New System.Windows.Forms.NumericUpDown()
        Me.lblCastleIncome = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numDividerCalc = New System.Windows.Forms.NumericUpDown()
        Me.numAdditionCalc = New System.Windows.Forms.NumericUpDown()
        CType(Me.numBaseIncomeTown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBaseIncomeVillage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numProsperity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBaseIncomeCastle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDividerCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAdditionCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numBaseIncomeTown
        '
        Me.numBaseIncomeTown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBaseIncomeTown.Location = New System.Drawing.Point(18, 113)
        Me.numBaseIncomeTown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBaseIncomeTown.Name = "numBaseIncomeTown"
        Me.numBaseIncomeTown.Size = New System.Drawing.Size(63, 23)
        Me.numBaseIncomeTown.TabIndex = 1
        '
        'lblFoodInterval
        '
        Me.lblFoodInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoodInterval.Location = New System.Drawing.Point(87, 69)
        Me.lblFoodInterval.Name = "lblFoodInterval"
        Me.lblFoodInterval.Size = New System.Drawing.Size(515, 36)
        Me.lblFoodInterval.TabIndex = 14
        Me.lblFoodInterval.Text = "Base income for villages (Default is 1200).  This is the starting amount before a" & _
            "ny other calculations are completed."
        '
        'numBaseIncomeVillage
        '
        Me.numBaseIncomeVillage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBaseIncomeVillage.Location = New System.Drawing.Point(18, 69)
        Me.numBaseIncomeVillage.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBaseIncomeVillage.Name = "numBaseIncomeVillage"
        Me.numBaseIncomeVillage.Size = New System.Drawing.Size(63, 23)
        Me.numBaseIncomeVillage.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(87, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(515, 36)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Base income for towns (Default is 2400).  This is the starting amount before any " & _
            "other calculations are completed."
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(87, 229)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(515, 54)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'numDivider
        '
        Me.numDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDivider.Location = New System.Drawing.Point(18, 229)
        Me.numDivider.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numDivider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDivider.Name = "numDivider"
        Me.numDivider.Size = New System.Drawing.Size(63, 23)
        Me.numDivider.TabIndex = 3
        Me.numDivider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(87, 358)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Village Rents:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(94, 382)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Town Rents:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(15, 327)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(395, 20)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Estimated rent income for a fief at prosperity level"
        '
        'numProsperity
        '
        Me.numProsperity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numProsperity.Location = New System.Drawing.Point(369, 327)
        Me.numProsperity.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numProsperity.Name = "numProsperity"
        Me.numProsperity.Size = New System.Drawing.Size(41, 20)
        Me.numProsperity.TabIndex = 4
        Me.numProsperity.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'lblVillageIncome
        '
        Me.lblVillageIncome.AutoSize = True
        Me.lblVillageIncome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVillageIncome.Location = New System.Drawing.Point(170, 358)
        Me.lblVillageIncome.Name = "lblVillageIncome"
        Me.lblVillageIncome.Size = New System.Drawing.Size(73, 13)
        Me.lblVillageIncome.TabIndex = 25
        Me.lblVillageIncome.Text = "XXX denars"
        '
        'lblTownIncome
        '
        Me.lblTownIncome.AutoSize = True
        Me.lblTownIncome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTownIncome.Location = New System.Drawing.Point(170, 382)
        Me.lblTownIncome.Name = "lblTownIncome"
        Me.lblTownIncome.Size = New System.Drawing.Size(73, 13)
        Me.lblTownIncome.TabIndex = 26
        Me.lblTownIncome.Text = "XXX denars"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(17, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(573, 45)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(431, 327)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 111)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "Prosperity can be between 0 - 100:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0 - 19: Very Poor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "20-39: Poor" & Global.Microsoft.VisualBasic.ChrW(13) & _
            Global.Microsoft.VisualBasic.ChrW(10) & "40-59: Average" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "60-79: Rich" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "80-100: Very Rich"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(87, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(515, 36)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Base income for castles (Default is 1200).  This is the starting amount before an" & _
            "y other calculations are completed."
        '
        'numBaseIncomeCastle
        '
        Me.numBaseIncomeCastle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBaseIncomeCastle.Location = New System.Drawing.Point(18, 158)
        Me.numBaseIncomeCastle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBaseIncomeCastle.Name = "numBaseIncomeCastle"
        Me.numBaseIncomeCastle.Size = New System.Drawing.Size(63, 23)
        Me.numBaseIncomeCastle.TabIndex = 2
        '
        'lblCastleIncome
        '
        Me.lblCastleIncome.AutoSize = True
        Me.lblCastleIncome.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCastleIncome.Location = New System.Drawing.Point(170, 406)
        Me.lblCastleIncome.Name = "lblCastleIncome"
        Me.lblCastleIncome.Size = New System.Drawing.Size(73, 13)
        Me.lblCastleIncome.TabIndex = 34
        Me.lblCastleIncome.Text = "XXX denars"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(86, 406)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Castle Rents:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numDividerCalc
        '
        Me.numDividerCalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDividerCalc.Location = New System.Drawing.Point(555, 435)
        Me.numDividerCalc.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numDividerCalc.Name = "numDividerCalc"
        Me.numDividerCalc.Size = New System.Drawing.Size(41, 20)
        Me.numDividerCalc.TabIndex = 35
        Me.numDividerCalc.TabStop = False
        Me.numDividerCalc.Value = New Decimal(New Integer() {120, 0, 0, 0})
        Me.numDividerCalc.Visible = False
        '
        'numAdditionCalc
        '
        Me.numAdditionCalc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAdditionCalc.Location = New System.Drawing.Point(555, 409)
        Me.numAdditionCalc.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numAdditionCalc.Name = "numAdditionCalc"
        Me.numAdditionCalc.Size = New System.Drawing.Size(41, 20)
        Me.numAdditionCalc.TabIndex = 36
        Me.numAdditionCalc.TabStop = False
        Me.numAdditionCalc.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numAdditionCalc.Visible = False
        '
        'ucFiefIncome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numAdditionCalc)
        Me.Controls.Add(Me.numDividerCalc)
        Me.Controls.Add(Me.lblCastleIncome)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numBaseIncomeCastle)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblTownIncome)
        Me.Controls.Add(Me.lblVillageIncome)
        Me.Controls.Add(Me.numProsperity)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numDivider)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numBaseIncomeTown)
        Me.Controls.Add(Me.lblFoodInterval)
        Me.Controls.Add(Me.numBaseIncomeVillage)
        Me.Name = "ucFiefIncome"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numBaseIncomeTown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBaseIncomeVillage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numProsperity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBaseIncomeCastle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDividerCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAdditionCalc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numBaseIncomeTown As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFoodInterval As System.Windows.Forms.Label
    Friend WithEvents numBaseIncomeVillage As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numProsperity As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblVillageIncome As System.Windows.Forms.Label
    Friend WithEvents lblTownIncome As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numBaseIncomeCastle As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCastleIncome As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numDividerCalc As System.Windows.Forms.NumericUpDown
    Friend WithEvents numAdditionCalc As System.Windows.Forms.NumericUpDown

End Class
End Namespace
