Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReputationLord3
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numBattleSurrenderOrDie = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numBattleAttackFriend = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numBattleCallOffAttack = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numBattleAvoid = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numLendCompanion = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numJoinClaimant = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numScoutSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numScoutAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.numBringCattleSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.numBringCattleAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.numRescueLordFree = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.numRescueLordPrisoner = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.numCaptureLordFree = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.numCaptureLordPrisoner = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numReportForCampaign = New System.Windows.Forms.NumericUpDown()
        CType(Me.numBattleSurrenderOrDie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBattleAttackFriend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBattleCallOffAttack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBattleAvoid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLendCompanion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJoinClaimant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numScoutSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numScoutAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBringCattleSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBringCattleAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRescueLordFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRescueLordPrisoner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaptureLordFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaptureLordPrisoner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numReportForCampaign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(67, 333)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 13)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = """Surrender or die"" (Default is -1)"
        '
        'numBattleSurrenderOrDie
        '
        Me.numBattleSurrenderOrDie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBattleSurrenderOrDie.Location = New System.Drawing.Point(20, 331)
        Me.numBattleSurrenderOrDie.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBattleSurrenderOrDie.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBattleSurrenderOrDie.Name = "numBattleSurrenderOrDie"
        Me.numBattleSurrenderOrDie.Size = New System.Drawing.Size(41, 20)
        Me.numBattleSurrenderOrDie.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(67, 385)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(214, 13)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "Attack friendly target (Default is -30)"
        '
        'numBattleAttackFriend
        '
        Me.numBattleAttackFriend.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBattleAttackFriend.Location = New System.Drawing.Point(20, 383)
        Me.numBattleAttackFriend.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBattleAttackFriend.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBattleAttackFriend.Name = "numBattleAttackFriend"
        Me.numBattleAttackFriend.Size = New System.Drawing.Size(41, 20)
        Me.numBattleAttackFriend.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(67, 359)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(266, 13)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "Call off attack after threatening (Default is -1)"
        '
        'numBattleCallOffAttack
        '
        Me.numBattleCallOffAttack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBattleCallOffAttack.Location = New System.Drawing.Point(20, 357)
        Me.numBattleCallOffAttack.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBattleCallOffAttack.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBattleCallOffAttack.Name = "numBattleCallOffAttack"
        Me.numBattleCallOffAttack.Size = New System.Drawing.Size(41, 20)
        Me.numBattleCallOffAttack.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(67, 307)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(230, 13)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "Successfully avoid battle (Default is -7)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(17, 279)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 17)
        Me.Label5.TabIndex = 103
        Me.Label5.Text = "Before battle"
        '
        'numBattleAvoid
        '
        Me.numBattleAvoid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBattleAvoid.Location = New System.Drawing.Point(20, 305)
        Me.numBattleAvoid.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBattleAvoid.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBattleAvoid.Name = "numBattleAvoid"
        Me.numBattleAvoid.Size = New System.Drawing.Size(41, 20)
        Me.numBattleAvoid.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(67, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(177, 13)
        Me.Label6.TabIndex = 114
        Me.Label6.Text = "Lend companion (Default is 3)"
        '
        'numLendCompanion
        '
        Me.numLendCompanion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLendCompanion.Location = New System.Drawing.Point(20, 49)
        Me.numLendCompanion.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numLendCompanion.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numLendCompanion.Name = "numLendCompanion"
        Me.numLendCompanion.Size = New System.Drawing.Size(41, 20)
        Me.numLendCompanion.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(67, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(165, 13)
        Me.Label7.TabIndex = 112
        Me.Label7.Text = "Join claimant (Default is 50)"
        '
        'numJoinClaimant
        '
        Me.numJoinClaimant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numJoinClaimant.Location = New System.Drawing.Point(20, 23)
        Me.numJoinClaimant.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numJoinClaimant.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numJoinClaimant.Name = "numJoinClaimant"
        Me.numJoinClaimant.Size = New System.Drawing.Size(41, 20)
        Me.numJoinClaimant.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(67, 253)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(216, 13)
        Me.Label8.TabIndex = 124
        Me.Label8.Text = "Completed successfully (Default is 1)"
        '
        'numScoutSuccess
        '
        Me.numScoutSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numScoutSuccess.Location = New System.Drawing.Point(20, 251)
        Me.numScoutSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numScoutSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numScoutSuccess.Name = "numScoutSuccess"
        Me.numScoutSuccess.Size = New System.Drawing.Size(41, 20)
        Me.numScoutSuccess.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(67, 227)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(159, 13)
        Me.Label9.TabIndex = 122
        Me.Label9.Text = "Accept quest (Default is 1)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(17, 196)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(174, 17)
        Me.Label15.TabIndex = 121
        Me.Label15.Text = "Scout during campaign"
        '
        'numScoutAccept
        '
        Me.numScoutAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numScoutAccept.Location = New System.Drawing.Point(20, 225)
        Me.numScoutAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numScoutAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numScoutAccept.Name = "numScoutAccept"
        Me.numScoutAccept.Size = New System.Drawing.Size(41, 20)
        Me.numScoutAccept.TabIndex = 5
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(67, 175)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(216, 13)
        Me.Label16.TabIndex = 119
        Me.Label16.Text = "Completed successfully (Default is 2)"
        '
        'numBringCattleSuccess
        '
        Me.numBringCattleSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBringCattleSuccess.Location = New System.Drawing.Point(20, 173)
        Me.numBringCattleSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBringCattleSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBringCattleSuccess.Name = "numBringCattleSuccess"
        Me.numBringCattleSuccess.Size = New System.Drawing.Size(41, 20)
        Me.numBringCattleSuccess.TabIndex = 4
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(67, 149)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(159, 13)
        Me.Label17.TabIndex = 117
        Me.Label17.Text = "Accept quest (Default is 1)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(17, 118)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(216, 17)
        Me.Label18.TabIndex = 116
        Me.Label18.Text = "Bring cattle during campaign"
        '
        'numBringCattleAccept
        '
        Me.numBringCattleAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBringCattleAccept.Location = New System.Drawing.Point(20, 147)
        Me.numBringCattleAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBringCattleAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBringCattleAccept.Name = "numBringCattleAccept"
        Me.numBringCattleAccept.Size = New System.Drawing.Size(41, 20)
        Me.numBringCattleAccept.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(348, 175)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(150, 13)
        Me.Label19.TabIndex = 129
        Me.Label19.Text = "Setting free (Default is 7)"
        '
        'numRescueLordFree
        '
        Me.numRescueLordFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRescueLordFree.Location = New System.Drawing.Point(301, 173)
        Me.numRescueLordFree.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numRescueLordFree.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numRescueLordFree.Name = "numRescueLordFree"
        Me.numRescueLordFree.Size = New System.Drawing.Size(41, 20)
        Me.numRescueLordFree.TabIndex = 12
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(348, 149)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(250, 13)
        Me.Label20.TabIndex = 127
        Me.Label20.Text = "Taking prisoner for yourself (Default is -30)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Blue
        Me.Label21.Location = New System.Drawing.Point(298, 118)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(266, 17)
        Me.Label21.TabIndex = 126
        Me.Label21.Text = "Rescuing prisoner lords after battle"
        '
        'numRescueLordPrisoner
        '
        Me.numRescueLordPrisoner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRescueLordPrisoner.Location = New System.Drawing.Point(301, 147)
        Me.numRescueLordPrisoner.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numRescueLordPrisoner.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numRescueLordPrisoner.Name = "numRescueLordPrisoner"
        Me.numRescueLordPrisoner.Size = New System.Drawing.Size(41, 20)
        Me.numRescueLordPrisoner.TabIndex = 11
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(298, 196)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(273, 17)
        Me.Label22.TabIndex = 134
        Me.Label22.Text = "Capturing defeated lords after battle"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(348, 254)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(150, 13)
        Me.Label23.TabIndex = 133
        Me.Label23.Text = "Setting free (Default is 5)"
        '
        'numCaptureLordFree
        '
        Me.numCaptureLordFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaptureLordFree.Location = New System.Drawing.Point(301, 252)
        Me.numCaptureLordFree.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCaptureLordFree.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCaptureLordFree.Name = "numCaptureLordFree"
        Me.numCaptureLordFree.Size = New System.Drawing.Size(41, 20)
        Me.numCaptureLordFree.TabIndex = 14
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(348, 228)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(176, 13)
        Me.Label24.TabIndex = 131
        Me.Label24.Text = "Taking prisoner (Default is -3)"
        '
        'numCaptureLordPrisoner
        '
        Me.numCaptureLordPrisoner.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaptureLordPrisoner.Location = New System.Drawing.Point(301, 226)
        Me.numCaptureLordPrisoner.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCaptureLordPrisoner.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCaptureLordPrisoner.Name = "numCaptureLordPrisoner"
        Me.numCaptureLordPrisoner.Size = New System.Drawing.Size(41, 20)
        Me.numCaptureLordPrisoner.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(67, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(199, 13)
        Me.Label10.TabIndex = 136
        Me.Label10.Text = "Report for campaign (Default is 1)"
        '
        'numReportForCampaign
        '
        Me.numReportForCampaign.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numReportForCampaign.Location = New System.Drawing.Point(20, 75)
        Me.numReportForCampaign.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numReportForCampaign.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numReportForCampaign.Name = "numReportForCampaign"
        Me.numReportForCampaign.Size = New System.Drawing.Size(41, 20)
        Me.numReportForCampaign.TabIndex = 2
        '
        'ucReputationLord3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numReportForCampaign)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.numCaptureLordFree)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.numCaptureLordPrisoner)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.numRescueLordFree)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.numRescueLordPrisoner)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numScoutSuccess)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.numScoutAccept)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.numBringCattleSuccess)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.numBringCattleAccept)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numLendCompanion)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numJoinClaimant)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numBattleSurrenderOrDie)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numBattleAttackFriend)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numBattleCallOffAttack)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numBattleAvoid)
        Me.Name = "ucReputationLord3"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numBattleSurrenderOrDie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBattleAttackFriend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBattleCallOffAttack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBattleAvoid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLendCompanion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJoinClaimant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numScoutSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numScoutAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBringCattleSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBringCattleAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRescueLordFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRescueLordPrisoner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaptureLordFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaptureLordPrisoner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numReportForCampaign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numBattleSurrenderOrDie As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numBattleAttackFriend As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numBattleCallOffAttack As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numBattleAvoid As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numLendCompanion As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numJoinClaimant As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numScoutSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numScoutAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents numBringCattleSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents numBringCattleAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents numRescueLordFree As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents numRescueLordPrisoner As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents numCaptureLordFree As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents numCaptureLordPrisoner As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numReportForCampaign As System.Windows.Forms.NumericUpDown

End Class
End Namespace
