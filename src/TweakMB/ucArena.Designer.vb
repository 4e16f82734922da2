Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucArena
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
        Me.lblRenown = New System.Windows.Forms.Label
        Me.numRenown = New System.Windows.Forms.NumericUpDown
        Me.grpTournamentBets = New System.Windows.Forms.GroupBox
        Me.lblBet2 = New System.Windows.Forms.Label
        Me.numBet2 = New System.Windows.Forms.NumericUpDown
        Me.lblBet5 = New System.Windows.Forms.Label
        Me.numBet5 = New System.Windows.Forms.NumericUpDown
        Me.lblBet4 = New System.Windows.Forms.Label
        Me.numBet4 = New System.Windows.Forms.NumericUpDown
        Me.lblBet3 = New System.Windows.Forms.Label
        Me.numBet3 = New System.Windows.Forms.NumericUpDown
        Me.lblBet1 = New System.Windows.Forms.Label
        Me.numBet1 = New System.Windows.Forms.NumericUpDown
        Me.grpMeleeRewards = New System.Windows.Forms.GroupBox
        Me.lblMeleeTier2 = New System.Windows.Forms.Label
        Me.lblMeleeTier5 = New System.Windows.Forms.Label
        Me.lblMeleeTier4 = New System.Windows.Forms.Label
        Me.lblMeleeTier3 = New System.Windows.Forms.Label
        Me.numMeleeReward2 = New System.Windows.Forms.NumericUpDown
        Me.lblMeleeTier1 = New System.Windows.Forms.Label
        Me.numMeleeReward1 = New System.Windows.Forms.NumericUpDown
        Me.lblMeleeRewardHeader = New System.Windows.Forms.Label
        Me.numMeleeReward3 = New System.Windows.Forms.NumericUpDown
        Me.numMeleeReward4 = New System.Windows.Forms.NumericUpDown
        Me.lblMeleeToDefeatHeader = New System.Windows.Forms.Label
        Me.numMeleeToDefeat2 = New System.Windows.Forms.NumericUpDown
        Me.numMeleeReward5 = New System.Windows.Forms.NumericUpDown
        Me.numMeleeToDefeat4 = New System.Windows.Forms.NumericUpDown
        Me.numMeleeToDefeat3 = New System.Windows.Forms.NumericUpDown
        Me.numMeleeToDefeat1 = New System.Windows.Forms.NumericUpDown
        Me.lblMeleeReward2 = New System.Windows.Forms.Label
        Me.lblMeleeReward5 = New System.Windows.Forms.Label
        Me.lblMeleeReward4 = New System.Windows.Forms.Label
        Me.lblMeleeReward3 = New System.Windows.Forms.Label
        Me.lblMeleeReward1 = New System.Windows.Forms.Label
        Me.numRelationGainedWithTown = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.numXPGained = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.numRenown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTournamentBets.SuspendLayout()
        CType(Me.numBet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMeleeRewards.SuspendLayout()
        CType(Me.numMeleeReward2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeReward1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeReward3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeReward4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeToDefeat2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeReward5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeToDefeat4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeToDefeat3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeleeToDefeat1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRelationGainedWithTown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numXPGained, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblRenown
        '
        Me.lblRenown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRenown.Location = New System.Drawing.Point(359, 52)
        Me.lblRenown.Name = "lblRenown"
        Me.lblRenown.Size = New System.Drawing.Size(245, 36)
        Me.lblRenown.TabIndex = 0
        Me.lblRenown.Text = "Renown for winning a tournament" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Default is 20)"
        '
        'numRenown
        '
        Me.numRenown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRenown.Location = New System.Drawing.Point(290, 54)
        Me.numRenown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRenown.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numRenown.Name = "numRenown"
        Me.numRenown.Size = New System.Drawing.Size(63, 23)
        Me.numRenown.TabIndex = 1
        '
        'grpTournamentBets
        '
        Me.grpTournamentBets.Controls.Add(Me.lblBet2)
        Me.grpTournamentBets.Controls.Add(Me.numBet2)
        Me.grpTournamentBets.Controls.Add(Me.lblBet5)
        Me.grpTournamentBets.Controls.Add(Me.numBet5)
        Me.grpTournamentBets.Controls.Add(Me.lblBet4)
        Me.grpTournamentBets.Controls.Add(Me.numBet4)
        Me.grpTournamentBets.Controls.Add(Me.lblBet3)
        Me.grpTournamentBets.Controls.Add(Me.numBet3)
        Me.grpTournamentBets.Controls.Add(Me.lblBet1)
        Me.grpTournamentBets.Controls.Add(Me.numBet1)
        Me.grpTournamentBets.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTournamentBets.ForeColor = System.Drawing.Color.Black
        Me.grpTournamentBets.Location = New System.Drawing.Point(20, 23)
        Me.grpTournamentBets.Name = "grpTournamentBets"
        Me.grpTournamentBets.Size = New System.Drawing.Size(253, 177)
        Me.grpTournamentBets.TabIndex = 0
        Me.grpTournamentBets.TabStop = False
        Me.grpTournamentBets.Text = "Tournament Bet Amounts"
        '
        'lblBet2
        '
        Me.lblBet2.AutoSize = True
        Me.lblBet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBet2.Location = New System.Drawing.Point(75, 60)
        Me.lblBet2.Name = "lblBet2"
        Me.lblBet2.Size = New System.Drawing.Size(164, 16)
        Me.lblBet2.TabIndex = 12
        Me.lblBet2.Text = "Bet 2 (Default is 50)"
        '
        'numBet2
        '
        Me.numBet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBet2.Location = New System.Drawing.Point(6, 58)
        Me.numBet2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBet2.Name = "numBet2"
        Me.numBet2.Size = New System.Drawing.Size(63, 23)
        Me.numBet2.TabIndex = 1
        '
        'lblBet5
        '
        Me.lblBet5.AutoSize = True
        Me.lblBet5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBet5.Location = New System.Drawing.Point(75, 147)
        Me.lblBet5.Name = "lblBet5"
        Me.lblBet5.Size = New System.Drawing.Size(156, 16)
        Me.lblBet5.TabIndex = 10
        Me.lblBet5.Text = "Bet 5 (Default is 5)"
        '
        'numBet5
        '
        Me.numBet5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBet5.Location = New System.Drawing.Point(6, 145)
        Me.numBet5.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBet5.Name = "numBet5"
        Me.numBet5.Size = New System.Drawing.Size(63, 23)
        Me.numBet5.TabIndex = 4
        '
        'lblBet4
        '
        Me.lblBet4.AutoSize = True
        Me.lblBet4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBet4.Location = New System.Drawing.Point(75, 118)
        Me.lblBet4.Name = "lblBet4"
        Me.lblBet4.Size = New System.Drawing.Size(164, 16)
        Me.lblBet4.TabIndex = 8
        Me.lblBet4.Text = "Bet 4 (Default is 10)"
        '
        'numBet4
        '
        Me.numBet4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBet4.Location = New System.Drawing.Point(6, 116)
        Me.numBet4.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBet4.Name = "numBet4"
        Me.numBet4.Size = New System.Drawing.Size(63, 23)
        Me.numBet4.TabIndex = 3
        '
        'lblBet3
        '
        Me.lblBet3.AutoSize = True
        Me.lblBet3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBet3.Location = New System.Drawing.Point(75, 89)
        Me.lblBet3.Name = "lblBet3"
        Me.lblBet3.Size = New System.Drawing.Size(164, 16)
        Me.lblBet3.TabIndex = 6
        Me.lblBet3.Text = "Bet 3 (Default is 20)"
        '
        'numBet3
        '
        Me.numBet3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBet3.Location = New System.Drawing.Point(6, 87)
        Me.numBet3.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBet3.Name = "numBet3"
        Me.numBet3.Size = New System.Drawing.Size(63, 23)
        Me.numBet3.TabIndex = 2
        '
        'lblBet1
        '
        Me.lblBet1.AutoSize = True
        Me.lblBet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBet1.Location = New System.Drawing.Point(75, 31)
        Me.lblBet1.Name = "lblBet1"
        Me.lblBet1.Size = New System.Drawing.Size(172, 16)
        Me.lblBet1.TabIndex = 4
        Me.lblBet1.Text = "Bet 1 (Default is 100)"
        '
        'numBet1
        '
        Me.numBet1.BackColor = System.Drawing.SystemColors.Window
        Me.numBet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBet1.Location = New System.Drawing.Point(6, 29)
        Me.numBet1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBet1.Name = "numBet1"
        Me.numBet1.Size = New System.Drawing.Size(63, 23)
        Me.numBet1.TabIndex = 0
        '
        'grpMeleeRewards
        '
        Me.grpMeleeRewards.Controls.Add(Me.lblMeleeTier2)
        Me.grpMeleeRewards.Controls.Add(Me.lblMeleeTier5)
        Me.grpMeleeRewards.Controls.Add(Me.lblMeleeTier4)
        Me.grpMeleeRewards.Controls.Add(Me.lblMeleeTier3)
        Me.grpMeleeRewards.Controls.Add(Me.numMeleeReward2)
        Me.grpMeleeRewards.Controls.Add(Me.lblMeleeTier1)
        Me.grpMeleeRewards.Controls.Add(Me.numMeleeReward1)
        Me.grpMeleeRewards.Controls.Add(Me.lblMeleeRewardHeader)
        Me.grpMeleeRewards.Controls.Add(Me.numMeleeReward3)
        Me.grpMeleeRewards.Controls.Add(Me.numMeleeReward4)
        Me.grpMeleeRewards.Controls.Add(Me.lblMeleeToDefeatHeader)
        Me.grpMeleeRewards.Controls.Add(Me.numMeleeToDefeat2)
        Me.grpMeleeRewards.Controls.Add(Me.numMeleeReward5)
        Me.grpMeleeRewards.Controls.Add(Me.numMeleeToDefeat4)
        Me.grpMeleeRewards.Controls.Add(Me.numMeleeToDefeat3)
        Me.grpMeleeRewards.Controls.Add(Me.numMeleeToDefeat1)
        Me.grpMeleeRewards.Controls.Add(Me.lblMeleeReward2)
        Me.grpMeleeRewards.Controls.Add(Me.lblMeleeReward5)
        Me.grpMeleeRewards.Controls.Add(Me.lblMeleeReward4)
        Me.grpMeleeRewards.Controls.Add(Me.lblMeleeReward3)
        Me.grpMeleeRewards.Controls.Add(Me.lblMeleeReward1)
        Me.grpMeleeRewards.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpMeleeRewards.ForeColor = System.Drawing.Color.Black
        Me.grpMeleeRewards.Location = New System.Drawing.Point(20, 235)
        Me.grpMeleeRewards.Name = "grpMeleeRewards"
        Me.grpMeleeRewards.Size = New System.Drawing.Size(375, 212)
        Me.grpMeleeRewards.TabIndex = 4
        Me.grpMeleeRewards.TabStop = False
        Me.grpMeleeRewards.Text = "Arena Melee Rewards"
        '
        'lblMeleeTier2
        '
        Me.lblMeleeTier2.AutoSize = True
        Me.lblMeleeTier2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeleeTier2.Location = New System.Drawing.Point(6, 98)
        Me.lblMeleeTier2.Name = "lblMeleeTier2"
        Me.lblMeleeTier2.Size = New System.Drawing.Size(52, 16)
        Me.lblMeleeTier2.TabIndex = 24
        Me.lblMeleeTier2.Text = "Tier 2:"
        '
        'lblMeleeTier5
        '
        Me.lblMeleeTier5.AutoSize = True
        Me.lblMeleeTier5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeleeTier5.Location = New System.Drawing.Point(6, 185)
        Me.lblMeleeTier5.Name = "lblMeleeTier5"
        Me.lblMeleeTier5.Size = New System.Drawing.Size(86, 16)
        Me.lblMeleeTier5.TabIndex = 23
        Me.lblMeleeTier5.Text = "Tier 5:  All"
        '
        'lblMeleeTier4
        '
        Me.lblMeleeTier4.AutoSize = True
        Me.lblMeleeTier4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeleeTier4.Location = New System.Drawing.Point(6, 156)
        Me.lblMeleeTier4.Name = "lblMeleeTier4"
        Me.lblMeleeTier4.Size = New System.Drawing.Size(52, 16)
        Me.lblMeleeTier4.TabIndex = 22
        Me.lblMeleeTier4.Text = "Tier 4:"
        '
        'lblMeleeTier3
        '
        Me.lblMeleeTier3.AutoSize = True
        Me.lblMeleeTier3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeleeTier3.Location = New System.Drawing.Point(6, 127)
        Me.lblMeleeTier3.Name = "lblMeleeTier3"
        Me.lblMeleeTier3.Size = New System.Drawing.Size(52, 16)
        Me.lblMeleeTier3.TabIndex = 21
        Me.lblMeleeTier3.Text = "Tier 3:"
        '
        'numMeleeReward2
        '
        Me.numMeleeReward2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeReward2.Location = New System.Drawing.Point(144, 96)
        Me.numMeleeReward2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeReward2.Name = "numMeleeReward2"
        Me.numMeleeReward2.Size = New System.Drawing.Size(63, 23)
        Me.numMeleeReward2.TabIndex = 3
        '
        'lblMeleeTier1
        '
        Me.lblMeleeTier1.AutoSize = True
        Me.lblMeleeTier1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeleeTier1.Location = New System.Drawing.Point(6, 69)
        Me.lblMeleeTier1.Name = "lblMeleeTier1"
        Me.lblMeleeTier1.Size = New System.Drawing.Size(52, 16)
        Me.lblMeleeTier1.TabIndex = 20
        Me.lblMeleeTier1.Text = "Tier 1:"
        '
        'numMeleeReward1
        '
        Me.numMeleeReward1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeReward1.Location = New System.Drawing.Point(144, 67)
        Me.numMeleeReward1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeReward1.Name = "numMeleeReward1"
        Me.numMeleeReward1.Size = New System.Drawing.Size(63, 23)
        Me.numMeleeReward1.TabIndex = 1
        '
        'lblMeleeRewardHeader
        '
        Me.lblMeleeRewardHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeleeRewardHeader.Location = New System.Drawing.Point(141, 29)
        Me.lblMeleeRewardHeader.Name = "lblMeleeRewardHeader"
        Me.lblMeleeRewardHeader.Size = New System.Drawing.Size(75, 35)
        Me.lblMeleeRewardHeader.TabIndex = 19
        Me.lblMeleeRewardHeader.Text = "Reward"
        '
        'numMeleeReward3
        '
        Me.numMeleeReward3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeReward3.Location = New System.Drawing.Point(144, 125)
        Me.numMeleeReward3.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeReward3.Name = "numMeleeReward3"
        Me.numMeleeReward3.Size = New System.Drawing.Size(63, 23)
        Me.numMeleeReward3.TabIndex = 5
        '
        'numMeleeReward4
        '
        Me.numMeleeReward4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeReward4.Location = New System.Drawing.Point(144, 154)
        Me.numMeleeReward4.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeReward4.Name = "numMeleeReward4"
        Me.numMeleeReward4.Size = New System.Drawing.Size(63, 23)
        Me.numMeleeReward4.TabIndex = 7
        '
        'lblMeleeToDefeatHeader
        '
        Me.lblMeleeToDefeatHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeleeToDefeatHeader.Location = New System.Drawing.Point(57, 29)
        Me.lblMeleeToDefeatHeader.Name = "lblMeleeToDefeatHeader"
        Me.lblMeleeToDefeatHeader.Size = New System.Drawing.Size(55, 35)
        Me.lblMeleeToDefeatHeader.TabIndex = 18
        Me.lblMeleeToDefeatHeader.Text = "# to Defeat"
        '
        'numMeleeToDefeat2
        '
        Me.numMeleeToDefeat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeToDefeat2.Location = New System.Drawing.Point(60, 96)
        Me.numMeleeToDefeat2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeToDefeat2.Name = "numMeleeToDefeat2"
        Me.numMeleeToDefeat2.Size = New System.Drawing.Size(63, 23)
        Me.numMeleeToDefeat2.TabIndex = 2
        '
        'numMeleeReward5
        '
        Me.numMeleeReward5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeReward5.Location = New System.Drawing.Point(144, 183)
        Me.numMeleeReward5.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeReward5.Name = "numMeleeReward5"
        Me.numMeleeReward5.Size = New System.Drawing.Size(63, 23)
        Me.numMeleeReward5.TabIndex = 8
        '
        'numMeleeToDefeat4
        '
        Me.numMeleeToDefeat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeToDefeat4.Location = New System.Drawing.Point(60, 154)
        Me.numMeleeToDefeat4.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeToDefeat4.Name = "numMeleeToDefeat4"
        Me.numMeleeToDefeat4.Size = New System.Drawing.Size(63, 23)
        Me.numMeleeToDefeat4.TabIndex = 6
        '
        'numMeleeToDefeat3
        '
        Me.numMeleeToDefeat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeToDefeat3.Location = New System.Drawing.Point(60, 125)
        Me.numMeleeToDefeat3.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeToDefeat3.Name = "numMeleeToDefeat3"
        Me.numMeleeToDefeat3.Size = New System.Drawing.Size(63, 23)
        Me.numMeleeToDefeat3.TabIndex = 4
        '
        'numMeleeToDefeat1
        '
        Me.numMeleeToDefeat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeleeToDefeat1.Location = New System.Drawing.Point(60, 67)
        Me.numMeleeToDefeat1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeleeToDefeat1.Name = "numMeleeToDefeat1"
        Me.numMeleeToDefeat1.Size = New System.Drawing.Size(63, 23)
        Me.numMeleeToDefeat1.TabIndex = 0
        '
        'lblMeleeReward2
        '
        Me.lblMeleeReward2.AutoSize = True
        Me.lblMeleeReward2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeleeReward2.Location = New System.Drawing.Point(213, 98)
        Me.lblMeleeReward2.Name = "lblMeleeReward2"
        Me.lblMeleeReward2.Size = New System.Drawing.Size(129, 16)
        Me.lblMeleeReward2.TabIndex = 12
        Me.lblMeleeReward2.Text = "(Default: 6 && 10)"
        '
        'lblMeleeReward5
        '
        Me.lblMeleeReward5.AutoSize = True
        Me.lblMeleeReward5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeleeReward5.Location = New System.Drawing.Point(213, 185)
        Me.lblMeleeReward5.Name = "lblMeleeReward5"
        Me.lblMeleeReward5.Size = New System.Drawing.Size(155, 16)
        Me.lblMeleeReward5.TabIndex = 10
        Me.lblMeleeReward5.Text = "(Default: All && 250)"
        '
        'lblMeleeReward4
        '
        Me.lblMeleeReward4.AutoSize = True
        Me.lblMeleeReward4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeleeReward4.Location = New System.Drawing.Point(213, 156)
        Me.lblMeleeReward4.Name = "lblMeleeReward4"
        Me.lblMeleeReward4.Size = New System.Drawing.Size(137, 16)
        Me.lblMeleeReward4.TabIndex = 8
        Me.lblMeleeReward4.Text = "(Default: 20 && 60)"
        '
        'lblMeleeReward3
        '
        Me.lblMeleeReward3.AutoSize = True
        Me.lblMeleeReward3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeleeReward3.Location = New System.Drawing.Point(213, 127)
        Me.lblMeleeReward3.Name = "lblMeleeReward3"
        Me.lblMeleeReward3.Size = New System.Drawing.Size(137, 16)
        Me.lblMeleeReward3.TabIndex = 6
        Me.lblMeleeReward3.Text = "(Default: 10 && 25)"
        '
        'lblMeleeReward1
        '
        Me.lblMeleeReward1.AutoSize = True
        Me.lblMeleeReward1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMeleeReward1.Location = New System.Drawing.Point(213, 69)
        Me.lblMeleeReward1.Name = "lblMeleeReward1"
        Me.lblMeleeReward1.Size = New System.Drawing.Size(121, 16)
        Me.lblMeleeReward1.TabIndex = 4
        Me.lblMeleeReward1.Text = "(Default: 3 && 5)"
        '
        'numRelationGainedWithTown
        '
        Me.numRelationGainedWithTown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRelationGainedWithTown.Location = New System.Drawing.Point(290, 95)
        Me.numRelationGainedWithTown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRelationGainedWithTown.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.numRelationGainedWithTown.Name = "numRelationGainedWithTown"
        Me.numRelationGainedWithTown.Size = New System.Drawing.Size(63, 23)
        Me.numRelationGainedWithTown.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(359, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(245, 36)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Town relation for winning a tournament (Default is 1)"
        '
        'numXPGained
        '
        Me.numXPGained.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numXPGained.Location = New System.Drawing.Point(290, 136)
        Me.numXPGained.Maximum = New Decimal(New Integer() {29999, 0, 0, 0})
        Me.numXPGained.Name = "numXPGained"
        Me.numXPGained.Size = New System.Drawing.Size(63, 23)
        Me.numXPGained.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(359, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(245, 50)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "XP for winning a tournament" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Default is 250)  Max is 29999"
        '
        'ucArena
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numXPGained)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numRelationGainedWithTown)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grpMeleeRewards)
        Me.Controls.Add(Me.grpTournamentBets)
        Me.Controls.Add(Me.numRenown)
        Me.Controls.Add(Me.lblRenown)
        Me.Name = "ucArena"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numRenown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTournamentBets.ResumeLayout(False)
        Me.grpTournamentBets.PerformLayout()
        CType(Me.numBet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMeleeRewards.ResumeLayout(False)
        Me.grpMeleeRewards.PerformLayout()
        CType(Me.numMeleeReward2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeReward1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeReward3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeReward4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeToDefeat2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeReward5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeToDefeat4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeToDefeat3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeleeToDefeat1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRelationGainedWithTown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numXPGained, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblRenown As System.Windows.Forms.Label
    Friend WithEvents numRenown As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpTournamentBets As System.Windows.Forms.GroupBox
    Friend WithEvents lblBet2 As System.Windows.Forms.Label
    Friend WithEvents numBet2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBet5 As System.Windows.Forms.Label
    Friend WithEvents numBet5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBet4 As System.Windows.Forms.Label
    Friend WithEvents numBet4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBet3 As System.Windows.Forms.Label
    Friend WithEvents numBet3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBet1 As System.Windows.Forms.Label
    Friend WithEvents numBet1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpMeleeRewards As System.Windows.Forms.GroupBox
    Friend WithEvents lblMeleeReward2 As System.Windows.Forms.Label
    Friend WithEvents numMeleeReward2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMeleeReward5 As System.Windows.Forms.Label
    Friend WithEvents lblMeleeReward4 As System.Windows.Forms.Label
    Friend WithEvents numMeleeReward4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMeleeReward3 As System.Windows.Forms.Label
    Friend WithEvents numMeleeReward3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMeleeReward1 As System.Windows.Forms.Label
    Friend WithEvents numMeleeReward1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMeleeTier2 As System.Windows.Forms.Label
    Friend WithEvents lblMeleeTier5 As System.Windows.Forms.Label
    Friend WithEvents lblMeleeTier4 As System.Windows.Forms.Label
    Friend WithEvents lblMeleeTier3 As System.Windows.Forms.Label
    Friend WithEvents lblMeleeTier1 As System.Windows.Forms.Label
    Friend WithEvents lblMeleeRewardHeader As System.Windows.Forms.Label
    Friend WithEvents lblMeleeToDefeatHeader As System.Windows.Forms.Label
    Friend WithEvents numMeleeToDefeat2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMeleeReward5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMeleeToDefeat4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMeleeToDefeat3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMeleeToDefeat1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents numRelationGainedWithTown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numXPGained As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
End Namespace
