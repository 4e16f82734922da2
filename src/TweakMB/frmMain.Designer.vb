Namespace TweakMB
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Getting Started")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Cattle Behavior")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Faction Colors")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Food Consumption")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Honor")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Merchants (Money Available)")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Miscellaneous")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Resting")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Right to Rule")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Skills")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bet Amounts & other options")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tournament Frequency")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Arena/Tournament", New System.Windows.Forms.TreeNode() {TreeNode11, TreeNode12})
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Ammo (arrows, bolts, etc)")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Battle Continuation")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Map Size (Battles)")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Misc Battle Options")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Reinforcements")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sieges")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shots Before Reloading")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Battle Options", New System.Windows.Forms.TreeNode() {TreeNode14, TreeNode15, TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20})
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fief Income/Rents")
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tax Inefficiency")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Troop Wages")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Budget Management", New System.Windows.Forms.TreeNode() {TreeNode22, TreeNode23, TreeNode24})
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enterprise Details")
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prices (input/output)")
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Starting an Enterprise")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enterprises", New System.Windows.Forms.TreeNode() {TreeNode26, TreeNode27, TreeNode28})
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AI Lord Parties")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bandit Max Parties")
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bandit Party Sizes")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Companion Management")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Your Party")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Parties (size & morale)", New System.Windows.Forms.TreeNode() {TreeNode30, TreeNode31, TreeNode32, TreeNode33, TreeNode34})
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Enemy Lords (Escape Rates)")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prisoner Management")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Recruiting Prisoners")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prisoners", New System.Windows.Forms.TreeNode() {TreeNode36, TreeNode37, TreeNode38})
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Choose Quest from Menu")
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Village Elder Quests")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Guild Master Quests")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lady Quests")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lord Quests")
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Quests", New System.Windows.Forms.TreeNode() {TreeNode40, TreeNode41, TreeNode42, TreeNode43, TreeNode44})
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Assigning Fiefs")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Village Reputation")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Town Reputation")
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lady Reputation")
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lord Reputation")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Reputation", New System.Windows.Forms.TreeNode() {TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50})
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Bandit Infestations")
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("How Fiefs are Awarded")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Improvements (build time & cost)")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Improvements (effects)")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Improvements (WF&S only; buildings)")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prosperity (general)")
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Prosperity (village-specific)")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Troop Recruitment")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Towns/Villages", New System.Windows.Forms.TreeNode() {TreeNode52, TreeNode53, TreeNode54, TreeNode55, TreeNode56, TreeNode57, TreeNode58, TreeNode59})
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tweaks", New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8, TreeNode9, TreeNode10, TreeNode13, TreeNode21, TreeNode25, TreeNode29, TreeNode35, TreeNode39, TreeNode45, TreeNode51, TreeNode60})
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
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.btnOpenTweakViewer = New System.Windows.Forms.Button()
        Me.btnExportAll = New System.Windows.Forms.Button()
        Me.btnImport = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        TreeNode1.Text = "Getting Started"
        TreeNode2.Name = "Node0"
        TreeNode2.Text = "Cattle Behavior"
        TreeNode3.Name = "Node0"
        TreeNode3.Text = "Faction Colors"
        TreeNode4.Name = "Node0"
        TreeNode4.Text = "Food Consumption"
        TreeNode5.Name = "Node0"
        TreeNode5.Text = "Honor"
        TreeNode6.Name = "Node0"
        TreeNode6.Text = "Merchants (Money Available)"
        TreeNode7.Name = "Node1"
        TreeNode7.Text = "Miscellaneous"
        TreeNode8.Name = "Node2"
        TreeNode8.Text = "Resting"
        TreeNode9.Name = "Node0"
        TreeNode9.Text = "Right to Rule"
        TreeNode10.Name = "Node0"
        TreeNode10.Text = "Skills"
        TreeNode11.Name = "Node1"
        TreeNode11.Text = "Bet Amounts & other options"
        TreeNode12.Name = "Node0"
        TreeNode12.Text = "Tournament Frequency"
        TreeNode13.Name = "Node1"
        TreeNode13.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode13.Text = "Arena/Tournament"
        TreeNode14.Name = "Node0"
        TreeNode14.Text = "Ammo (arrows, bolts, etc)"
        TreeNode15.Name = "Node0"
        TreeNode15.Text = "Battle Continuation"
        TreeNode16.Name = "Node0"
        TreeNode16.Text = "Map Size (Battles)"
        TreeNode17.Name = "Node0"
        TreeNode17.Text = "Misc Battle Options"
        TreeNode18.Name = "Node1"
        TreeNode18.Text = "Reinforcements"
        TreeNode19.Name = "Node1"
        TreeNode19.Text = "Sieges"
        TreeNode20.Name = "Node0"
        TreeNode20.Text = "Shots Before Reloading"
        TreeNode21.Name = "Node0"
        TreeNode21.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode21.Text = "Battle Options"
        TreeNode22.Name = "Node0"
        TreeNode22.Text = "Fief Income/Rents"
        TreeNode23.Name = "Node0"
        TreeNode23.Text = "Tax Inefficiency"
        TreeNode24.Name = "Node0"
        TreeNode24.Text = "Troop Wages"
        TreeNode25.Name = "Node1"
        TreeNode25.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode25.Text = "Budget Management"
        TreeNode26.Name = "Node3"
        TreeNode26.Text = "Enterprise Details"
        TreeNode27.Name = "Node0"
        TreeNode27.Text = "Prices (input/output)"
        TreeNode28.Name = "Node1"
        TreeNode28.Text = "Starting an Enterprise"
        TreeNode29.Name = "Node0"
        TreeNode29.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode29.Text = "Enterprises"
        TreeNode30.Name = "Node0"
        TreeNode30.Text = "AI Lord Parties"
        TreeNode31.Name = "Node0"
        TreeNode31.Text = "Bandit Max Parties"
        TreeNode32.Name = "Node1"
        TreeNode32.Text = "Bandit Party Sizes"
        TreeNode33.Name = "Node0"
        TreeNode33.Text = "Companion Management"
        TreeNode34.Name = "Node1"
        TreeNode34.Text = "Your Party"
        TreeNode35.Name = "Node0"
        TreeNode35.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode35.Text = "Parties (size & morale)"
        TreeNode36.Name = "Node2"
        TreeNode36.Text = "Enemy Lords (Escape Rates)"
        TreeNode37.Name = "Node0"
        TreeNode37.Text = "Prisoner Management"
        TreeNode38.Name = "Node1"
        TreeNode38.Text = "Recruiting Prisoners"
        TreeNode39.Name = "Node0"
        TreeNode39.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode39.Text = "Prisoners"
        TreeNode40.Name = "Node0"
        TreeNode40.Text = "Choose Quest from Menu"
        TreeNode41.Name = "Node0"
        TreeNode41.Text = "Village Elder Quests"
        TreeNode42.Name = "Node0"
        TreeNode42.Text = "Guild Master Quests"
        TreeNode43.Name = "Node0"
        TreeNode43.Text = "Lady Quests"
        TreeNode44.Name = "Node1"
        TreeNode44.Text = "Lord Quests"
        TreeNode45.Name = "Node4"
        TreeNode45.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode45.Text = "Quests"
        TreeNode46.Name = "Node0"
        TreeNode46.Text = "Assigning Fiefs"
        TreeNode47.Name = "Node1"
        TreeNode47.Text = "Village Reputation"
        TreeNode48.Name = "Node2"
        TreeNode48.Text = "Town Reputation"
        TreeNode49.Name = "Node3"
        TreeNode49.Text = "Lady Reputation"
        TreeNode50.Name = "Node0"
        TreeNode50.Text = "Lord Reputation"
        TreeNode51.Name = "Node0"
        TreeNode51.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode51.Text = "Reputation"
        TreeNode52.Name = "Node0"
        TreeNode52.Text = "Bandit Infestations"
        TreeNode53.Name = "Node0"
        TreeNode53.Text = "How Fiefs are Awarded"
        TreeNode54.Name = "Node3"
        TreeNode54.Text = "Improvements (build time & cost)"
        TreeNode55.Name = "Node1"
        TreeNode55.Text = "Improvements (effects)"
        TreeNode56.Name = "Node0"
        TreeNode56.Text = "Improvements (WF&S only; buildings)"
        TreeNode57.Name = "Node0"
        TreeNode57.Text = "Prosperity (general)"
        TreeNode58.Name = "Node0"
        TreeNode58.Text = "Prosperity (village-specific)"
        TreeNode59.Name = "Node2"
        TreeNode59.Text = "Troop Recruitment"
        TreeNode60.Name = "Node2"
        TreeNode60.NodeFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TreeNode60.Text = "Towns/Villages"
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
        Me.btnSaveChanges.Text = "Save Changes"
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
        Me.lblCurrentModule.Location = New System.Drawing.Point(226, 69)
        Me.lblCurrentModule.MaximumSize = New System.Drawing.Size(382, 23)
        Me.lblCurrentModule.Name = "lblCurrentModule"
        Me.lblCurrentModule.Size = New System.Drawing.Size(97, 13)
        Me.lblCurrentModule.TabIndex = 5
        Me.lblCurrentModule.Text = "Current Module:"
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
        Me.btnLoadModuleVanilla.Text = "Load Module (M&&B)      "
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
        Me.Label1.Text = "Version: 5.03  (02.05.12)"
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
        Me.btnLoadModuleWarband.Text = "Load Module (Warband)"
        Me.btnLoadModuleWarband.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadModuleWarband.UseVisualStyleBackColor = True
        '
        'lblCurrentTweakDB
        '
        Me.lblCurrentTweakDB.AutoSize = True
        Me.lblCurrentTweakDB.BackColor = System.Drawing.SystemColors.Control
        Me.lblCurrentTweakDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentTweakDB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCurrentTweakDB.Location = New System.Drawing.Point(212, 85)
        Me.lblCurrentTweakDB.MaximumSize = New System.Drawing.Size(382, 23)
        Me.lblCurrentTweakDB.Name = "lblCurrentTweakDB"
        Me.lblCurrentTweakDB.Size = New System.Drawing.Size(111, 13)
        Me.lblCurrentTweakDB.TabIndex = 14
        Me.lblCurrentTweakDB.Text = "Current TweakDB:"
        '
        'lblCurrentTweakDBName
        '
        Me.lblCurrentTweakDBName.AutoSize = True
        Me.lblCurrentTweakDBName.BackColor = System.Drawing.SystemColors.Control
        Me.lblCurrentTweakDBName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentTweakDBName.ForeColor = System.Drawing.Color.Blue
        Me.lblCurrentTweakDBName.Location = New System.Drawing.Point(321, 85)
        Me.lblCurrentTweakDBName.MaximumSize = New System.Drawing.Size(332, 13)
        Me.lblCurrentTweakDBName.Name = "lblCurrentTweakDBName"
        Me.lblCurrentTweakDBName.Size = New System.Drawing.Size(113, 13)
        Me.lblCurrentTweakDBName.TabIndex = 16
        Me.lblCurrentTweakDBName.Text = "No module loaded!"
        '
        'lblCurrentModuleName
        '
        Me.lblCurrentModuleName.AutoSize = True
        Me.lblCurrentModuleName.BackColor = System.Drawing.SystemColors.Control
        Me.lblCurrentModuleName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentModuleName.ForeColor = System.Drawing.Color.Blue
        Me.lblCurrentModuleName.Location = New System.Drawing.Point(321, 69)
        Me.lblCurrentModuleName.MaximumSize = New System.Drawing.Size(332, 13)
        Me.lblCurrentModuleName.Name = "lblCurrentModuleName"
        Me.lblCurrentModuleName.Size = New System.Drawing.Size(113, 13)
        Me.lblCurrentModuleName.TabIndex = 15
        Me.lblCurrentModuleName.Text = "No module loaded!"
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
        Me.btnLoadModuleWFAS.Text = "Load Module (WF&&S)    "
        Me.btnLoadModuleWFAS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLoadModuleWFAS.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Blue
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(172, 48)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(45, 13)
        Me.LinkLabel1.TabIndex = 18
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "(Debug)"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LinkLabel1.Visible = False
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(333, 106)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(602, 467)
        Me.DataGridView1.TabIndex = 19
        Me.DataGridView1.Visible = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(27, 74)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(114, 26)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "show table"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(156, 74)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(114, 26)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "restore original"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'btnOpenTweakViewer
        '
        Me.btnOpenTweakViewer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpenTweakViewer.Image = CType(resources.GetObject("btnOpenTweakViewer.Image"), System.Drawing.Image)
        Me.btnOpenTweakViewer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpenTweakViewer.Location = New System.Drawing.Point(505, 9)
        Me.btnOpenTweakViewer.Name = "btnOpenTweakViewer"
        Me.btnOpenTweakViewer.Size = New System.Drawing.Size(114, 35)
        Me.btnOpenTweakViewer.TabIndex = 22
        Me.btnOpenTweakViewer.Text = "Open Tweak" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewer     "
        Me.btnOpenTweakViewer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOpenTweakViewer.UseVisualStyleBackColor = True
        '
        'btnExportAll
        '
        Me.btnExportAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExportAll.Image = CType(resources.GetObject("btnExportAll.Image"), System.Drawing.Image)
        Me.btnExportAll.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExportAll.Location = New System.Drawing.Point(634, 41)
        Me.btnExportAll.Name = "btnExportAll"
        Me.btnExportAll.Size = New System.Drawing.Size(114, 26)
        Me.btnExportAll.TabIndex = 23
        Me.btnExportAll.Text = "Export Values"
        Me.btnExportAll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnExportAll.UseVisualStyleBackColor = True
        '
        'btnImport
        '
        Me.btnImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImport.Image = CType(resources.GetObject("btnImport.Image"), System.Drawing.Image)
        Me.btnImport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImport.Location = New System.Drawing.Point(634, 73)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(114, 26)
        Me.btnImport.TabIndex = 24
        Me.btnImport.Text = "Import Values"
        Me.btnImport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImport.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(969, 586)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.btnExportAll)
        Me.Controls.Add(Me.btnOpenTweakViewer)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.LinkLabel1)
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
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "TweakMB - Mount & Blade Tweaks Made Easy"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
