Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSkills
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSkills))
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numIronflesh = New System.Windows.Forms.NumericUpDown()
        Me.cboIronflesh = New System.Windows.Forms.ComboBox()
        Me.cboPowerStrike = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numPowerStrike = New System.Windows.Forms.NumericUpDown()
        Me.cboPowerDraw = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numPowerDraw = New System.Windows.Forms.NumericUpDown()
        Me.cboPowerThrow = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numPowerThrow = New System.Windows.Forms.NumericUpDown()
        Me.cboRiding = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numRiding = New System.Windows.Forms.NumericUpDown()
        Me.cboAthletics = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numAthletics = New System.Windows.Forms.NumericUpDown()
        Me.cboShield = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numShield = New System.Windows.Forms.NumericUpDown()
        Me.cboWeaponMaster = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numWeaponMaster = New System.Windows.Forms.NumericUpDown()
        Me.cboTracking = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numTracking = New System.Windows.Forms.NumericUpDown()
        Me.cboTrainer = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numTrainer = New System.Windows.Forms.NumericUpDown()
        Me.cboLooting = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numLooting = New System.Windows.Forms.NumericUpDown()
        Me.cboHorseArchery = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numHorseArchery = New System.Windows.Forms.NumericUpDown()
        Me.cboSpotting = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numSpotting = New System.Windows.Forms.NumericUpDown()
        Me.cboPathfinding = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numPathfinding = New System.Windows.Forms.NumericUpDown()
        Me.cboTactics = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numTactics = New System.Windows.Forms.NumericUpDown()
        Me.cboPersuasion = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.numPersuasion = New System.Windows.Forms.NumericUpDown()
        Me.cboEngineer = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.numEngineer = New System.Windows.Forms.NumericUpDown()
        Me.cboFirstAid = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.numFirstAid = New System.Windows.Forms.NumericUpDown()
        Me.cboSurgery = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.numSurgery = New System.Windows.Forms.NumericUpDown()
        Me.cboWoundTreatment = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.numWoundTreatment = New System.Windows.Forms.NumericUpDown()
        Me.cboInventoryManagement = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.numInventoryManagement = New System.Windows.Forms.NumericUpDown()
        Me.cboTrade = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.numTrade = New System.Windows.Forms.NumericUpDown()
        Me.cboLeadership = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.numLeadership = New System.Windows.Forms.NumericUpDown()
        Me.cboPrisonerManagement = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.numPrisonerManagement = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        CType(Me.numIronflesh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPowerStrike, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPowerDraw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPowerThrow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRiding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAthletics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numShield, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWeaponMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTrainer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLooting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHorseArchery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpotting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPathfinding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTactics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPersuasion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEngineer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFirstAid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSurgery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWoundTreatment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInventoryManagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTrade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLeadership, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPrisonerManagement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 124
        Me.Label9.Text = "铁骨"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numIronflesh
        '
        Me.numIronflesh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIronflesh.Location = New System.Drawing.Point(117, 147)
        Me.numIronflesh.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numIronflesh.Name = "numIronflesh"
        Me.numIronflesh.Size = New System.Drawing.Size(41, 20)
        Me.numIronflesh.TabIndex = 0
        '
        'cboIronflesh
        '
        Me.cboIronflesh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIronflesh.FormattingEnabled = True
        Me.cboIronflesh.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboIronflesh.Location = New System.Drawing.Point(173, 146)
        Me.cboIronflesh.Name = "cboIronflesh"
        Me.cboIronflesh.Size = New System.Drawing.Size(84, 21)
        Me.cboIronflesh.TabIndex = 1
        '
        'cboPowerStrike
        '
        Me.cboPowerStrike.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPowerStrike.FormattingEnabled = True
        Me.cboPowerStrike.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboPowerStrike.Location = New System.Drawing.Point(173, 172)
        Me.cboPowerStrike.Name = "cboPowerStrike"
        Me.cboPowerStrike.Size = New System.Drawing.Size(84, 21)
        Me.cboPowerStrike.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 177)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "强击"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPowerStrike
        '
        Me.numPowerStrike.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPowerStrike.Location = New System.Drawing.Point(117, 173)
        Me.numPowerStrike.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numPowerStrike.Name = "numPowerStrike"
        Me.numPowerStrike.Size = New System.Drawing.Size(41, 20)
        Me.numPowerStrike.TabIndex = 2
        '
        'cboPowerDraw
        '
        Me.cboPowerDraw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPowerDraw.FormattingEnabled = True
        Me.cboPowerDraw.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboPowerDraw.Location = New System.Drawing.Point(173, 224)
        Me.cboPowerDraw.Name = "cboPowerDraw"
        Me.cboPowerDraw.Size = New System.Drawing.Size(84, 21)
        Me.cboPowerDraw.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 229)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 133
        Me.Label2.Text = "强弓"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPowerDraw
        '
        Me.numPowerDraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPowerDraw.Location = New System.Drawing.Point(117, 225)
        Me.numPowerDraw.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numPowerDraw.Name = "numPowerDraw"
        Me.numPowerDraw.Size = New System.Drawing.Size(41, 20)
        Me.numPowerDraw.TabIndex = 6
        '
        'cboPowerThrow
        '
        Me.cboPowerThrow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPowerThrow.FormattingEnabled = True
        Me.cboPowerThrow.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboPowerThrow.Location = New System.Drawing.Point(173, 198)
        Me.cboPowerThrow.Name = "cboPowerThrow"
        Me.cboPowerThrow.Size = New System.Drawing.Size(84, 21)
        Me.cboPowerThrow.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 13)
        Me.Label3.TabIndex = 130
        Me.Label3.Text = "强掷"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPowerThrow
        '
        Me.numPowerThrow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPowerThrow.Location = New System.Drawing.Point(117, 199)
        Me.numPowerThrow.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numPowerThrow.Name = "numPowerThrow"
        Me.numPowerThrow.Size = New System.Drawing.Size(41, 20)
        Me.numPowerThrow.TabIndex = 4
        '
        'cboRiding
        '
        Me.cboRiding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRiding.FormattingEnabled = True
        Me.cboRiding.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboRiding.Location = New System.Drawing.Point(173, 328)
        Me.cboRiding.Name = "cboRiding"
        Me.cboRiding.Size = New System.Drawing.Size(84, 21)
        Me.cboRiding.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 333)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 13)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "骑术"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numRiding
        '
        Me.numRiding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRiding.Location = New System.Drawing.Point(117, 329)
        Me.numRiding.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numRiding.Name = "numRiding"
        Me.numRiding.Size = New System.Drawing.Size(41, 20)
        Me.numRiding.TabIndex = 14
        '
        'cboAthletics
        '
        Me.cboAthletics.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAthletics.FormattingEnabled = True
        Me.cboAthletics.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboAthletics.Location = New System.Drawing.Point(173, 302)
        Me.cboAthletics.Name = "cboAthletics"
        Me.cboAthletics.Size = New System.Drawing.Size(84, 21)
        Me.cboAthletics.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 307)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 13)
        Me.Label5.TabIndex = 142
        Me.Label5.Text = "跑动"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numAthletics
        '
        Me.numAthletics.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAthletics.Location = New System.Drawing.Point(117, 303)
        Me.numAthletics.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numAthletics.Name = "numAthletics"
        Me.numAthletics.Size = New System.Drawing.Size(41, 20)
        Me.numAthletics.TabIndex = 12
        '
        'cboShield
        '
        Me.cboShield.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShield.FormattingEnabled = True
        Me.cboShield.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboShield.Location = New System.Drawing.Point(173, 276)
        Me.cboShield.Name = "cboShield"
        Me.cboShield.Size = New System.Drawing.Size(84, 21)
        Me.cboShield.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 281)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 13)
        Me.Label6.TabIndex = 139
        Me.Label6.Text = "盾防"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numShield
        '
        Me.numShield.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numShield.Location = New System.Drawing.Point(117, 277)
        Me.numShield.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numShield.Name = "numShield"
        Me.numShield.Size = New System.Drawing.Size(41, 20)
        Me.numShield.TabIndex = 10
        '
        'cboWeaponMaster
        '
        Me.cboWeaponMaster.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWeaponMaster.FormattingEnabled = True
        Me.cboWeaponMaster.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboWeaponMaster.Location = New System.Drawing.Point(173, 250)
        Me.cboWeaponMaster.Name = "cboWeaponMaster"
        Me.cboWeaponMaster.Size = New System.Drawing.Size(84, 21)
        Me.cboWeaponMaster.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 255)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 136
        Me.Label7.Text = "武器掌握"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numWeaponMaster
        '
        Me.numWeaponMaster.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numWeaponMaster.Location = New System.Drawing.Point(117, 251)
        Me.numWeaponMaster.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numWeaponMaster.Name = "numWeaponMaster"
        Me.numWeaponMaster.Size = New System.Drawing.Size(41, 20)
        Me.numWeaponMaster.TabIndex = 8
        '
        'cboTracking
        '
        Me.cboTracking.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTracking.FormattingEnabled = True
        Me.cboTracking.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboTracking.Location = New System.Drawing.Point(173, 432)
        Me.cboTracking.Name = "cboTracking"
        Me.cboTracking.Size = New System.Drawing.Size(84, 21)
        Me.cboTracking.TabIndex = 23
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 437)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 13)
        Me.Label8.TabIndex = 157
        Me.Label8.Text = "跟踪"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numTracking
        '
        Me.numTracking.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTracking.Location = New System.Drawing.Point(117, 433)
        Me.numTracking.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numTracking.Name = "numTracking"
        Me.numTracking.Size = New System.Drawing.Size(41, 20)
        Me.numTracking.TabIndex = 22
        '
        'cboTrainer
        '
        Me.cboTrainer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTrainer.FormattingEnabled = True
        Me.cboTrainer.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboTrainer.Location = New System.Drawing.Point(173, 406)
        Me.cboTrainer.Name = "cboTrainer"
        Me.cboTrainer.Size = New System.Drawing.Size(84, 21)
        Me.cboTrainer.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(14, 411)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 13)
        Me.Label10.TabIndex = 154
        Me.Label10.Text = "教练"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numTrainer
        '
        Me.numTrainer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTrainer.Location = New System.Drawing.Point(117, 407)
        Me.numTrainer.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numTrainer.Name = "numTrainer"
        Me.numTrainer.Size = New System.Drawing.Size(41, 20)
        Me.numTrainer.TabIndex = 20
        '
        'cboLooting
        '
        Me.cboLooting.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLooting.FormattingEnabled = True
        Me.cboLooting.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboLooting.Location = New System.Drawing.Point(173, 380)
        Me.cboLooting.Name = "cboLooting"
        Me.cboLooting.Size = New System.Drawing.Size(84, 21)
        Me.cboLooting.TabIndex = 19
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 385)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 13)
        Me.Label11.TabIndex = 151
        Me.Label11.Text = "掠夺"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numLooting
        '
        Me.numLooting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLooting.Location = New System.Drawing.Point(117, 381)
        Me.numLooting.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numLooting.Name = "numLooting"
        Me.numLooting.Size = New System.Drawing.Size(41, 20)
        Me.numLooting.TabIndex = 18
        '
        'cboHorseArchery
        '
        Me.cboHorseArchery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHorseArchery.FormattingEnabled = True
        Me.cboHorseArchery.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboHorseArchery.Location = New System.Drawing.Point(173, 354)
        Me.cboHorseArchery.Name = "cboHorseArchery"
        Me.cboHorseArchery.Size = New System.Drawing.Size(84, 21)
        Me.cboHorseArchery.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(14, 359)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 13)
        Me.Label12.TabIndex = 148
        Me.Label12.Text = "骑射"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numHorseArchery
        '
        Me.numHorseArchery.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHorseArchery.Location = New System.Drawing.Point(117, 355)
        Me.numHorseArchery.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numHorseArchery.Name = "numHorseArchery"
        Me.numHorseArchery.Size = New System.Drawing.Size(41, 20)
        Me.numHorseArchery.TabIndex = 16
        '
        'cboSpotting
        '
        Me.cboSpotting.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSpotting.FormattingEnabled = True
        Me.cboSpotting.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboSpotting.Location = New System.Drawing.Point(492, 198)
        Me.cboSpotting.Name = "cboSpotting"
        Me.cboSpotting.Size = New System.Drawing.Size(84, 21)
        Me.cboSpotting.TabIndex = 29
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(294, 201)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(136, 13)
        Me.Label13.TabIndex = 166
        Me.Label13.Text = "侦查"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numSpotting
        '
        Me.numSpotting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSpotting.Location = New System.Drawing.Point(436, 199)
        Me.numSpotting.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numSpotting.Name = "numSpotting"
        Me.numSpotting.Size = New System.Drawing.Size(41, 20)
        Me.numSpotting.TabIndex = 28
        '
        'cboPathfinding
        '
        Me.cboPathfinding.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPathfinding.FormattingEnabled = True
        Me.cboPathfinding.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboPathfinding.Location = New System.Drawing.Point(492, 172)
        Me.cboPathfinding.Name = "cboPathfinding"
        Me.cboPathfinding.Size = New System.Drawing.Size(84, 21)
        Me.cboPathfinding.TabIndex = 27
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(294, 175)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(136, 13)
        Me.Label14.TabIndex = 163
        Me.Label14.Text = "向导"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPathfinding
        '
        Me.numPathfinding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPathfinding.Location = New System.Drawing.Point(436, 173)
        Me.numPathfinding.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numPathfinding.Name = "numPathfinding"
        Me.numPathfinding.Size = New System.Drawing.Size(41, 20)
        Me.numPathfinding.TabIndex = 26
        '
        'cboTactics
        '
        Me.cboTactics.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTactics.FormattingEnabled = True
        Me.cboTactics.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboTactics.Location = New System.Drawing.Point(492, 146)
        Me.cboTactics.Name = "cboTactics"
        Me.cboTactics.Size = New System.Drawing.Size(84, 21)
        Me.cboTactics.TabIndex = 25
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(294, 149)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(136, 13)
        Me.Label15.TabIndex = 160
        Me.Label15.Text = "战术"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numTactics
        '
        Me.numTactics.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTactics.Location = New System.Drawing.Point(436, 147)
        Me.numTactics.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numTactics.Name = "numTactics"
        Me.numTactics.Size = New System.Drawing.Size(41, 20)
        Me.numTactics.TabIndex = 24
        '
        'cboPersuasion
        '
        Me.cboPersuasion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPersuasion.FormattingEnabled = True
        Me.cboPersuasion.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboPersuasion.Location = New System.Drawing.Point(492, 354)
        Me.cboPersuasion.Name = "cboPersuasion"
        Me.cboPersuasion.Size = New System.Drawing.Size(84, 21)
        Me.cboPersuasion.TabIndex = 41
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(294, 357)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(136, 13)
        Me.Label16.TabIndex = 184
        Me.Label16.Text = "说服力"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPersuasion
        '
        Me.numPersuasion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPersuasion.Location = New System.Drawing.Point(436, 355)
        Me.numPersuasion.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numPersuasion.Name = "numPersuasion"
        Me.numPersuasion.Size = New System.Drawing.Size(41, 20)
        Me.numPersuasion.TabIndex = 40
        '
        'cboEngineer
        '
        Me.cboEngineer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEngineer.FormattingEnabled = True
        Me.cboEngineer.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboEngineer.Location = New System.Drawing.Point(492, 328)
        Me.cboEngineer.Name = "cboEngineer"
        Me.cboEngineer.Size = New System.Drawing.Size(84, 21)
        Me.cboEngineer.TabIndex = 39
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(294, 331)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(136, 13)
        Me.Label17.TabIndex = 181
        Me.Label17.Text = "工程学"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numEngineer
        '
        Me.numEngineer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numEngineer.Location = New System.Drawing.Point(436, 329)
        Me.numEngineer.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numEngineer.Name = "numEngineer"
        Me.numEngineer.Size = New System.Drawing.Size(41, 20)
        Me.numEngineer.TabIndex = 38
        '
        'cboFirstAid
        '
        Me.cboFirstAid.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFirstAid.FormattingEnabled = True
        Me.cboFirstAid.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboFirstAid.Location = New System.Drawing.Point(492, 302)
        Me.cboFirstAid.Name = "cboFirstAid"
        Me.cboFirstAid.Size = New System.Drawing.Size(84, 21)
        Me.cboFirstAid.TabIndex = 37
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(294, 305)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(136, 13)
        Me.Label18.TabIndex = 178
        Me.Label18.Text = "急救"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numFirstAid
        '
        Me.numFirstAid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFirstAid.Location = New System.Drawing.Point(436, 303)
        Me.numFirstAid.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numFirstAid.Name = "numFirstAid"
        Me.numFirstAid.Size = New System.Drawing.Size(41, 20)
        Me.numFirstAid.TabIndex = 36
        '
        'cboSurgery
        '
        Me.cboSurgery.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSurgery.FormattingEnabled = True
        Me.cboSurgery.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboSurgery.Location = New System.Drawing.Point(492, 276)
        Me.cboSurgery.Name = "cboSurgery"
        Me.cboSurgery.Size = New System.Drawing.Size(84, 21)
        Me.cboSurgery.TabIndex = 35
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(294, 279)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(136, 13)
        Me.Label19.TabIndex = 175
        Me.Label19.Text = "手术"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numSurgery
        '
        Me.numSurgery.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSurgery.Location = New System.Drawing.Point(436, 277)
        Me.numSurgery.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numSurgery.Name = "numSurgery"
        Me.numSurgery.Size = New System.Drawing.Size(41, 20)
        Me.numSurgery.TabIndex = 34
        '
        'cboWoundTreatment
        '
        Me.cboWoundTreatment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWoundTreatment.FormattingEnabled = True
        Me.cboWoundTreatment.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboWoundTreatment.Location = New System.Drawing.Point(492, 250)
        Me.cboWoundTreatment.Name = "cboWoundTreatment"
        Me.cboWoundTreatment.Size = New System.Drawing.Size(84, 21)
        Me.cboWoundTreatment.TabIndex = 33
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(294, 253)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(136, 13)
        Me.Label20.TabIndex = 172
        Me.Label20.Text = "疗伤"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numWoundTreatment
        '
        Me.numWoundTreatment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numWoundTreatment.Location = New System.Drawing.Point(436, 251)
        Me.numWoundTreatment.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numWoundTreatment.Name = "numWoundTreatment"
        Me.numWoundTreatment.Size = New System.Drawing.Size(41, 20)
        Me.numWoundTreatment.TabIndex = 32
        '
        'cboInventoryManagement
        '
        Me.cboInventoryManagement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInventoryManagement.FormattingEnabled = True
        Me.cboInventoryManagement.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboInventoryManagement.Location = New System.Drawing.Point(492, 224)
        Me.cboInventoryManagement.Name = "cboInventoryManagement"
        Me.cboInventoryManagement.Size = New System.Drawing.Size(84, 21)
        Me.cboInventoryManagement.TabIndex = 31
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(294, 227)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(136, 13)
        Me.Label21.TabIndex = 169
        Me.Label21.Text = "物品管理"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numInventoryManagement
        '
        Me.numInventoryManagement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numInventoryManagement.Location = New System.Drawing.Point(436, 225)
        Me.numInventoryManagement.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numInventoryManagement.Name = "numInventoryManagement"
        Me.numInventoryManagement.Size = New System.Drawing.Size(41, 20)
        Me.numInventoryManagement.TabIndex = 30
        '
        'cboTrade
        '
        Me.cboTrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTrade.FormattingEnabled = True
        Me.cboTrade.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboTrade.Location = New System.Drawing.Point(492, 432)
        Me.cboTrade.Name = "cboTrade"
        Me.cboTrade.Size = New System.Drawing.Size(84, 21)
        Me.cboTrade.TabIndex = 47
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(294, 435)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(136, 13)
        Me.Label22.TabIndex = 193
        Me.Label22.Text = "交易"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numTrade
        '
        Me.numTrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTrade.Location = New System.Drawing.Point(436, 433)
        Me.numTrade.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numTrade.Name = "numTrade"
        Me.numTrade.Size = New System.Drawing.Size(41, 20)
        Me.numTrade.TabIndex = 46
        '
        'cboLeadership
        '
        Me.cboLeadership.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLeadership.FormattingEnabled = True
        Me.cboLeadership.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboLeadership.Location = New System.Drawing.Point(492, 406)
        Me.cboLeadership.Name = "cboLeadership"
        Me.cboLeadership.Size = New System.Drawing.Size(84, 21)
        Me.cboLeadership.TabIndex = 45
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(294, 409)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 13)
        Me.Label23.TabIndex = 190
        Me.Label23.Text = "统御"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numLeadership
        '
        Me.numLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLeadership.Location = New System.Drawing.Point(436, 407)
        Me.numLeadership.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numLeadership.Name = "numLeadership"
        Me.numLeadership.Size = New System.Drawing.Size(41, 20)
        Me.numLeadership.TabIndex = 44
        '
        'cboPrisonerManagement
        '
        Me.cboPrisonerManagement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrisonerManagement.FormattingEnabled = True
        Me.cboPrisonerManagement.Items.AddRange(New Object() {"力量", "敏捷", "智力", "魅力"})
        Me.cboPrisonerManagement.Location = New System.Drawing.Point(492, 380)
        Me.cboPrisonerManagement.Name = "cboPrisonerManagement"
        Me.cboPrisonerManagement.Size = New System.Drawing.Size(84, 21)
        Me.cboPrisonerManagement.TabIndex = 43
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(294, 383)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(136, 13)
        Me.Label24.TabIndex = 187
        Me.Label24.Text = "俘虏管理"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'numPrisonerManagement
        '
        Me.numPrisonerManagement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPrisonerManagement.Location = New System.Drawing.Point(436, 381)
        Me.numPrisonerManagement.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numPrisonerManagement.Name = "numPrisonerManagement"
        Me.numPrisonerManagement.Size = New System.Drawing.Size(41, 20)
        Me.numPrisonerManagement.TabIndex = 42
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(116, 110)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 28)
        Me.Label25.TabIndex = 195
        Me.Label25.Text = "最高等级"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(436, 110)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 28)
        Me.Label26.TabIndex = 196
        Me.Label26.Text = "最高等级"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(192, 110)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 28)
        Me.Label27.TabIndex = 197
        Me.Label27.Text = "基本数值"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(509, 110)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 28)
        Me.Label28.TabIndex = 198
        Me.Label28.Text = "基本数值"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(17, 9)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(573, 88)
        Me.Label29.TabIndex = 199
        Me.Label29.Text = resources.GetString("Label29.Text")
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucSkills
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.cboTrade)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.numTrade)
        Me.Controls.Add(Me.cboLeadership)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.numLeadership)
        Me.Controls.Add(Me.cboPrisonerManagement)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.numPrisonerManagement)
        Me.Controls.Add(Me.cboPersuasion)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.numPersuasion)
        Me.Controls.Add(Me.cboEngineer)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.numEngineer)
        Me.Controls.Add(Me.cboFirstAid)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.numFirstAid)
        Me.Controls.Add(Me.cboSurgery)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.numSurgery)
        Me.Controls.Add(Me.cboWoundTreatment)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.numWoundTreatment)
        Me.Controls.Add(Me.cboInventoryManagement)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.numInventoryManagement)
        Me.Controls.Add(Me.cboSpotting)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.numSpotting)
        Me.Controls.Add(Me.cboPathfinding)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.numPathfinding)
        Me.Controls.Add(Me.cboTactics)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.numTactics)
        Me.Controls.Add(Me.cboTracking)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numTracking)
        Me.Controls.Add(Me.cboTrainer)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numTrainer)
        Me.Controls.Add(Me.cboLooting)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numLooting)
        Me.Controls.Add(Me.cboHorseArchery)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numHorseArchery)
        Me.Controls.Add(Me.cboRiding)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numRiding)
        Me.Controls.Add(Me.cboAthletics)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numAthletics)
        Me.Controls.Add(Me.cboShield)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numShield)
        Me.Controls.Add(Me.cboWeaponMaster)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numWeaponMaster)
        Me.Controls.Add(Me.cboPowerDraw)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numPowerDraw)
        Me.Controls.Add(Me.cboPowerThrow)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numPowerThrow)
        Me.Controls.Add(Me.cboPowerStrike)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numPowerStrike)
        Me.Controls.Add(Me.cboIronflesh)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numIronflesh)
        Me.Name = "ucSkills"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numIronflesh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPowerStrike, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPowerDraw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPowerThrow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRiding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAthletics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numShield, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWeaponMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTracking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTrainer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLooting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHorseArchery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpotting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPathfinding, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTactics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPersuasion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEngineer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFirstAid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSurgery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWoundTreatment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInventoryManagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTrade, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPrisonerManagement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numIronflesh As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboIronflesh As System.Windows.Forms.ComboBox
    Friend WithEvents cboPowerStrike As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numPowerStrike As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboPowerDraw As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numPowerDraw As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboPowerThrow As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numPowerThrow As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboRiding As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numRiding As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboAthletics As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numAthletics As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboShield As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numShield As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboWeaponMaster As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numWeaponMaster As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboTracking As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numTracking As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboTrainer As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numTrainer As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboLooting As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numLooting As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboHorseArchery As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numHorseArchery As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboSpotting As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents numSpotting As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboPathfinding As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents numPathfinding As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboTactics As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numTactics As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboPersuasion As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents numPersuasion As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboEngineer As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents numEngineer As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboFirstAid As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents numFirstAid As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboSurgery As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents numSurgery As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboWoundTreatment As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents numWoundTreatment As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboInventoryManagement As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents numInventoryManagement As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboTrade As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents numTrade As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboLeadership As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents numLeadership As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboPrisonerManagement As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents numPrisonerManagement As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label

End Class
End Namespace
