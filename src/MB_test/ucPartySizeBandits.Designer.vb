Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPartySizeBandits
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
        Me.grpPartySize = New System.Windows.Forms.GroupBox()
        Me.numTundraBanditsParties = New System.Windows.Forms.NumericUpDown()
        Me.numTundraBanditsMax = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numTundraBanditsMin = New System.Windows.Forms.NumericUpDown()
        Me.numDesertBanditsParties = New System.Windows.Forms.NumericUpDown()
        Me.numDesertBanditsMax = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numDesertBanditsMin = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numSeaRaidersParties = New System.Windows.Forms.NumericUpDown()
        Me.numMountainBanditsParties = New System.Windows.Forms.NumericUpDown()
        Me.numForestBanditsParties = New System.Windows.Forms.NumericUpDown()
        Me.numSteppeBanditsParties = New System.Windows.Forms.NumericUpDown()
        Me.numLootersParties = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numSeaRaidersMax = New System.Windows.Forms.NumericUpDown()
        Me.numMountainBanditsMax = New System.Windows.Forms.NumericUpDown()
        Me.numForestBanditsMax = New System.Windows.Forms.NumericUpDown()
        Me.lblMountainBandits = New System.Windows.Forms.Label()
        Me.numMountainBanditsMin = New System.Windows.Forms.NumericUpDown()
        Me.lblSeaRaiders = New System.Windows.Forms.Label()
        Me.numSeaRaidersMin = New System.Windows.Forms.NumericUpDown()
        Me.lblForestBandits = New System.Windows.Forms.Label()
        Me.numForestBanditsMin = New System.Windows.Forms.NumericUpDown()
        Me.numSteppeBanditsMax = New System.Windows.Forms.NumericUpDown()
        Me.numManhuntersMax = New System.Windows.Forms.NumericUpDown()
        Me.numLootersMax = New System.Windows.Forms.NumericUpDown()
        Me.lblManhunters = New System.Windows.Forms.Label()
        Me.numManhuntersMin = New System.Windows.Forms.NumericUpDown()
        Me.lblSteppeBandits = New System.Windows.Forms.Label()
        Me.numSteppeBanditsMin = New System.Windows.Forms.NumericUpDown()
        Me.lblLooters = New System.Windows.Forms.Label()
        Me.numLootersMin = New System.Windows.Forms.NumericUpDown()
        Me.numSpawnTime = New System.Windows.Forms.NumericUpDown()
        Me.lblSpawnTime = New System.Windows.Forms.Label()
        Me.grpPartySize.SuspendLayout()
        CType(Me.numTundraBanditsParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTundraBanditsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTundraBanditsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesertBanditsParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesertBanditsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDesertBanditsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSeaRaidersParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMountainBanditsParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numForestBanditsParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSteppeBanditsParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLootersParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSeaRaidersMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMountainBanditsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numForestBanditsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMountainBanditsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSeaRaidersMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numForestBanditsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSteppeBanditsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numManhuntersMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLootersMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numManhuntersMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSteppeBanditsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLootersMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpawnTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpPartySize
        '
        Me.grpPartySize.Controls.Add(Me.numTundraBanditsParties)
        Me.grpPartySize.Controls.Add(Me.numTundraBanditsMax)
        Me.grpPartySize.Controls.Add(Me.Label5)
        Me.grpPartySize.Controls.Add(Me.numTundraBanditsMin)
        Me.grpPartySize.Controls.Add(Me.numDesertBanditsParties)
        Me.grpPartySize.Controls.Add(Me.numDesertBanditsMax)
        Me.grpPartySize.Controls.Add(Me.Label3)
        Me.grpPartySize.Controls.Add(Me.numDesertBanditsMin)
        Me.grpPartySize.Controls.Add(Me.Label2)
        Me.grpPartySize.Controls.Add(Me.Label1)
        Me.grpPartySize.Controls.Add(Me.numSeaRaidersParties)
        Me.grpPartySize.Controls.Add(Me.numMountainBanditsParties)
        Me.grpPartySize.Controls.Add(Me.numForestBanditsParties)
        Me.grpPartySize.Controls.Add(Me.numSteppeBanditsParties)
        Me.grpPartySize.Controls.Add(Me.numLootersParties)
        Me.grpPartySize.Controls.Add(Me.Label4)
        Me.grpPartySize.Controls.Add(Me.numSeaRaidersMax)
        Me.grpPartySize.Controls.Add(Me.numMountainBanditsMax)
        Me.grpPartySize.Controls.Add(Me.numForestBanditsMax)
        Me.grpPartySize.Controls.Add(Me.lblMountainBandits)
        Me.grpPartySize.Controls.Add(Me.numMountainBanditsMin)
        Me.grpPartySize.Controls.Add(Me.lblSeaRaiders)
        Me.grpPartySize.Controls.Add(Me.numSeaRaidersMin)
        Me.grpPartySize.Controls.Add(Me.lblForestBandits)
        Me.grpPartySize.Controls.Add(Me.numForestBanditsMin)
        Me.grpPartySize.Controls.Add(Me.numSteppeBanditsMax)
        Me.grpPartySize.Controls.Add(Me.numManhuntersMax)
        Me.grpPartySize.Controls.Add(Me.numLootersMax)
        Me.grpPartySize.Controls.Add(Me.lblManhunters)
        Me.grpPartySize.Controls.Add(Me.numManhuntersMin)
        Me.grpPartySize.Controls.Add(Me.lblSteppeBandits)
        Me.grpPartySize.Controls.Add(Me.numSteppeBanditsMin)
        Me.grpPartySize.Controls.Add(Me.lblLooters)
        Me.grpPartySize.Controls.Add(Me.numLootersMin)
        Me.grpPartySize.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPartySize.ForeColor = System.Drawing.Color.Black
        Me.grpPartySize.Location = New System.Drawing.Point(20, 23)
        Me.grpPartySize.Name = "grpPartySize"
        Me.grpPartySize.Size = New System.Drawing.Size(493, 309)
        Me.grpPartySize.TabIndex = 0
        Me.grpPartySize.TabStop = False
        Me.grpPartySize.Text = "部队修改（强盗）"
        '
        'numTundraBanditsParties
        '
        Me.numTundraBanditsParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTundraBanditsParties.Location = New System.Drawing.Point(147, 240)
        Me.numTundraBanditsParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTundraBanditsParties.Name = "numTundraBanditsParties"
        Me.numTundraBanditsParties.Size = New System.Drawing.Size(63, 23)
        Me.numTundraBanditsParties.TabIndex = 19
        '
        'numTundraBanditsMax
        '
        Me.numTundraBanditsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTundraBanditsMax.Location = New System.Drawing.Point(75, 240)
        Me.numTundraBanditsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTundraBanditsMax.Name = "numTundraBanditsMax"
        Me.numTundraBanditsMax.Size = New System.Drawing.Size(63, 23)
        Me.numTundraBanditsMax.TabIndex = 18
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(216, 242)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(257, 16)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "雪原强盗（默认：4 / 58，16）"
        '
        'numTundraBanditsMin
        '
        Me.numTundraBanditsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTundraBanditsMin.Location = New System.Drawing.Point(6, 240)
        Me.numTundraBanditsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTundraBanditsMin.Name = "numTundraBanditsMin"
        Me.numTundraBanditsMin.Size = New System.Drawing.Size(63, 23)
        Me.numTundraBanditsMin.TabIndex = 17
        '
        'numDesertBanditsParties
        '
        Me.numDesertBanditsParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDesertBanditsParties.Location = New System.Drawing.Point(147, 211)
        Me.numDesertBanditsParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDesertBanditsParties.Name = "numDesertBanditsParties"
        Me.numDesertBanditsParties.Size = New System.Drawing.Size(63, 23)
        Me.numDesertBanditsParties.TabIndex = 16
        '
        'numDesertBanditsMax
        '
        Me.numDesertBanditsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDesertBanditsMax.Location = New System.Drawing.Point(75, 211)
        Me.numDesertBanditsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDesertBanditsMax.Name = "numDesertBanditsMax"
        Me.numDesertBanditsMax.Size = New System.Drawing.Size(63, 23)
        Me.numDesertBanditsMax.TabIndex = 15
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(216, 213)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(254, 16)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "沙漠强盗（默认：4 / 58，16）"
        '
        'numDesertBanditsMin
        '
        Me.numDesertBanditsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDesertBanditsMin.Location = New System.Drawing.Point(6, 211)
        Me.numDesertBanditsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDesertBanditsMin.Name = "numDesertBanditsMin"
        Me.numDesertBanditsMin.Size = New System.Drawing.Size(63, 23)
        Me.numDesertBanditsMin.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(75, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 26)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "最大规模"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(144, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 41)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "地图上的部队数量"
        '
        'numSeaRaidersParties
        '
        Me.numSeaRaidersParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSeaRaidersParties.Location = New System.Drawing.Point(147, 269)
        Me.numSeaRaidersParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSeaRaidersParties.Name = "numSeaRaidersParties"
        Me.numSeaRaidersParties.Size = New System.Drawing.Size(63, 23)
        Me.numSeaRaidersParties.TabIndex = 22
        '
        'numMountainBanditsParties
        '
        Me.numMountainBanditsParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMountainBanditsParties.Location = New System.Drawing.Point(147, 182)
        Me.numMountainBanditsParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMountainBanditsParties.Name = "numMountainBanditsParties"
        Me.numMountainBanditsParties.Size = New System.Drawing.Size(63, 23)
        Me.numMountainBanditsParties.TabIndex = 13
        '
        'numForestBanditsParties
        '
        Me.numForestBanditsParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numForestBanditsParties.Location = New System.Drawing.Point(147, 153)
        Me.numForestBanditsParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numForestBanditsParties.Name = "numForestBanditsParties"
        Me.numForestBanditsParties.Size = New System.Drawing.Size(63, 23)
        Me.numForestBanditsParties.TabIndex = 10
        '
        'numSteppeBanditsParties
        '
        Me.numSteppeBanditsParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSteppeBanditsParties.Location = New System.Drawing.Point(147, 124)
        Me.numSteppeBanditsParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSteppeBanditsParties.Name = "numSteppeBanditsParties"
        Me.numSteppeBanditsParties.Size = New System.Drawing.Size(63, 23)
        Me.numSteppeBanditsParties.TabIndex = 7
        '
        'numLootersParties
        '
        Me.numLootersParties.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLootersParties.Location = New System.Drawing.Point(147, 66)
        Me.numLootersParties.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLootersParties.Name = "numLootersParties"
        Me.numLootersParties.Size = New System.Drawing.Size(63, 23)
        Me.numLootersParties.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 26)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "最小规模"
        '
        'numSeaRaidersMax
        '
        Me.numSeaRaidersMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSeaRaidersMax.Location = New System.Drawing.Point(75, 269)
        Me.numSeaRaidersMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSeaRaidersMax.Name = "numSeaRaidersMax"
        Me.numSeaRaidersMax.Size = New System.Drawing.Size(63, 23)
        Me.numSeaRaidersMax.TabIndex = 21
        '
        'numMountainBanditsMax
        '
        Me.numMountainBanditsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMountainBanditsMax.Location = New System.Drawing.Point(75, 182)
        Me.numMountainBanditsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMountainBanditsMax.Name = "numMountainBanditsMax"
        Me.numMountainBanditsMax.Size = New System.Drawing.Size(63, 23)
        Me.numMountainBanditsMax.TabIndex = 12
        '
        'numForestBanditsMax
        '
        Me.numForestBanditsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numForestBanditsMax.Location = New System.Drawing.Point(75, 153)
        Me.numForestBanditsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numForestBanditsMax.Name = "numForestBanditsMax"
        Me.numForestBanditsMax.Size = New System.Drawing.Size(63, 23)
        Me.numForestBanditsMax.TabIndex = 9
        '
        'lblMountainBandits
        '
        Me.lblMountainBandits.AutoSize = True
        Me.lblMountainBandits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMountainBandits.Location = New System.Drawing.Point(216, 184)
        Me.lblMountainBandits.Name = "lblMountainBandits"
        Me.lblMountainBandits.Size = New System.Drawing.Size(270, 16)
        Me.lblMountainBandits.TabIndex = 21
        Me.lblMountainBandits.Text = "山贼（默认：4 / 60，16）"
        '
        'numMountainBanditsMin
        '
        Me.numMountainBanditsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMountainBanditsMin.Location = New System.Drawing.Point(6, 182)
        Me.numMountainBanditsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMountainBanditsMin.Name = "numMountainBanditsMin"
        Me.numMountainBanditsMin.Size = New System.Drawing.Size(63, 23)
        Me.numMountainBanditsMin.TabIndex = 11
        '
        'lblSeaRaiders
        '
        Me.lblSeaRaiders.AutoSize = True
        Me.lblSeaRaiders.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeaRaiders.Location = New System.Drawing.Point(216, 271)
        Me.lblSeaRaiders.Name = "lblSeaRaiders"
        Me.lblSeaRaiders.Size = New System.Drawing.Size(239, 16)
        Me.lblSeaRaiders.TabIndex = 19
        Me.lblSeaRaiders.Text = "海寇（默认：5 / 50，16）"
        '
        'numSeaRaidersMin
        '
        Me.numSeaRaidersMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSeaRaidersMin.Location = New System.Drawing.Point(6, 269)
        Me.numSeaRaidersMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSeaRaidersMin.Name = "numSeaRaidersMin"
        Me.numSeaRaidersMin.Size = New System.Drawing.Size(63, 23)
        Me.numSeaRaidersMin.TabIndex = 20
        '
        'lblForestBandits
        '
        Me.lblForestBandits.AutoSize = True
        Me.lblForestBandits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForestBandits.Location = New System.Drawing.Point(216, 155)
        Me.lblForestBandits.Name = "lblForestBandits"
        Me.lblForestBandits.Size = New System.Drawing.Size(252, 16)
        Me.lblForestBandits.TabIndex = 17
        Me.lblForestBandits.Text = "森林强盗（默认：4 / 52，16）"
        '
        'numForestBanditsMin
        '
        Me.numForestBanditsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numForestBanditsMin.Location = New System.Drawing.Point(6, 153)
        Me.numForestBanditsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numForestBanditsMin.Name = "numForestBanditsMin"
        Me.numForestBanditsMin.Size = New System.Drawing.Size(63, 23)
        Me.numForestBanditsMin.TabIndex = 8
        '
        'numSteppeBanditsMax
        '
        Me.numSteppeBanditsMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSteppeBanditsMax.Location = New System.Drawing.Point(75, 124)
        Me.numSteppeBanditsMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSteppeBanditsMax.Name = "numSteppeBanditsMax"
        Me.numSteppeBanditsMax.Size = New System.Drawing.Size(63, 23)
        Me.numSteppeBanditsMax.TabIndex = 6
        '
        'numManhuntersMax
        '
        Me.numManhuntersMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numManhuntersMax.Location = New System.Drawing.Point(75, 95)
        Me.numManhuntersMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numManhuntersMax.Name = "numManhuntersMax"
        Me.numManhuntersMax.Size = New System.Drawing.Size(63, 23)
        Me.numManhuntersMax.TabIndex = 4
        '
        'numLootersMax
        '
        Me.numLootersMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLootersMax.Location = New System.Drawing.Point(75, 66)
        Me.numLootersMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLootersMax.Name = "numLootersMax"
        Me.numLootersMax.Size = New System.Drawing.Size(63, 23)
        Me.numLootersMax.TabIndex = 1
        '
        'lblManhunters
        '
        Me.lblManhunters.AutoSize = True
        Me.lblManhunters.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblManhunters.Location = New System.Drawing.Point(216, 97)
        Me.lblManhunters.Name = "lblManhunters"
        Me.lblManhunters.Size = New System.Drawing.Size(207, 16)
        Me.lblManhunters.TabIndex = 12
        Me.lblManhunters.Text = "赏金猎人（默认：9 / 40）"
        '
        'numManhuntersMin
        '
        Me.numManhuntersMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numManhuntersMin.Location = New System.Drawing.Point(6, 95)
        Me.numManhuntersMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numManhuntersMin.Name = "numManhuntersMin"
        Me.numManhuntersMin.Size = New System.Drawing.Size(63, 23)
        Me.numManhuntersMin.TabIndex = 3
        '
        'lblSteppeBandits
        '
        Me.lblSteppeBandits.AutoSize = True
        Me.lblSteppeBandits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSteppeBandits.Location = New System.Drawing.Point(216, 126)
        Me.lblSteppeBandits.Name = "lblSteppeBandits"
        Me.lblSteppeBandits.Size = New System.Drawing.Size(258, 16)
        Me.lblSteppeBandits.TabIndex = 6
        Me.lblSteppeBandits.Text = "草原强盗（默认：4 / 58，16）"
        '
        'numSteppeBanditsMin
        '
        Me.numSteppeBanditsMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSteppeBanditsMin.Location = New System.Drawing.Point(6, 124)
        Me.numSteppeBanditsMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSteppeBanditsMin.Name = "numSteppeBanditsMin"
        Me.numSteppeBanditsMin.Size = New System.Drawing.Size(63, 23)
        Me.numSteppeBanditsMin.TabIndex = 5
        '
        'lblLooters
        '
        Me.lblLooters.AutoSize = True
        Me.lblLooters.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLooters.Location = New System.Drawing.Point(216, 68)
        Me.lblLooters.Name = "lblLooters"
        Me.lblLooters.Size = New System.Drawing.Size(204, 16)
        Me.lblLooters.TabIndex = 4
        Me.lblLooters.Text = "匪徒（默认：3 / 45，42）"
        '
        'numLootersMin
        '
        Me.numLootersMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLootersMin.Location = New System.Drawing.Point(6, 66)
        Me.numLootersMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLootersMin.Name = "numLootersMin"
        Me.numLootersMin.Size = New System.Drawing.Size(63, 23)
        Me.numLootersMin.TabIndex = 0
        '
        'numSpawnTime
        '
        Me.numSpawnTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSpawnTime.Location = New System.Drawing.Point(26, 362)
        Me.numSpawnTime.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSpawnTime.Name = "numSpawnTime"
        Me.numSpawnTime.Size = New System.Drawing.Size(63, 23)
        Me.numSpawnTime.TabIndex = 1
        '
        'lblSpawnTime
        '
        Me.lblSpawnTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpawnTime.Location = New System.Drawing.Point(95, 362)
        Me.lblSpawnTime.Name = "lblSpawnTime"
        Me.lblSpawnTime.Size = New System.Drawing.Size(499, 53)
        Me.lblSpawnTime.TabIndex = 33
        Me.lblSpawnTime.Text = "小时后，强盗部队重置一次（默认：36）"
        '
        'ucPartySizeBandits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numSpawnTime)
        Me.Controls.Add(Me.lblSpawnTime)
        Me.Controls.Add(Me.grpPartySize)
        Me.Name = "ucPartySizeBandits"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.grpPartySize.ResumeLayout(False)
        Me.grpPartySize.PerformLayout()
        CType(Me.numTundraBanditsParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTundraBanditsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTundraBanditsMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesertBanditsParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesertBanditsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDesertBanditsMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSeaRaidersParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMountainBanditsParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numForestBanditsParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSteppeBanditsParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLootersParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSeaRaidersMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMountainBanditsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numForestBanditsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMountainBanditsMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSeaRaidersMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numForestBanditsMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSteppeBanditsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numManhuntersMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLootersMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numManhuntersMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSteppeBanditsMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLootersMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpawnTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpPartySize As System.Windows.Forms.GroupBox
    Friend WithEvents numSteppeBanditsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents numManhuntersMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLootersMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblManhunters As System.Windows.Forms.Label
    Friend WithEvents numManhuntersMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSteppeBandits As System.Windows.Forms.Label
    Friend WithEvents numSteppeBanditsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLooters As System.Windows.Forms.Label
    Friend WithEvents numLootersMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numSeaRaidersMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMountainBanditsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents numForestBanditsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMountainBandits As System.Windows.Forms.Label
    Friend WithEvents numMountainBanditsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSeaRaiders As System.Windows.Forms.Label
    Friend WithEvents numSeaRaidersMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblForestBandits As System.Windows.Forms.Label
    Friend WithEvents numForestBanditsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numSeaRaidersParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMountainBanditsParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents numForestBanditsParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSteppeBanditsParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLootersParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTundraBanditsParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTundraBanditsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numTundraBanditsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDesertBanditsParties As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDesertBanditsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numDesertBanditsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numSpawnTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSpawnTime As System.Windows.Forms.Label

End Class
End Namespace
