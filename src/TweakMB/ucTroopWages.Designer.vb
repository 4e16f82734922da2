Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTroopWages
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucTroopWages))
        Me.grpPrisoners = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numReductionPerLeadership = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numGarrisonDivider = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numCompanionMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numMercenaryModifier = New System.Windows.Forms.NumericUpDown()
        Me.lblPrisonerSellValue = New System.Windows.Forms.Label()
        Me.numMountedModifier = New System.Windows.Forms.NumericUpDown()
        Me.lblnumPrisonersPerLeadership = New System.Windows.Forms.Label()
        Me.numBaseWageModifier = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numTroopLevel = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numLeadershipSkill = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblCompanionsCurrent = New System.Windows.Forms.Label()
        Me.lblMercenaryMountedCurrent = New System.Windows.Forms.Label()
        Me.lblBaseWageCurrent = New System.Windows.Forms.Label()
        Me.lblRegularNonMountedCurrent = New System.Windows.Forms.Label()
        Me.lblRegularMountedCurrent = New System.Windows.Forms.Label()
        Me.lblMercenaryNonMountedCurrent = New System.Windows.Forms.Label()
        Me.lblCompanionsDefault = New System.Windows.Forms.Label()
        Me.lblMercenaryMountedDefault = New System.Windows.Forms.Label()
        Me.lblBaseWageDefault = New System.Windows.Forms.Label()
        Me.lblRegularNonMountedDefault = New System.Windows.Forms.Label()
        Me.lblRegularMountedDefault = New System.Windows.Forms.Label()
        Me.lblMercenaryNonMountedDefault = New System.Windows.Forms.Label()
        Me.grpPrisoners.SuspendLayout()
        CType(Me.numReductionPerLeadership, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGarrisonDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCompanionMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMercenaryModifier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMountedModifier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBaseWageModifier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTroopLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLeadershipSkill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpPrisoners
        '
        Me.grpPrisoners.Controls.Add(Me.Label13)
        Me.grpPrisoners.Controls.Add(Me.numReductionPerLeadership)
        Me.grpPrisoners.Controls.Add(Me.Label3)
        Me.grpPrisoners.Controls.Add(Me.numGarrisonDivider)
        Me.grpPrisoners.Controls.Add(Me.Label2)
        Me.grpPrisoners.Controls.Add(Me.numCompanionMultiplier)
        Me.grpPrisoners.Controls.Add(Me.Label1)
        Me.grpPrisoners.Controls.Add(Me.numMercenaryModifier)
        Me.grpPrisoners.Controls.Add(Me.lblPrisonerSellValue)
        Me.grpPrisoners.Controls.Add(Me.numMountedModifier)
        Me.grpPrisoners.Controls.Add(Me.lblnumPrisonersPerLeadership)
        Me.grpPrisoners.Controls.Add(Me.numBaseWageModifier)
        Me.grpPrisoners.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPrisoners.ForeColor = System.Drawing.Color.Black
        Me.grpPrisoners.Location = New System.Drawing.Point(20, 23)
        Me.grpPrisoners.Name = "grpPrisoners"
        Me.grpPrisoners.Size = New System.Drawing.Size(562, 283)
        Me.grpPrisoners.TabIndex = 0
        Me.grpPrisoners.TabStop = False
        Me.grpPrisoners.Text = "Wage Calculations"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(75, 251)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(481, 29)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Percent wages are reduced by per leadership point (Default is 5%, meaning wages a" & _
    "re decreased by 50% at leadership skill of 10)"
        '
        'numReductionPerLeadership
        '
        Me.numReductionPerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numReductionPerLeadership.Location = New System.Drawing.Point(6, 251)
        Me.numReductionPerLeadership.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numReductionPerLeadership.Name = "numReductionPerLeadership"
        Me.numReductionPerLeadership.Size = New System.Drawing.Size(63, 23)
        Me.numReductionPerLeadership.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(75, 209)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(481, 33)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Wage divider for garrisoned troops (Default is 2x, meaning garrisoned troops are " & _
    "paid half as much)"
        '
        'numGarrisonDivider
        '
        Me.numGarrisonDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGarrisonDivider.Location = New System.Drawing.Point(6, 209)
        Me.numGarrisonDivider.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numGarrisonDivider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numGarrisonDivider.Name = "numGarrisonDivider"
        Me.numGarrisonDivider.Size = New System.Drawing.Size(63, 23)
        Me.numGarrisonDivider.TabIndex = 4
        Me.numGarrisonDivider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(75, 167)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(481, 36)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Wage multiplier for companions/heroes (Default is 2x, meaning companions are paid" & _
    " twice as much)"
        '
        'numCompanionMultiplier
        '
        Me.numCompanionMultiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCompanionMultiplier.Location = New System.Drawing.Point(6, 167)
        Me.numCompanionMultiplier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCompanionMultiplier.Name = "numCompanionMultiplier"
        Me.numCompanionMultiplier.Size = New System.Drawing.Size(63, 23)
        Me.numCompanionMultiplier.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(75, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(481, 36)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Amount that mercenary units are paid relative to base wage (Default is 150%, mean" & _
    "ing mercenary units are paid 50% extra; final value is approximate)"
        '
        'numMercenaryModifier
        '
        Me.numMercenaryModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMercenaryModifier.Location = New System.Drawing.Point(6, 125)
        Me.numMercenaryModifier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMercenaryModifier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numMercenaryModifier.Name = "numMercenaryModifier"
        Me.numMercenaryModifier.Size = New System.Drawing.Size(63, 23)
        Me.numMercenaryModifier.TabIndex = 2
        Me.numMercenaryModifier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblPrisonerSellValue
        '
        Me.lblPrisonerSellValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrisonerSellValue.Location = New System.Drawing.Point(75, 83)
        Me.lblPrisonerSellValue.Name = "lblPrisonerSellValue"
        Me.lblPrisonerSellValue.Size = New System.Drawing.Size(481, 36)
        Me.lblPrisonerSellValue.TabIndex = 12
        Me.lblPrisonerSellValue.Text = "Amount that mounted units are paid relative to base wage (Default is 166%, meanin" & _
    "g mounted units are paid 66% extra; final value is approximate)"
        '
        'numMountedModifier
        '
        Me.numMountedModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMountedModifier.Location = New System.Drawing.Point(6, 83)
        Me.numMountedModifier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMountedModifier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numMountedModifier.Name = "numMountedModifier"
        Me.numMountedModifier.Size = New System.Drawing.Size(63, 23)
        Me.numMountedModifier.TabIndex = 1
        Me.numMountedModifier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblnumPrisonersPerLeadership
        '
        Me.lblnumPrisonersPerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnumPrisonersPerLeadership.Location = New System.Drawing.Point(75, 34)
        Me.lblnumPrisonersPerLeadership.Name = "lblnumPrisonersPerLeadership"
        Me.lblnumPrisonersPerLeadership.Size = New System.Drawing.Size(481, 42)
        Me.lblnumPrisonersPerLeadership.TabIndex = 4
        Me.lblnumPrisonersPerLeadership.Text = resources.GetString("lblnumPrisonersPerLeadership.Text")
        '
        'numBaseWageModifier
        '
        Me.numBaseWageModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBaseWageModifier.Location = New System.Drawing.Point(6, 34)
        Me.numBaseWageModifier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBaseWageModifier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numBaseWageModifier.Name = "numBaseWageModifier"
        Me.numBaseWageModifier.Size = New System.Drawing.Size(63, 23)
        Me.numBaseWageModifier.TabIndex = 0
        Me.numBaseWageModifier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(162, 312)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Current wages"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(3, 400)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Mercenary troops, non-mounted:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(3, 378)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(160, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Regular troops, mounted:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(3, 356)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Regular troops, non-mounted:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(3, 334)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Base wage:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(3, 422)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(160, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Mercenary troops, mounted:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(3, 445)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(160, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Companions/Heroes:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numTroopLevel
        '
        Me.numTroopLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTroopLevel.Location = New System.Drawing.Point(459, 332)
        Me.numTroopLevel.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numTroopLevel.Name = "numTroopLevel"
        Me.numTroopLevel.Size = New System.Drawing.Size(38, 20)
        Me.numTroopLevel.TabIndex = 1
        Me.numTroopLevel.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(378, 334)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 13)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Troop level:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(354, 366)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Leadership skill:"
        '
        'numLeadershipSkill
        '
        Me.numLeadershipSkill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLeadershipSkill.Location = New System.Drawing.Point(459, 364)
        Me.numLeadershipSkill.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numLeadershipSkill.Name = "numLeadershipSkill"
        Me.numLeadershipSkill.Size = New System.Drawing.Size(38, 20)
        Me.numLeadershipSkill.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(265, 312)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(88, 13)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "Default wages"
        '
        'lblCompanionsCurrent
        '
        Me.lblCompanionsCurrent.Location = New System.Drawing.Point(162, 445)
        Me.lblCompanionsCurrent.Name = "lblCompanionsCurrent"
        Me.lblCompanionsCurrent.Size = New System.Drawing.Size(85, 13)
        Me.lblCompanionsCurrent.TabIndex = 28
        Me.lblCompanionsCurrent.Text = "x denars"
        '
        'lblMercenaryMountedCurrent
        '
        Me.lblMercenaryMountedCurrent.Location = New System.Drawing.Point(162, 422)
        Me.lblMercenaryMountedCurrent.Name = "lblMercenaryMountedCurrent"
        Me.lblMercenaryMountedCurrent.Size = New System.Drawing.Size(85, 13)
        Me.lblMercenaryMountedCurrent.TabIndex = 27
        Me.lblMercenaryMountedCurrent.Text = "x denars"
        '
        'lblBaseWageCurrent
        '
        Me.lblBaseWageCurrent.Location = New System.Drawing.Point(162, 334)
        Me.lblBaseWageCurrent.Name = "lblBaseWageCurrent"
        Me.lblBaseWageCurrent.Size = New System.Drawing.Size(85, 13)
        Me.lblBaseWageCurrent.TabIndex = 26
        Me.lblBaseWageCurrent.Text = "x denars"
        '
        'lblRegularNonMountedCurrent
        '
        Me.lblRegularNonMountedCurrent.Location = New System.Drawing.Point(162, 356)
        Me.lblRegularNonMountedCurrent.Name = "lblRegularNonMountedCurrent"
        Me.lblRegularNonMountedCurrent.Size = New System.Drawing.Size(85, 13)
        Me.lblRegularNonMountedCurrent.TabIndex = 25
        Me.lblRegularNonMountedCurrent.Text = "x denars"
        '
        'lblRegularMountedCurrent
        '
        Me.lblRegularMountedCurrent.Location = New System.Drawing.Point(162, 378)
        Me.lblRegularMountedCurrent.Name = "lblRegularMountedCurrent"
        Me.lblRegularMountedCurrent.Size = New System.Drawing.Size(85, 13)
        Me.lblRegularMountedCurrent.TabIndex = 24
        Me.lblRegularMountedCurrent.Text = "x denars"
        '
        'lblMercenaryNonMountedCurrent
        '
        Me.lblMercenaryNonMountedCurrent.Location = New System.Drawing.Point(162, 400)
        Me.lblMercenaryNonMountedCurrent.Name = "lblMercenaryNonMountedCurrent"
        Me.lblMercenaryNonMountedCurrent.Size = New System.Drawing.Size(85, 13)
        Me.lblMercenaryNonMountedCurrent.TabIndex = 23
        Me.lblMercenaryNonMountedCurrent.Text = "x denars"
        '
        'lblCompanionsDefault
        '
        Me.lblCompanionsDefault.Location = New System.Drawing.Point(268, 445)
        Me.lblCompanionsDefault.Name = "lblCompanionsDefault"
        Me.lblCompanionsDefault.Size = New System.Drawing.Size(85, 13)
        Me.lblCompanionsDefault.TabIndex = 34
        Me.lblCompanionsDefault.Text = "x denars"
        '
        'lblMercenaryMountedDefault
        '
        Me.lblMercenaryMountedDefault.Location = New System.Drawing.Point(268, 422)
        Me.lblMercenaryMountedDefault.Name = "lblMercenaryMountedDefault"
        Me.lblMercenaryMountedDefault.Size = New System.Drawing.Size(85, 13)
        Me.lblMercenaryMountedDefault.TabIndex = 33
        Me.lblMercenaryMountedDefault.Text = "x denars"
        '
        'lblBaseWageDefault
        '
        Me.lblBaseWageDefault.Location = New System.Drawing.Point(268, 334)
        Me.lblBaseWageDefault.Name = "lblBaseWageDefault"
        Me.lblBaseWageDefault.Size = New System.Drawing.Size(85, 13)
        Me.lblBaseWageDefault.TabIndex = 32
        Me.lblBaseWageDefault.Text = "x denars"
        '
        'lblRegularNonMountedDefault
        '
        Me.lblRegularNonMountedDefault.Location = New System.Drawing.Point(268, 356)
        Me.lblRegularNonMountedDefault.Name = "lblRegularNonMountedDefault"
        Me.lblRegularNonMountedDefault.Size = New System.Drawing.Size(85, 13)
        Me.lblRegularNonMountedDefault.TabIndex = 31
        Me.lblRegularNonMountedDefault.Text = "x denars"
        '
        'lblRegularMountedDefault
        '
        Me.lblRegularMountedDefault.Location = New System.Drawing.Point(268, 378)
        Me.lblRegularMountedDefault.Name = "lblRegularMountedDefault"
        Me.lblRegularMountedDefault.Size = New System.Drawing.Size(85, 13)
        Me.lblRegularMountedDefault.TabIndex = 30
        Me.lblRegularMountedDefault.Text = "x denars"
        '
        'lblMercenaryNonMountedDefault
        '
        Me.lblMercenaryNonMountedDefault.Location = New System.Drawing.Point(268, 400)
        Me.lblMercenaryNonMountedDefault.Name = "lblMercenaryNonMountedDefault"
        Me.lblMercenaryNonMountedDefault.Size = New System.Drawing.Size(85, 13)
        Me.lblMercenaryNonMountedDefault.TabIndex = 29
        Me.lblMercenaryNonMountedDefault.Text = "x denars"
        '
        'ucTroopWages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblCompanionsDefault)
        Me.Controls.Add(Me.lblMercenaryMountedDefault)
        Me.Controls.Add(Me.lblBaseWageDefault)
        Me.Controls.Add(Me.lblRegularNonMountedDefault)
        Me.Controls.Add(Me.lblRegularMountedDefault)
        Me.Controls.Add(Me.lblMercenaryNonMountedDefault)
        Me.Controls.Add(Me.lblCompanionsCurrent)
        Me.Controls.Add(Me.lblMercenaryMountedCurrent)
        Me.Controls.Add(Me.lblBaseWageCurrent)
        Me.Controls.Add(Me.lblRegularNonMountedCurrent)
        Me.Controls.Add(Me.lblRegularMountedCurrent)
        Me.Controls.Add(Me.lblMercenaryNonMountedCurrent)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numLeadershipSkill)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numTroopLevel)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.grpPrisoners)
        Me.Name = "ucTroopWages"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.grpPrisoners.ResumeLayout(False)
        CType(Me.numReductionPerLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGarrisonDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCompanionMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMercenaryModifier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMountedModifier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBaseWageModifier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTroopLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLeadershipSkill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpPrisoners As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrisonerSellValue As System.Windows.Forms.Label
    Friend WithEvents numMountedModifier As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblnumPrisonersPerLeadership As System.Windows.Forms.Label
    Friend WithEvents numBaseWageModifier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numCompanionMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numMercenaryModifier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numGarrisonDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numTroopLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numLeadershipSkill As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents numReductionPerLeadership As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblCompanionsCurrent As System.Windows.Forms.Label
    Friend WithEvents lblMercenaryMountedCurrent As System.Windows.Forms.Label
    Friend WithEvents lblBaseWageCurrent As System.Windows.Forms.Label
    Friend WithEvents lblRegularNonMountedCurrent As System.Windows.Forms.Label
    Friend WithEvents lblRegularMountedCurrent As System.Windows.Forms.Label
    Friend WithEvents lblMercenaryNonMountedCurrent As System.Windows.Forms.Label
    Friend WithEvents lblCompanionsDefault As System.Windows.Forms.Label
    Friend WithEvents lblMercenaryMountedDefault As System.Windows.Forms.Label
    Friend WithEvents lblBaseWageDefault As System.Windows.Forms.Label
    Friend WithEvents lblRegularNonMountedDefault As System.Windows.Forms.Label
    Friend WithEvents lblRegularMountedDefault As System.Windows.Forms.Label
    Friend WithEvents lblMercenaryNonMountedDefault As System.Windows.Forms.Label

End Class
End Namespace
