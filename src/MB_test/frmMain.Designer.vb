Namespace MB_test
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("入门指南")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("牛的行为")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("阵营颜色")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("食物消耗")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("商人（可用资金）")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("杂项")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("统治权")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("技能")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("投注金额及其他")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("竞技大会频率")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("竞技场／竞技大会", New System.Windows.Forms.TreeNode() {TreeNode9, TreeNode10})
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("弹药（箭矢、弩矢等）")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("战场延续")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("地图大小（战场）")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("部队增援")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("围城")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("重新装弹前的射击次数")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("战场选项", New System.Windows.Forms.TreeNode() {TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode16, TreeNode17})
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("封地收入／租金")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("无效税收")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("部队薪资")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("预算管理", New System.Windows.Forms.TreeNode() {TreeNode19, TreeNode20, TreeNode21})
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("事业详情")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("价格（输入／输出）")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("开启事业")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("事业", New System.Windows.Forms.TreeNode() {TreeNode23, TreeNode24, TreeNode25})
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("任务相关行为")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("其他行为")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("荣誉", New System.Windows.Forms.TreeNode() {TreeNode27, TreeNode28})
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("电脑领主部队")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("强盗部队")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("同伴管理")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("玩家部队")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("部队（规模与士气）", New System.Windows.Forms.TreeNode() {TreeNode30, TreeNode31, TreeNode32, TreeNode33})
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("敌方领主（逃脱机率）")
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("俘虏管理")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("招募俘虏")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("俘虏", New System.Windows.Forms.TreeNode() {TreeNode35, TreeNode36, TreeNode37})
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("从选单中选择任务")
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("村长任务")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("镇长任务")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("女士任务")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("领主任务")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("任务", New System.Windows.Forms.TreeNode() {TreeNode39, TreeNode40, TreeNode41, TreeNode42, TreeNode43})
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("分配封地")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("村庄声望")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("城镇声望")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("女士声望")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("领主声望（１）")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("领主声望（２）")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("领主声望（３）")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("声望", New System.Windows.Forms.TreeNode() {TreeNode45, TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50, TreeNode51})
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("强盗侵扰")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("封地授予条件")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("建筑发展（建造时间及费用）")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("建筑发展（效果）")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("繁荣度（一般）")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("繁荣度（村庄限定）")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("部队招募")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("城镇／村庄", New System.Windows.Forms.TreeNode() {TreeNode53, TreeNode54, TreeNode55, TreeNode56, TreeNode57, TreeNode58, TreeNode59})
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tweaks", New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode11, TreeNode18, TreeNode22, TreeNode26, TreeNode29, TreeNode34, TreeNode38, TreeNode44, TreeNode52, TreeNode60})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.treeMenu = New System.Windows.Forms.TreeView()
        Me.btnSaveChanges = New System.Windows.Forms.Button()
        Me.lblMainTitle = New System.Windows.Forms.Label()
        Me.lblCurrentModule = New System.Windows.Forms.Label()
        Me.btnLoadModuleVanilla = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.btnLoadModuleWarband = New System.Windows.Forms.Button()
        Me.lblCurrentTweakDB = New System.Windows.Forms.Label()
        Me.lblCurrentTweakDBName = New System.Windows.Forms.Label()
        Me.lblCurrentModuleName = New System.Windows.Forms.Label()
        Me.btnLoadModuleWFAS = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'treeMenu
        '
        Me.treeMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.treeMenu.HideSelection = False
        Me.treeMenu.Location = New System.Drawing.Point(22, 106)
        Me.treeMenu.Name = "treeMenu"
        TreeNode1.Name = "Node1"
        TreeNode1.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode1.Text = "入门指南"
        TreeNode2.Name = "Node0"
        TreeNode2.Text = "牛的行为"
        TreeNode3.Name = "Node0"
        TreeNode3.Text = "阵营颜色"
        TreeNode4.Name = "Node0"
        TreeNode4.Text = "食物消耗"
        TreeNode5.Name = "Node0"
        TreeNode5.Text = "商人（可用资金）"
        TreeNode6.Name = "Node1"
        TreeNode6.Text = "杂项"
        TreeNode7.Name = "Node0"
        TreeNode7.Text = "统治权"
        TreeNode8.Name = "Node0"
        TreeNode8.Text = "技能"
        TreeNode9.Name = "Node1"
        TreeNode9.Text = "投注金额及其他"
        TreeNode10.Name = "Node0"
        TreeNode10.Text = "竞技大会频率"
        TreeNode11.Name = "Node1"
        TreeNode11.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode11.Text = "竞技场／竞技大会"
        TreeNode12.Name = "Node0"
        TreeNode12.Text = "弹药（箭矢、弩矢等）"
        TreeNode13.Name = "Node0"
        TreeNode13.Text = "战场延续"
        TreeNode14.Name = "Node0"
        TreeNode14.Text = "地图大小（战场）"
        TreeNode15.Name = "Node1"
        TreeNode15.Text = "部队增援"
        TreeNode16.Name = "Node1"
        TreeNode16.Text = "围城"
        TreeNode17.Name = "Node0"
        TreeNode17.Text = "重新装弹前的射击次数"
        TreeNode18.Name = "Node0"
        TreeNode18.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode18.Text = "战场选项"
        TreeNode19.Name = "Node0"
        TreeNode19.Text = "封地收入／租金"
        TreeNode20.Name = "Node0"
        TreeNode20.Text = "无效税收"
        TreeNode21.Name = "Node0"
        TreeNode21.Text = "部队薪资"
        TreeNode22.Name = "Node1"
        TreeNode22.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode22.Text = "预算管理"
        TreeNode23.Name = "Node3"
        TreeNode23.Text = "事业详情"
        TreeNode24.Name = "Node0"
        TreeNode24.Text = "价格（输入／输出）"
        TreeNode25.Name = "Node1"
        TreeNode25.Text = "开启事业"
        TreeNode26.Name = "Node0"
        TreeNode26.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode26.Text = "事业"
        TreeNode27.Name = "Node1"
        TreeNode27.Text = "任务相关行为"
        TreeNode28.Name = "Node2"
        TreeNode28.Text = "其他行为"
        TreeNode29.Name = "Node0"
        TreeNode29.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode29.Text = "荣誉"
        TreeNode30.Name = "Node0"
        TreeNode30.Text = "电脑领主部队"
        TreeNode31.Name = "Node1"
        TreeNode31.Text = "强盗部队"
        TreeNode32.Name = "Node0"
        TreeNode32.Text = "同伴管理"
        TreeNode33.Name = "Node1"
        TreeNode33.Text = "玩家部队"
        TreeNode34.Name = "Node0"
        TreeNode34.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode34.Text = "部队（规模与士气）"
        TreeNode35.Name = "Node2"
        TreeNode35.Text = "敌方领主（逃脱机率）"
        TreeNode36.Name = "Node0"
        TreeNode36.Text = "俘虏管理"
        TreeNode37.Name = "Node1"
        TreeNode37.Text = "招募俘虏"
        TreeNode38.Name = "Node0"
        TreeNode38.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode38.Text = "俘虏"
        TreeNode39.Name = "Node0"
        TreeNode39.Text = "从选单中选择任务"
        TreeNode40.Name = "Node0"
        TreeNode40.Text = "村长任务"
        TreeNode41.Name = "Node0"
        TreeNode41.Text = "镇长任务"
        TreeNode42.Name = "Node0"
        TreeNode42.Text = "女士任务"
        TreeNode43.Name = "Node1"
        TreeNode43.Text = "领主任务"
        TreeNode44.Name = "Node4"
        TreeNode44.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode44.Text = "任务"
        TreeNode45.Name = "Node0"
        TreeNode45.Text = "分配封地"
        TreeNode46.Name = "Node1"
        TreeNode46.Text = "村庄声望"
        TreeNode47.Name = "Node2"
        TreeNode47.Text = "城镇声望"
        TreeNode48.Name = "Node3"
        TreeNode48.Text = "女士声望"
        TreeNode49.Name = "Node0"
        TreeNode49.Text = "领主声望（１）"
        TreeNode50.Name = "Node1"
        TreeNode50.Text = "领主声望（２）"
        TreeNode51.Name = "Node2"
        TreeNode51.Text = "领主声望（３）"
        TreeNode52.Name = "Node0"
        TreeNode52.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode52.Text = "声望"
        TreeNode53.Name = "Node0"
        TreeNode53.Text = "强盗侵扰"
        TreeNode54.Name = "Node0"
        TreeNode54.Text = "封地授予条件"
        TreeNode55.Name = "Node3"
        TreeNode55.Text = "建筑发展（建造时间及费用）"
        TreeNode56.Name = "Node1"
        TreeNode56.Text = "建筑发展（效果）"
        TreeNode57.Name = "Node0"
        TreeNode57.Text = "繁荣度（一般）"
        TreeNode58.Name = "Node0"
        TreeNode58.Text = "繁荣度（村庄限定）"
        TreeNode59.Name = "Node2"
        TreeNode59.Text = "部队招募"
        TreeNode60.Name = "Node2"
        TreeNode60.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode60.Text = "城镇／村庄"
        TreeNode61.Name = "Node0"
        TreeNode61.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode61.Text = "Tweaks"
        Me.treeMenu.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode61})
        Me.treeMenu.Size = New System.Drawing.Size(282, 467)
        Me.treeMenu.TabIndex = 0
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveChanges.Image = CType(resources.GetObject("btnSaveChanges.Image"), System.Drawing.Image)
        Me.btnSaveChanges.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveChanges.Location = New System.Drawing.Point(634, 9)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(114, 26)
        Me.btnSaveChanges.TabIndex = 2
        Me.btnSaveChanges.Text = "储存修改"
        Me.btnSaveChanges.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSaveChanges.UseVisualStyleBackColor = True
        '
        'lblMainTitle
        '
        Me.lblMainTitle.AutoSize = True
        Me.lblMainTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblMainTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMainTitle.Location = New System.Drawing.Point(21, 5)
        Me.lblMainTitle.Name = "lblMainTitle"
        Me.lblMainTitle.Size = New System.Drawing.Size(154, 36)
        Me.lblMainTitle.TabIndex = 4
        Me.lblMainTitle.Text = "TweakMB"
        '
        'lblCurrentModule
        '
        Me.lblCurrentModule.AutoSize = True
        Me.lblCurrentModule.BackColor = System.Drawing.SystemColors.Control
        Me.lblCurrentModule.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentModule.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrentModule.Location = New System.Drawing.Point(312, 63)
        Me.lblCurrentModule.MaximumSize = New System.Drawing.Size(382, 23)
        Me.lblCurrentModule.Name = "lblCurrentModule"
        Me.lblCurrentModule.Size = New System.Drawing.Size(97, 13)
        Me.lblCurrentModule.TabIndex = 5
        Me.lblCurrentModule.Text = "目前剧本："
        '
        'btnLoadModuleVanilla
        '
        Me.btnLoadModuleVanilla.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadModuleVanilla.Image = CType(resources.GetObject("btnLoadModuleVanilla.Image"), System.Drawing.Image)
        Me.btnLoadModuleVanilla.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadModuleVanilla.Location = New System.Drawing.Point(765, 9)
        Me.btnLoadModuleVanilla.Name = "btnLoadModuleVanilla"
        Me.btnLoadModuleVanilla.Size = New System.Drawing.Size(169, 26)
        Me.btnLoadModuleVanilla.TabIndex = 0
        Me.btnLoadModuleVanilla.Text = "载入剧本（原版）      "
        Me.btnLoadModuleVanilla.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadModuleVanilla.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 15)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "版本：4.02  (07.31.11)"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.ActiveLinkColor = System.Drawing.Color.Blue
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(172, 25)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(84, 13)
        Me.LinkLabel3.TabIndex = 12
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "(About / Credits)"
        Me.LinkLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabel3.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'btnLoadModuleWarband
        '
        Me.btnLoadModuleWarband.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadModuleWarband.ForeColor = System.Drawing.Color.Red
        Me.btnLoadModuleWarband.Image = CType(resources.GetObject("btnLoadModuleWarband.Image"), System.Drawing.Image)
        Me.btnLoadModuleWarband.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadModuleWarband.Location = New System.Drawing.Point(765, 41)
        Me.btnLoadModuleWarband.Name = "btnLoadModuleWarband"
        Me.btnLoadModuleWarband.Size = New System.Drawing.Size(169, 26)
        Me.btnLoadModuleWarband.TabIndex = 1
        Me.btnLoadModuleWarband.Text = "载入剧本（战团）"
        Me.btnLoadModuleWarband.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadModuleWarband.UseVisualStyleBackColor = True
        '
        'lblCurrentTweakDB
        '
        Me.lblCurrentTweakDB.AutoSize = True
        Me.lblCurrentTweakDB.BackColor = System.Drawing.SystemColors.Control
        Me.lblCurrentTweakDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentTweakDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrentTweakDB.Location = New System.Drawing.Point(298, 79)
        Me.lblCurrentTweakDB.MaximumSize = New System.Drawing.Size(382, 23)
        Me.lblCurrentTweakDB.Name = "lblCurrentTweakDB"
        Me.lblCurrentTweakDB.Size = New System.Drawing.Size(111, 13)
        Me.lblCurrentTweakDB.TabIndex = 14
        Me.lblCurrentTweakDB.Text = "目前资料库："
        '
        'lblCurrentTweakDBName
        '
        Me.lblCurrentTweakDBName.AutoSize = True
        Me.lblCurrentTweakDBName.BackColor = System.Drawing.SystemColors.Control
        Me.lblCurrentTweakDBName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentTweakDBName.ForeColor = System.Drawing.Color.Blue
        Me.lblCurrentTweakDBName.Location = New System.Drawing.Point(407, 79)
        Me.lblCurrentTweakDBName.MaximumSize = New System.Drawing.Size(332, 13)
        Me.lblCurrentTweakDBName.Name = "lblCurrentTweakDBName"
        Me.lblCurrentTweakDBName.Size = New System.Drawing.Size(113, 13)
        Me.lblCurrentTweakDBName.TabIndex = 16
        Me.lblCurrentTweakDBName.Text = "没有剧本载入！"
        '
        'lblCurrentModuleName
        '
        Me.lblCurrentModuleName.AutoSize = True
        Me.lblCurrentModuleName.BackColor = System.Drawing.SystemColors.Control
        Me.lblCurrentModuleName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentModuleName.ForeColor = System.Drawing.Color.Blue
        Me.lblCurrentModuleName.Location = New System.Drawing.Point(407, 63)
        Me.lblCurrentModuleName.MaximumSize = New System.Drawing.Size(332, 13)
        Me.lblCurrentModuleName.Name = "lblCurrentModuleName"
        Me.lblCurrentModuleName.Size = New System.Drawing.Size(113, 13)
        Me.lblCurrentModuleName.TabIndex = 15
        Me.lblCurrentModuleName.Text = "没有剧本载入！"
        '
        'btnLoadModuleWFAS
        '
        Me.btnLoadModuleWFAS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadModuleWFAS.ForeColor = System.Drawing.Color.Green
        Me.btnLoadModuleWFAS.Image = CType(resources.GetObject("btnLoadModuleWFAS.Image"), System.Drawing.Image)
        Me.btnLoadModuleWFAS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadModuleWFAS.Location = New System.Drawing.Point(765, 73)
        Me.btnLoadModuleWFAS.Name = "btnLoadModuleWFAS"
        Me.btnLoadModuleWFAS.Size = New System.Drawing.Size(169, 26)
        Me.btnLoadModuleWFAS.TabIndex = 17
        Me.btnLoadModuleWFAS.Text = "载入剧本（火与剑）    "
        Me.btnLoadModuleWFAS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadModuleWFAS.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 586)
        Me.Controls.Add(Me.btnLoadModuleWFAS)
        Me.Controls.Add(Me.lblCurrentTweakDBName)
        Me.Controls.Add(Me.lblCurrentModuleName)
        Me.Controls.Add(Me.lblCurrentTweakDB)
        Me.Controls.Add(Me.btnLoadModuleWarband)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblCurrentModule)
        Me.Controls.Add(Me.btnLoadModuleVanilla)
        Me.Controls.Add(Me.lblMainTitle)
        Me.Controls.Add(Me.btnSaveChanges)
        Me.Controls.Add(Me.treeMenu)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "TweakMB v4.02 简体中文版［本程式由 velraro 简体中文化］"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents treeMenu As System.Windows.Forms.TreeView
    Friend WithEvents btnSaveChanges As System.Windows.Forms.Button
    Friend WithEvents lblMainTitle As System.Windows.Forms.Label
    Friend WithEvents lblCurrentModule As System.Windows.Forms.Label
    Friend WithEvents btnLoadModuleVanilla As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public Tweaks As MB_test.Tweak
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnLoadModuleWarband As System.Windows.Forms.Button
    Friend WithEvents lblCurrentTweakDB As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTweakDBName As System.Windows.Forms.Label
    Friend WithEvents lblCurrentModuleName As System.Windows.Forms.Label
    Friend WithEvents btnLoadModuleWFAS As System.Windows.Forms.Button
End Class
End Namespace
