Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPartySize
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPartySize))
        Me.lblMoralePerLeadership = New System.Windows.Forms.Label()
        Me.numMoralePerLeadershipKing = New System.Windows.Forms.NumericUpDown()
        Me.lblMoraleLostPerHero = New System.Windows.Forms.Label()
        Me.numMoraleLostPerHero = New System.Windows.Forms.NumericUpDown()
        Me.lblPayTroopsTimer = New System.Windows.Forms.Label()
        Me.numPayTroopsTimer = New System.Windows.Forms.NumericUpDown()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.numBasePartySize = New System.Windows.Forms.NumericUpDown()
        Me.lblBasePartySize = New System.Windows.Forms.Label()
        Me.numRenownPerTroop = New System.Windows.Forms.NumericUpDown()
        Me.lblRenownPerTroop = New System.Windows.Forms.Label()
        Me.numSizePerLeadership = New System.Windows.Forms.NumericUpDown()
        Me.lblSizePerLeadership = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numMoralePerLeadershipNotKing = New System.Windows.Forms.NumericUpDown()
        Me.numBasePartySizeAverage = New System.Windows.Forms.NumericUpDown()
        Me.numBasePartySizePoor = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numBasePartySizeGood = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numSizePerLeadershipGood = New System.Windows.Forms.NumericUpDown()
        Me.numSizePerLeadershipPoor = New System.Windows.Forms.NumericUpDown()
        Me.numSizePerLeadershipAverage = New System.Windows.Forms.NumericUpDown()
        Me.numRenownPerTroopGood = New System.Windows.Forms.NumericUpDown()
        Me.numRenownPerTroopPoor = New System.Windows.Forms.NumericUpDown()
        Me.numRenownPerTroopAverage = New System.Windows.Forms.NumericUpDown()
        CType(Me.numMoralePerLeadershipKing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMoraleLostPerHero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPayTroopsTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBasePartySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRenownPerTroop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSizePerLeadership, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMoralePerLeadershipNotKing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBasePartySizeAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBasePartySizePoor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBasePartySizeGood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSizePerLeadershipGood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSizePerLeadershipPoor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSizePerLeadershipAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRenownPerTroopGood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRenownPerTroopPoor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRenownPerTroopAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMoralePerLeadership
        '
        Me.lblMoralePerLeadership.AutoSize = True
        Me.lblMoralePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoralePerLeadership.Location = New System.Drawing.Point(95, 287)
        Me.lblMoralePerLeadership.Name = "lblMoralePerLeadership"
        Me.lblMoralePerLeadership.Size = New System.Drawing.Size(463, 13)
        Me.lblMoralePerLeadership.TabIndex = 12
        Me.lblMoralePerLeadership.Text = "Increase in morale for each point of leadership when you are king (Default is 15)"
        '
        'numMoralePerLeadershipKing
        '
        Me.numMoralePerLeadershipKing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoralePerLeadershipKing.Location = New System.Drawing.Point(26, 285)
        Me.numMoralePerLeadershipKing.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMoralePerLeadershipKing.Name = "numMoralePerLeadershipKing"
        Me.numMoralePerLeadershipKing.Size = New System.Drawing.Size(63, 20)
        Me.numMoralePerLeadershipKing.TabIndex = 13
        '
        'lblMoraleLostPerHero
        '
        Me.lblMoraleLostPerHero.AutoSize = True
        Me.lblMoraleLostPerHero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoraleLostPerHero.Location = New System.Drawing.Point(95, 258)
        Me.lblMoraleLostPerHero.Name = "lblMoraleLostPerHero"
        Me.lblMoraleLostPerHero.Size = New System.Drawing.Size(300, 13)
        Me.lblMoraleLostPerHero.TabIndex = 4
        Me.lblMoraleLostPerHero.Text = "Morale lost for each hero in your party (Default is 1)"
        '
        'numMoraleLostPerHero
        '
        Me.numMoraleLostPerHero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoraleLostPerHero.Location = New System.Drawing.Point(26, 256)
        Me.numMoraleLostPerHero.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMoraleLostPerHero.Name = "numMoraleLostPerHero"
        Me.numMoraleLostPerHero.Size = New System.Drawing.Size(63, 20)
        Me.numMoraleLostPerHero.TabIndex = 12
        '
        'lblPayTroopsTimer
        '
        Me.lblPayTroopsTimer.AutoSize = True
        Me.lblPayTroopsTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayTroopsTimer.Location = New System.Drawing.Point(95, 435)
        Me.lblPayTroopsTimer.Name = "lblPayTroopsTimer"
        Me.lblPayTroopsTimer.Size = New System.Drawing.Size(322, 13)
        Me.lblPayTroopsTimer.TabIndex = 14
        Me.lblPayTroopsTimer.Text = "How often you pay your troops (in hours; default is 168)"
        '
        'numPayTroopsTimer
        '
        Me.numPayTroopsTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPayTroopsTimer.Location = New System.Drawing.Point(26, 433)
        Me.numPayTroopsTimer.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPayTroopsTimer.Name = "numPayTroopsTimer"
        Me.numPayTroopsTimer.Size = New System.Drawing.Size(63, 20)
        Me.numPayTroopsTimer.TabIndex = 16
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 349)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(601, 75)
        Me.TextBox1.TabIndex = 15
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'numBasePartySize
        '
        Me.numBasePartySize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBasePartySize.Location = New System.Drawing.Point(26, 91)
        Me.numBasePartySize.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBasePartySize.Name = "numBasePartySize"
        Me.numBasePartySize.Size = New System.Drawing.Size(48, 20)
        Me.numBasePartySize.TabIndex = 0
        '
        'lblBasePartySize
        '
        Me.lblBasePartySize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasePartySize.Location = New System.Drawing.Point(372, 88)
        Me.lblBasePartySize.Name = "lblBasePartySize"
        Me.lblBasePartySize.Size = New System.Drawing.Size(226, 32)
        Me.lblBasePartySize.TabIndex = 4
        Me.lblBasePartySize.Text = "Base party size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Defaults - WB: 30, WF&&S: 30/20/10"
        '
        'numRenownPerTroop
        '
        Me.numRenownPerTroop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRenownPerTroop.Location = New System.Drawing.Point(26, 181)
        Me.numRenownPerTroop.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRenownPerTroop.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRenownPerTroop.Name = "numRenownPerTroop"
        Me.numRenownPerTroop.Size = New System.Drawing.Size(48, 20)
        Me.numRenownPerTroop.TabIndex = 2
        Me.numRenownPerTroop.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblRenownPerTroop
        '
        Me.lblRenownPerTroop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRenownPerTroop.Location = New System.Drawing.Point(372, 176)
        Me.lblRenownPerTroop.Name = "lblRenownPerTroop"
        Me.lblRenownPerTroop.Size = New System.Drawing.Size(226, 44)
        Me.lblRenownPerTroop.TabIndex = 6
        Me.lblRenownPerTroop.Text = "Renown needed to increase max party size by 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Defaults - WB:25, WF&&S: 1" & _
    "5/20/25)"
        '
        'numSizePerLeadership
        '
        Me.numSizePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSizePerLeadership.Location = New System.Drawing.Point(26, 136)
        Me.numSizePerLeadership.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSizePerLeadership.Name = "numSizePerLeadership"
        Me.numSizePerLeadership.Size = New System.Drawing.Size(48, 20)
        Me.numSizePerLeadership.TabIndex = 1
        '
        'lblSizePerLeadership
        '
        Me.lblSizePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSizePerLeadership.Location = New System.Drawing.Point(372, 126)
        Me.lblSizePerLeadership.Name = "lblSizePerLeadership"
        Me.lblSizePerLeadership.Size = New System.Drawing.Size(229, 45)
        Me.lblSizePerLeadership.TabIndex = 12
        Me.lblSizePerLeadership.Text = "Increase in max party size for each point of leadership" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Defaults -" & _
    " WB: 5, WF&&S: 10/7/5)"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(582, 22)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "Party Size"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 222)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(582, 22)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Party Morale"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(95, 311)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(485, 31)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = "Increase in morale for each point of leadership when you are not king" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Defaults - " & _
    "WB: 12, WF&&S: 10)"
        '
        'numMoralePerLeadershipNotKing
        '
        Me.numMoralePerLeadershipNotKing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoralePerLeadershipNotKing.Location = New System.Drawing.Point(26, 314)
        Me.numMoralePerLeadershipNotKing.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMoralePerLeadershipNotKing.Name = "numMoralePerLeadershipNotKing"
        Me.numMoralePerLeadershipNotKing.Size = New System.Drawing.Size(63, 20)
        Me.numMoralePerLeadershipNotKing.TabIndex = 14
        '
        'numBasePartySizeAverage
        '
        Me.numBasePartySizeAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBasePartySizeAverage.Location = New System.Drawing.Point(206, 91)
        Me.numBasePartySizeAverage.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBasePartySizeAverage.Name = "numBasePartySizeAverage"
        Me.numBasePartySizeAverage.Size = New System.Drawing.Size(48, 20)
        Me.numBasePartySizeAverage.TabIndex = 6
        '
        'numBasePartySizePoor
        '
        Me.numBasePartySizePoor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBasePartySizePoor.Location = New System.Drawing.Point(116, 91)
        Me.numBasePartySizePoor.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBasePartySizePoor.Name = "numBasePartySizePoor"
        Me.numBasePartySizePoor.Size = New System.Drawing.Size(48, 20)
        Me.numBasePartySizePoor.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(101, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 42)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = """Poor""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Campaign AI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(WF&&S only)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numBasePartySizeGood
        '
        Me.numBasePartySizeGood.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBasePartySizeGood.Location = New System.Drawing.Point(296, 91)
        Me.numBasePartySizeGood.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBasePartySizeGood.Name = "numBasePartySizeGood"
        Me.numBasePartySizeGood.Size = New System.Drawing.Size(48, 20)
        Me.numBasePartySizeGood.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(191, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 42)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = """Average""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Campaign AI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(WF&&S only)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(281, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 42)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = """Good""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Campaign AI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(WF&&S only)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(11, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 42)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "M&&B / Warband"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numSizePerLeadershipGood
        '
        Me.numSizePerLeadershipGood.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSizePerLeadershipGood.Location = New System.Drawing.Point(296, 136)
        Me.numSizePerLeadershipGood.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSizePerLeadershipGood.Name = "numSizePerLeadershipGood"
        Me.numSizePerLeadershipGood.Size = New System.Drawing.Size(48, 20)
        Me.numSizePerLeadershipGood.TabIndex = 10
        '
        'numSizePerLeadershipPoor
        '
        Me.numSizePerLeadershipPoor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSizePerLeadershipPoor.Location = New System.Drawing.Point(116, 136)
        Me.numSizePerLeadershipPoor.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSizePerLeadershipPoor.Name = "numSizePerLeadershipPoor"
        Me.numSizePerLeadershipPoor.Size = New System.Drawing.Size(48, 20)
        Me.numSizePerLeadershipPoor.TabIndex = 4
        '
        'numSizePerLeadershipAverage
        '
        Me.numSizePerLeadershipAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSizePerLeadershipAverage.Location = New System.Drawing.Point(206, 136)
        Me.numSizePerLeadershipAverage.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSizePerLeadershipAverage.Name = "numSizePerLeadershipAverage"
        Me.numSizePerLeadershipAverage.Size = New System.Drawing.Size(48, 20)
        Me.numSizePerLeadershipAverage.TabIndex = 7
        '
        'numRenownPerTroopGood
        '
        Me.numRenownPerTroopGood.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRenownPerTroopGood.Location = New System.Drawing.Point(296, 181)
        Me.numRenownPerTroopGood.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRenownPerTroopGood.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRenownPerTroopGood.Name = "numRenownPerTroopGood"
        Me.numRenownPerTroopGood.Size = New System.Drawing.Size(48, 20)
        Me.numRenownPerTroopGood.TabIndex = 11
        Me.numRenownPerTroopGood.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numRenownPerTroopPoor
        '
        Me.numRenownPerTroopPoor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRenownPerTroopPoor.Location = New System.Drawing.Point(116, 181)
        Me.numRenownPerTroopPoor.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRenownPerTroopPoor.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRenownPerTroopPoor.Name = "numRenownPerTroopPoor"
        Me.numRenownPerTroopPoor.Size = New System.Drawing.Size(48, 20)
        Me.numRenownPerTroopPoor.TabIndex = 5
        Me.numRenownPerTroopPoor.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numRenownPerTroopAverage
        '
        Me.numRenownPerTroopAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRenownPerTroopAverage.Location = New System.Drawing.Point(206, 181)
        Me.numRenownPerTroopAverage.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRenownPerTroopAverage.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRenownPerTroopAverage.Name = "numRenownPerTroopAverage"
        Me.numRenownPerTroopAverage.Size = New System.Drawing.Size(48, 20)
        Me.numRenownPerTroopAverage.TabIndex = 8
        Me.numRenownPerTroopAverage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ucPartySize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numRenownPerTroopGood)
        Me.Controls.Add(Me.numRenownPerTroopPoor)
        Me.Controls.Add(Me.numRenownPerTroopAverage)
        Me.Controls.Add(Me.numSizePerLeadershipGood)
        Me.Controls.Add(Me.numSizePerLeadershipPoor)
        Me.Controls.Add(Me.numSizePerLeadershipAverage)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numBasePartySizeGood)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numBasePartySizePoor)
        Me.Controls.Add(Me.numBasePartySizeAverage)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numMoralePerLeadershipNotKing)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSizePerLeadership)
        Me.Controls.Add(Me.lblMoralePerLeadership)
        Me.Controls.Add(Me.numSizePerLeadership)
        Me.Controls.Add(Me.lblRenownPerTroop)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.numRenownPerTroop)
        Me.Controls.Add(Me.numMoralePerLeadershipKing)
        Me.Controls.Add(Me.lblBasePartySize)
        Me.Controls.Add(Me.numBasePartySize)
        Me.Controls.Add(Me.lblMoraleLostPerHero)
        Me.Controls.Add(Me.lblPayTroopsTimer)
        Me.Controls.Add(Me.numMoraleLostPerHero)
        Me.Controls.Add(Me.numPayTroopsTimer)
        Me.Name = "ucPartySize"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numMoralePerLeadershipKing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMoraleLostPerHero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPayTroopsTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBasePartySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRenownPerTroop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSizePerLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMoralePerLeadershipNotKing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBasePartySizeAverage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBasePartySizePoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBasePartySizeGood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSizePerLeadershipGood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSizePerLeadershipPoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSizePerLeadershipAverage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRenownPerTroopGood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRenownPerTroopPoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRenownPerTroopAverage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMoralePerLeadership As System.Windows.Forms.Label
    Friend WithEvents numMoralePerLeadershipKing As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMoraleLostPerHero As System.Windows.Forms.Label
    Friend WithEvents numMoraleLostPerHero As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPayTroopsTimer As System.Windows.Forms.Label
    Friend WithEvents numPayTroopsTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents numBasePartySize As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBasePartySize As System.Windows.Forms.Label
    Friend WithEvents numRenownPerTroop As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRenownPerTroop As System.Windows.Forms.Label
    Friend WithEvents numSizePerLeadership As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSizePerLeadership As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numMoralePerLeadershipNotKing As System.Windows.Forms.NumericUpDown
    Friend WithEvents numBasePartySizeAverage As System.Windows.Forms.NumericUpDown
    Friend WithEvents numBasePartySizePoor As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numBasePartySizeGood As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numSizePerLeadershipGood As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSizePerLeadershipPoor As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSizePerLeadershipAverage As System.Windows.Forms.NumericUpDown
    Friend WithEvents numRenownPerTroopGood As System.Windows.Forms.NumericUpDown
    Friend WithEvents numRenownPerTroopPoor As System.Windows.Forms.NumericUpDown
    Friend WithEvents numRenownPerTroopAverage As System.Windows.Forms.NumericUpDown

End Class
End Namespace
