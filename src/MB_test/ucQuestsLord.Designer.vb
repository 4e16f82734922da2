Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucQuestsLord
    Inherits System.Windows.Forms.UserControl

    'UserControl重写 Dispose，以清理组件列表。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucQuestsLord))
        Me.grpQuestRepeat = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.numCapturePrisoners = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.numCollectDebt = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.numIncriminateCommander = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.numLendCompanion = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.numCaptureEnemyLord = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.numBringBackSerfs = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.numFollowSpy = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.numKillMerchant = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.numHuntDownFugitive = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.numTrainTroops = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.numCollectTaxes = New System.Windows.Forms.NumericUpDown
        Me.lblPersuadePeace = New System.Windows.Forms.Label
        Me.numEscortLady = New System.Windows.Forms.NumericUpDown
        Me.lblMoveCattle = New System.Windows.Forms.Label
        Me.numDeliverMessage = New System.Windows.Forms.NumericUpDown
        Me.lblTroublesomeBandits = New System.Windows.Forms.Label
        Me.numMeetSpy = New System.Windows.Forms.NumericUpDown
        Me.lblKidnappedGirl = New System.Windows.Forms.Label
        Me.numRaidCaravan = New System.Windows.Forms.NumericUpDown
        Me.lblDeliverWineToTown = New System.Windows.Forms.Label
        Me.numLendSurgeon = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.grpQuestRepeat.SuspendLayout()
        CType(Me.numCapturePrisoners, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCollectDebt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIncriminateCommander, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLendCompanion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaptureEnemyLord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBringBackSerfs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFollowSpy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKillMerchant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHuntDownFugitive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTrainTroops, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCollectTaxes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEscortLady, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMeetSpy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRaidCaravan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLendSurgeon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpQuestRepeat
        '
        Me.grpQuestRepeat.Controls.Add(Me.Label8)
        Me.grpQuestRepeat.Controls.Add(Me.numCapturePrisoners)
        Me.grpQuestRepeat.Controls.Add(Me.Label9)
        Me.grpQuestRepeat.Controls.Add(Me.numCollectDebt)
        Me.grpQuestRepeat.Controls.Add(Me.Label10)
        Me.grpQuestRepeat.Controls.Add(Me.numIncriminateCommander)
        Me.grpQuestRepeat.Controls.Add(Me.Label11)
        Me.grpQuestRepeat.Controls.Add(Me.numLendCompanion)
        Me.grpQuestRepeat.Controls.Add(Me.Label4)
        Me.grpQuestRepeat.Controls.Add(Me.numCaptureEnemyLord)
        Me.grpQuestRepeat.Controls.Add(Me.Label5)
        Me.grpQuestRepeat.Controls.Add(Me.numBringBackSerfs)
        Me.grpQuestRepeat.Controls.Add(Me.Label6)
        Me.grpQuestRepeat.Controls.Add(Me.numFollowSpy)
        Me.grpQuestRepeat.Controls.Add(Me.Label7)
        Me.grpQuestRepeat.Controls.Add(Me.numKillMerchant)
        Me.grpQuestRepeat.Controls.Add(Me.Label1)
        Me.grpQuestRepeat.Controls.Add(Me.numHuntDownFugitive)
        Me.grpQuestRepeat.Controls.Add(Me.Label2)
        Me.grpQuestRepeat.Controls.Add(Me.numTrainTroops)
        Me.grpQuestRepeat.Controls.Add(Me.Label3)
        Me.grpQuestRepeat.Controls.Add(Me.numCollectTaxes)
        Me.grpQuestRepeat.Controls.Add(Me.lblPersuadePeace)
        Me.grpQuestRepeat.Controls.Add(Me.numEscortLady)
        Me.grpQuestRepeat.Controls.Add(Me.lblMoveCattle)
        Me.grpQuestRepeat.Controls.Add(Me.numDeliverMessage)
        Me.grpQuestRepeat.Controls.Add(Me.lblTroublesomeBandits)
        Me.grpQuestRepeat.Controls.Add(Me.numMeetSpy)
        Me.grpQuestRepeat.Controls.Add(Me.lblKidnappedGirl)
        Me.grpQuestRepeat.Controls.Add(Me.numRaidCaravan)
        Me.grpQuestRepeat.Controls.Add(Me.lblDeliverWineToTown)
        Me.grpQuestRepeat.Controls.Add(Me.numLendSurgeon)
        Me.grpQuestRepeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpQuestRepeat.ForeColor = System.Drawing.Color.Black
        Me.grpQuestRepeat.Location = New System.Drawing.Point(3, 78)
        Me.grpQuestRepeat.Name = "grpQuestRepeat"
        Me.grpQuestRepeat.Size = New System.Drawing.Size(591, 378)
        Me.grpQuestRepeat.TabIndex = 0
        Me.grpQuestRepeat.TabStop = False
        Me.grpQuestRepeat.Text = "任务重置间隔（天）"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(427, 154)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 30)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "追捕俘虏" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（默认：20）"
        '
        'numCapturePrisoners
        '
        Me.numCapturePrisoners.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCapturePrisoners.Location = New System.Drawing.Point(358, 154)
        Me.numCapturePrisoners.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCapturePrisoners.Name = "numCapturePrisoners"
        Me.numCapturePrisoners.Size = New System.Drawing.Size(63, 20)
        Me.numCapturePrisoners.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(427, 74)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(154, 30)
        Me.Label9.TabIndex = 40
        Me.Label9.Text = "讨回其他领主的欠款" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（默认：20）"
        '
        'numCollectDebt
        '
        Me.numCollectDebt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCollectDebt.Location = New System.Drawing.Point(358, 74)
        Me.numCollectDebt.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCollectDebt.Name = "numCollectDebt"
        Me.numCollectDebt.Size = New System.Drawing.Size(63, 20)
        Me.numCollectDebt.TabIndex = 13
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(427, 114)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(154, 30)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "指控忠诚的指挥官" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（默认：180）"
        '
        'numIncriminateCommander
        '
        Me.numIncriminateCommander.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIncriminateCommander.Location = New System.Drawing.Point(358, 114)
        Me.numIncriminateCommander.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIncriminateCommander.Name = "numIncriminateCommander"
        Me.numIncriminateCommander.Size = New System.Drawing.Size(63, 20)
        Me.numIncriminateCommander.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(427, 34)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(154, 30)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "把同伴借给领主" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（默认：30）"
        '
        'numLendCompanion
        '
        Me.numLendCompanion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLendCompanion.Location = New System.Drawing.Point(358, 34)
        Me.numLendCompanion.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLendCompanion.Name = "numLendCompanion"
        Me.numLendCompanion.Size = New System.Drawing.Size(63, 20)
        Me.numLendCompanion.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(75, 352)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "捕获敌方领主（默认：80）"
        '
        'numCaptureEnemyLord
        '
        Me.numCaptureEnemyLord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaptureEnemyLord.Location = New System.Drawing.Point(6, 350)
        Me.numCaptureEnemyLord.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCaptureEnemyLord.Name = "numCaptureEnemyLord"
        Me.numCaptureEnemyLord.Size = New System.Drawing.Size(63, 20)
        Me.numCaptureEnemyLord.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(75, 294)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(234, 13)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "带回逃跑农奴（默认：20）"
        '
        'numBringBackSerfs
        '
        Me.numBringBackSerfs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBringBackSerfs.Location = New System.Drawing.Point(6, 292)
        Me.numBringBackSerfs.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBringBackSerfs.Name = "numBringBackSerfs"
        Me.numBringBackSerfs.Size = New System.Drawing.Size(63, 20)
        Me.numBringBackSerfs.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(75, 323)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "跟踪间谍（默认：50）"
        '
        'numFollowSpy
        '
        Me.numFollowSpy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFollowSpy.Location = New System.Drawing.Point(6, 321)
        Me.numFollowSpy.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numFollowSpy.Name = "numFollowSpy"
        Me.numFollowSpy.Size = New System.Drawing.Size(63, 20)
        Me.numFollowSpy.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(75, 265)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(195, 13)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "杀死当地商人（默认：30）"
        '
        'numKillMerchant
        '
        Me.numKillMerchant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKillMerchant.Location = New System.Drawing.Point(6, 263)
        Me.numKillMerchant.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numKillMerchant.Name = "numKillMerchant"
        Me.numKillMerchant.Size = New System.Drawing.Size(63, 20)
        Me.numKillMerchant.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(75, 236)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(198, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "追捕逃犯（默认：30）"
        '
        'numHuntDownFugitive
        '
        Me.numHuntDownFugitive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHuntDownFugitive.Location = New System.Drawing.Point(6, 234)
        Me.numHuntDownFugitive.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numHuntDownFugitive.Name = "numHuntDownFugitive"
        Me.numHuntDownFugitive.Size = New System.Drawing.Size(63, 20)
        Me.numHuntDownFugitive.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(75, 178)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(159, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "培育士兵（默认：15）"
        '
        'numTrainTroops
        '
        Me.numTrainTroops.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTrainTroops.Location = New System.Drawing.Point(6, 176)
        Me.numTrainTroops.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTrainTroops.Name = "numTrainTroops"
        Me.numTrainTroops.Size = New System.Drawing.Size(63, 20)
        Me.numTrainTroops.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(75, 207)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(164, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "征税（默认：20）"
        '
        'numCollectTaxes
        '
        Me.numCollectTaxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCollectTaxes.Location = New System.Drawing.Point(6, 205)
        Me.numCollectTaxes.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCollectTaxes.Name = "numCollectTaxes"
        Me.numCollectTaxes.Size = New System.Drawing.Size(63, 20)
        Me.numCollectTaxes.TabIndex = 6
        '
        'lblPersuadePeace
        '
        Me.lblPersuadePeace.AutoSize = True
        Me.lblPersuadePeace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPersuadePeace.Location = New System.Drawing.Point(75, 152)
        Me.lblPersuadePeace.Name = "lblPersuadePeace"
        Me.lblPersuadePeace.Size = New System.Drawing.Size(154, 13)
        Me.lblPersuadePeace.TabIndex = 18
        Me.lblPersuadePeace.Text = "护送女士（默认：30）"
        '
        'numEscortLady
        '
        Me.numEscortLady.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numEscortLady.Location = New System.Drawing.Point(6, 150)
        Me.numEscortLady.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numEscortLady.Name = "numEscortLady"
        Me.numEscortLady.Size = New System.Drawing.Size(63, 20)
        Me.numEscortLady.TabIndex = 4
        '
        'lblMoveCattle
        '
        Me.lblMoveCattle.AutoSize = True
        Me.lblMoveCattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoveCattle.Location = New System.Drawing.Point(75, 123)
        Me.lblMoveCattle.Name = "lblMoveCattle"
        Me.lblMoveCattle.Size = New System.Drawing.Size(224, 13)
        Me.lblMoveCattle.TabIndex = 14
        Me.lblMoveCattle.Text = "送信给领主（默认：10）"
        '
        'numDeliverMessage
        '
        Me.numDeliverMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverMessage.Location = New System.Drawing.Point(6, 121)
        Me.numDeliverMessage.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDeliverMessage.Name = "numDeliverMessage"
        Me.numDeliverMessage.Size = New System.Drawing.Size(63, 20)
        Me.numDeliverMessage.TabIndex = 3
        '
        'lblTroublesomeBandits
        '
        Me.lblTroublesomeBandits.AutoSize = True
        Me.lblTroublesomeBandits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTroublesomeBandits.Location = New System.Drawing.Point(75, 65)
        Me.lblTroublesomeBandits.Name = "lblTroublesomeBandits"
        Me.lblTroublesomeBandits.Size = New System.Drawing.Size(227, 13)
        Me.lblTroublesomeBandits.TabIndex = 12
        Me.lblTroublesomeBandits.Text = "与间谍会面（默认：50）"
        '
        'numMeetSpy
        '
        Me.numMeetSpy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMeetSpy.Location = New System.Drawing.Point(6, 63)
        Me.numMeetSpy.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMeetSpy.Name = "numMeetSpy"
        Me.numMeetSpy.Size = New System.Drawing.Size(63, 20)
        Me.numMeetSpy.TabIndex = 1
        '
        'lblKidnappedGirl
        '
        Me.lblKidnappedGirl.AutoSize = True
        Me.lblKidnappedGirl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKidnappedGirl.Location = New System.Drawing.Point(75, 94)
        Me.lblKidnappedGirl.Name = "lblKidnappedGirl"
        Me.lblKidnappedGirl.Size = New System.Drawing.Size(242, 13)
        Me.lblKidnappedGirl.TabIndex = 6
        Me.lblKidnappedGirl.Text = "挑起战端（默认：100）"
        '
        'numRaidCaravan
        '
        Me.numRaidCaravan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRaidCaravan.Location = New System.Drawing.Point(6, 92)
        Me.numRaidCaravan.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRaidCaravan.Name = "numRaidCaravan"
        Me.numRaidCaravan.Size = New System.Drawing.Size(63, 20)
        Me.numRaidCaravan.TabIndex = 2
        '
        'lblDeliverWineToTown
        '
        Me.lblDeliverWineToTown.AutoSize = True
        Me.lblDeliverWineToTown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeliverWineToTown.Location = New System.Drawing.Point(75, 36)
        Me.lblDeliverWineToTown.Name = "lblDeliverWineToTown"
        Me.lblDeliverWineToTown.Size = New System.Drawing.Size(248, 13)
        Me.lblDeliverWineToTown.TabIndex = 4
        Me.lblDeliverWineToTown.Text = "把医生借给领主（默认：50）"
        '
        'numLendSurgeon
        '
        Me.numLendSurgeon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLendSurgeon.Location = New System.Drawing.Point(6, 34)
        Me.numLendSurgeon.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLendSurgeon.Name = "numLendSurgeon"
        Me.numLendSurgeon.Size = New System.Drawing.Size(63, 20)
        Me.numLendSurgeon.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(17, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(567, 61)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = resources.GetString("Label12.Text")
        '
        'ucQuestsLord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.grpQuestRepeat)
        Me.Name = "ucQuestsLord"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.grpQuestRepeat.ResumeLayout(False)
        Me.grpQuestRepeat.PerformLayout()
        CType(Me.numCapturePrisoners, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCollectDebt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIncriminateCommander, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLendCompanion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaptureEnemyLord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBringBackSerfs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFollowSpy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKillMerchant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHuntDownFugitive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTrainTroops, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCollectTaxes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEscortLady, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverMessage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMeetSpy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRaidCaravan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLendSurgeon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpQuestRepeat As System.Windows.Forms.GroupBox
    Friend WithEvents lblPersuadePeace As System.Windows.Forms.Label
    Friend WithEvents numEscortLady As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMoveCattle As System.Windows.Forms.Label
    Friend WithEvents numDeliverMessage As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTroublesomeBandits As System.Windows.Forms.Label
    Friend WithEvents numMeetSpy As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblKidnappedGirl As System.Windows.Forms.Label
    Friend WithEvents numRaidCaravan As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblDeliverWineToTown As System.Windows.Forms.Label
    Friend WithEvents numLendSurgeon As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numCaptureEnemyLord As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numBringBackSerfs As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numFollowSpy As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numKillMerchant As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numHuntDownFugitive As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numTrainTroops As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numCollectTaxes As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numCapturePrisoners As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numCollectDebt As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numIncriminateCommander As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numLendCompanion As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
End Namespace
