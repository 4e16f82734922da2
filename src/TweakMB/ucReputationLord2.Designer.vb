Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReputationLord2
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
        Me.Label16 = New System.Windows.Forms.Label()
        Me.numCollectDebtSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.numCollectDebtAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numKillMerchantLetGo = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numKillMerchantSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numDeliverMessageFriendSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numDeliverMessageEnemySuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numDeliverMessageReject = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numAskForPardonReject = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.numAskForPardonAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.numCaptureLordSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.numCaptureLordAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.numTrainTroopsSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.numTrainTroopsAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.numCollectTaxesSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.numCollectTaxesFailed = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.numCollectTaxesAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numKillFugitiveSuccessReward = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numKillFugitiveFailed = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numKillFugitiveSuccessNoReward = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numKillFugitiveAccept = New System.Windows.Forms.NumericUpDown()
        CType(Me.numCollectDebtSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCollectDebtAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillMerchantLetGo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillMerchantSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverMessageFriendSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverMessageEnemySuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverMessageReject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAskForPardonReject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAskForPardonAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaptureLordSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaptureLordAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTrainTroopsSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTrainTroopsAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCollectTaxesSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCollectTaxesFailed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCollectTaxesAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillFugitiveSuccessReward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillFugitiveFailed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillFugitiveSuccessNoReward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillFugitiveAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(70, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(216, 13)
        Me.Label16.TabIndex = 68
        Me.Label16.Text = "Completed successfully (Default is 2)"
        '
        'numCollectDebtSuccess
        '
        Me.numCollectDebtSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCollectDebtSuccess.Location = New System.Drawing.Point(23, 78)
        Me.numCollectDebtSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCollectDebtSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCollectDebtSuccess.Name = "numCollectDebtSuccess"
        Me.numCollectDebtSuccess.Size = New System.Drawing.Size(41, 20)
        Me.numCollectDebtSuccess.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(70, 54)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(159, 13)
        Me.Label18.TabIndex = 66
        Me.Label18.Text = "Accept quest (Default is 1)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(20, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(164, 17)
        Me.Label19.TabIndex = 65
        Me.Label19.Text = "Collect debt from lord"
        '
        'numCollectDebtAccept
        '
        Me.numCollectDebtAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCollectDebtAccept.Location = New System.Drawing.Point(23, 52)
        Me.numCollectDebtAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCollectDebtAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCollectDebtAccept.Name = "numCollectDebtAccept"
        Me.numCollectDebtAccept.Size = New System.Drawing.Size(41, 20)
        Me.numCollectDebtAccept.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(70, 158)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 13)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Let merchant go (Default is 2)"
        '
        'numKillMerchantLetGo
        '
        Me.numKillMerchantLetGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillMerchantLetGo.Location = New System.Drawing.Point(23, 156)
        Me.numKillMerchantLetGo.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKillMerchantLetGo.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKillMerchantLetGo.Name = "numKillMerchantLetGo"
        Me.numKillMerchantLetGo.Size = New System.Drawing.Size(41, 20)
        Me.numKillMerchantLetGo.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(70, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(171, 13)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Merchant killed (Default is 4)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(20, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 17)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "Kill merchant"
        '
        'numKillMerchantSuccess
        '
        Me.numKillMerchantSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillMerchantSuccess.Location = New System.Drawing.Point(23, 130)
        Me.numKillMerchantSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKillMerchantSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKillMerchantSuccess.Name = "numKillMerchantSuccess"
        Me.numKillMerchantSuccess.Size = New System.Drawing.Size(41, 20)
        Me.numKillMerchantSuccess.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(70, 247)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(223, 13)
        Me.Label10.TabIndex = 88
        Me.Label10.Text = "To friendly lord, success (Default is 1)"
        '
        'numDeliverMessageFriendSuccess
        '
        Me.numDeliverMessageFriendSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverMessageFriendSuccess.Location = New System.Drawing.Point(23, 245)
        Me.numDeliverMessageFriendSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverMessageFriendSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverMessageFriendSuccess.Name = "numDeliverMessageFriendSuccess"
        Me.numDeliverMessageFriendSuccess.Size = New System.Drawing.Size(41, 20)
        Me.numDeliverMessageFriendSuccess.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(20, 188)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(180, 17)
        Me.Label12.TabIndex = 85
        Me.Label12.Text = "Deliver message to lord"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(70, 273)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(218, 13)
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "To enemy lord, success (Default is 1)"
        '
        'numDeliverMessageEnemySuccess
        '
        Me.numDeliverMessageEnemySuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverMessageEnemySuccess.Location = New System.Drawing.Point(23, 271)
        Me.numDeliverMessageEnemySuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverMessageEnemySuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverMessageEnemySuccess.Name = "numDeliverMessageEnemySuccess"
        Me.numDeliverMessageEnemySuccess.Size = New System.Drawing.Size(41, 20)
        Me.numDeliverMessageEnemySuccess.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(70, 221)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(202, 13)
        Me.Label14.TabIndex = 92
        Me.Label14.Text = "Reject quest, rudely (Default is -4)"
        '
        'numDeliverMessageReject
        '
        Me.numDeliverMessageReject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverMessageReject.Location = New System.Drawing.Point(23, 219)
        Me.numDeliverMessageReject.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverMessageReject.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverMessageReject.Name = "numDeliverMessageReject"
        Me.numDeliverMessageReject.Size = New System.Drawing.Size(41, 20)
        Me.numDeliverMessageReject.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(364, 80)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(168, 13)
        Me.Label15.TabIndex = 97
        Me.Label15.Text = "Reject pardon (Default is -5)"
        '
        'numAskForPardonReject
        '
        Me.numAskForPardonReject.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAskForPardonReject.Location = New System.Drawing.Point(317, 78)
        Me.numAskForPardonReject.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numAskForPardonReject.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numAskForPardonReject.Name = "numAskForPardonReject"
        Me.numAskForPardonReject.Size = New System.Drawing.Size(41, 20)
        Me.numAskForPardonReject.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(364, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(167, 13)
        Me.Label17.TabIndex = 95
        Me.Label17.Text = "Accept pardon (Default is 3)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(314, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 17)
        Me.Label20.TabIndex = 94
        Me.Label20.Text = "Ask for pardon"
        '
        'numAskForPardonAccept
        '
        Me.numAskForPardonAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numAskForPardonAccept.Location = New System.Drawing.Point(317, 52)
        Me.numAskForPardonAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numAskForPardonAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numAskForPardonAccept.Name = "numAskForPardonAccept"
        Me.numAskForPardonAccept.Size = New System.Drawing.Size(41, 20)
        Me.numAskForPardonAccept.TabIndex = 11
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(364, 158)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(216, 13)
        Me.Label21.TabIndex = 102
        Me.Label21.Text = "Completed successfully (Default is 4)"
        '
        'numCaptureLordSuccess
        '
        Me.numCaptureLordSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaptureLordSuccess.Location = New System.Drawing.Point(317, 156)
        Me.numCaptureLordSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCaptureLordSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCaptureLordSuccess.Name = "numCaptureLordSuccess"
        Me.numCaptureLordSuccess.Size = New System.Drawing.Size(41, 20)
        Me.numCaptureLordSuccess.TabIndex = 14
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(364, 132)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(159, 13)
        Me.Label22.TabIndex = 100
        Me.Label22.Text = "Accept quest (Default is 1)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(314, 101)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(150, 17)
        Me.Label23.TabIndex = 99
        Me.Label23.Text = "Capture enemy lord"
        '
        'numCaptureLordAccept
        '
        Me.numCaptureLordAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaptureLordAccept.Location = New System.Drawing.Point(317, 130)
        Me.numCaptureLordAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCaptureLordAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCaptureLordAccept.Name = "numCaptureLordAccept"
        Me.numCaptureLordAccept.Size = New System.Drawing.Size(41, 20)
        Me.numCaptureLordAccept.TabIndex = 13
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(364, 236)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(216, 13)
        Me.Label24.TabIndex = 107
        Me.Label24.Text = "Completed successfully (Default is 3)"
        '
        'numTrainTroopsSuccess
        '
        Me.numTrainTroopsSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTrainTroopsSuccess.Location = New System.Drawing.Point(317, 234)
        Me.numTrainTroopsSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numTrainTroopsSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numTrainTroopsSuccess.Name = "numTrainTroopsSuccess"
        Me.numTrainTroopsSuccess.Size = New System.Drawing.Size(41, 20)
        Me.numTrainTroopsSuccess.TabIndex = 16
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(364, 210)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(159, 13)
        Me.Label25.TabIndex = 105
        Me.Label25.Text = "Accept quest (Default is 1)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(314, 179)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(155, 17)
        Me.Label26.TabIndex = 104
        Me.Label26.Text = "Train troops for lord"
        '
        'numTrainTroopsAccept
        '
        Me.numTrainTroopsAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTrainTroopsAccept.Location = New System.Drawing.Point(317, 208)
        Me.numTrainTroopsAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numTrainTroopsAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numTrainTroopsAccept.Name = "numTrainTroopsAccept"
        Me.numTrainTroopsAccept.Size = New System.Drawing.Size(41, 20)
        Me.numTrainTroopsAccept.TabIndex = 15
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(364, 314)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(216, 13)
        Me.Label27.TabIndex = 114
        Me.Label27.Text = "Completed successfully (Default is 2)"
        '
        'numCollectTaxesSuccess
        '
        Me.numCollectTaxesSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCollectTaxesSuccess.Location = New System.Drawing.Point(317, 312)
        Me.numCollectTaxesSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCollectTaxesSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCollectTaxesSuccess.Name = "numCollectTaxesSuccess"
        Me.numCollectTaxesSuccess.Size = New System.Drawing.Size(41, 20)
        Me.numCollectTaxesSuccess.TabIndex = 18
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(364, 340)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(122, 13)
        Me.Label28.TabIndex = 112
        Me.Label28.Text = "Failed (Default is -1)"
        '
        'numCollectTaxesFailed
        '
        Me.numCollectTaxesFailed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCollectTaxesFailed.Location = New System.Drawing.Point(317, 338)
        Me.numCollectTaxesFailed.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCollectTaxesFailed.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCollectTaxesFailed.Name = "numCollectTaxesFailed"
        Me.numCollectTaxesFailed.Size = New System.Drawing.Size(41, 20)
        Me.numCollectTaxesFailed.TabIndex = 19
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(364, 288)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(159, 13)
        Me.Label29.TabIndex = 110
        Me.Label29.Text = "Accept quest (Default is 1)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Location = New System.Drawing.Point(314, 257)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 17)
        Me.Label30.TabIndex = 109
        Me.Label30.Text = "Collect taxes"
        '
        'numCollectTaxesAccept
        '
        Me.numCollectTaxesAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCollectTaxesAccept.Location = New System.Drawing.Point(317, 286)
        Me.numCollectTaxesAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numCollectTaxesAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numCollectTaxesAccept.Name = "numCollectTaxesAccept"
        Me.numCollectTaxesAccept.Size = New System.Drawing.Size(41, 20)
        Me.numCollectTaxesAccept.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(70, 384)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(207, 13)
        Me.Label4.TabIndex = 123
        Me.Label4.Text = "Success, take reward (Default is 1)"
        '
        'numKillFugitiveSuccessReward
        '
        Me.numKillFugitiveSuccessReward.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillFugitiveSuccessReward.Location = New System.Drawing.Point(23, 382)
        Me.numKillFugitiveSuccessReward.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKillFugitiveSuccessReward.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKillFugitiveSuccessReward.Name = "numKillFugitiveSuccessReward"
        Me.numKillFugitiveSuccessReward.Size = New System.Drawing.Size(41, 20)
        Me.numKillFugitiveSuccessReward.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(70, 436)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 13)
        Me.Label5.TabIndex = 121
        Me.Label5.Text = "Failed (Default is -1)"
        '
        'numKillFugitiveFailed
        '
        Me.numKillFugitiveFailed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillFugitiveFailed.Location = New System.Drawing.Point(23, 434)
        Me.numKillFugitiveFailed.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKillFugitiveFailed.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKillFugitiveFailed.Name = "numKillFugitiveFailed"
        Me.numKillFugitiveFailed.Size = New System.Drawing.Size(41, 20)
        Me.numKillFugitiveFailed.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(70, 410)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(217, 13)
        Me.Label6.TabIndex = 119
        Me.Label6.Text = "Success, refuse reward (Default is 1)"
        '
        'numKillFugitiveSuccessNoReward
        '
        Me.numKillFugitiveSuccessNoReward.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillFugitiveSuccessNoReward.Location = New System.Drawing.Point(23, 408)
        Me.numKillFugitiveSuccessNoReward.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKillFugitiveSuccessNoReward.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKillFugitiveSuccessNoReward.Name = "numKillFugitiveSuccessNoReward"
        Me.numKillFugitiveSuccessNoReward.Size = New System.Drawing.Size(41, 20)
        Me.numKillFugitiveSuccessNoReward.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(70, 358)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(159, 13)
        Me.Label7.TabIndex = 117
        Me.Label7.Text = "Accept quest (Default is 1)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(20, 327)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 17)
        Me.Label8.TabIndex = 116
        Me.Label8.Text = "Kill fugitive"
        '
        'numKillFugitiveAccept
        '
        Me.numKillFugitiveAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillFugitiveAccept.Location = New System.Drawing.Point(23, 356)
        Me.numKillFugitiveAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKillFugitiveAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKillFugitiveAccept.Name = "numKillFugitiveAccept"
        Me.numKillFugitiveAccept.Size = New System.Drawing.Size(41, 20)
        Me.numKillFugitiveAccept.TabIndex = 7
        '
        'ucReputationLord2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numKillFugitiveSuccessReward)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numKillFugitiveFailed)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numKillFugitiveSuccessNoReward)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numKillFugitiveAccept)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.numCollectTaxesSuccess)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.numCollectTaxesFailed)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.numCollectTaxesAccept)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.numTrainTroopsSuccess)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.numTrainTroopsAccept)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.numCaptureLordSuccess)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.numCaptureLordAccept)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.numAskForPardonReject)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.numAskForPardonAccept)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.numDeliverMessageReject)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.numDeliverMessageEnemySuccess)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numDeliverMessageFriendSuccess)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numKillMerchantLetGo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numKillMerchantSuccess)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.numCollectDebtSuccess)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.numCollectDebtAccept)
        Me.Name = "ucReputationLord2"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numCollectDebtSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCollectDebtAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillMerchantLetGo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillMerchantSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverMessageFriendSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverMessageEnemySuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverMessageReject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAskForPardonReject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numAskForPardonAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaptureLordSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaptureLordAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTrainTroopsSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTrainTroopsAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCollectTaxesSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCollectTaxesFailed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCollectTaxesAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillFugitiveSuccessReward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillFugitiveFailed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillFugitiveSuccessNoReward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillFugitiveAccept, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents numCollectDebtSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents numCollectDebtAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numKillMerchantLetGo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numKillMerchantSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numDeliverMessageFriendSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents numDeliverMessageEnemySuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents numDeliverMessageReject As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numAskForPardonReject As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents numAskForPardonAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents numCaptureLordSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents numCaptureLordAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents numTrainTroopsSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents numTrainTroopsAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents numCollectTaxesSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents numCollectTaxesFailed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents numCollectTaxesAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numKillFugitiveSuccessReward As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numKillFugitiveFailed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numKillFugitiveSuccessNoReward As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numKillFugitiveAccept As System.Windows.Forms.NumericUpDown

End Class
End Namespace
