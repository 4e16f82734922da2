Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAmmo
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
        Me.grpFoodConsumption = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numBodkinArrows = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numBarbedArrows = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numKhergitArrows = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numArenaArrows2 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numArrows = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numPracticeArrows2 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numPracticeArrows = New System.Windows.Forms.NumericUpDown()
        Me.lblTroopsFed = New System.Windows.Forms.Label()
        Me.numArenaArrows = New System.Windows.Forms.NumericUpDown()
        Me.lblFoodInterval = New System.Windows.Forms.Label()
        Me.numTutorialArrows = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numPracticeBolts2 = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.numSteelBolts = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.numBolts = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numPracticeBolts = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.numTutorialBolts = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numHeavyThrowingAxes = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numThrowingAxes = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.numLightThrowingAxes = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.numThrowingSpears = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numJarids = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numJavelins = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.numPracticeJavelins = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.numWarDarts = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.numDarts = New System.Windows.Forms.NumericUpDown()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.numPracticeDaggers2 = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.numThrowingKnives = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.numThrowingDaggers = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.numPracticeDaggers = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.numTutorialDaggers = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.numCartridges = New System.Windows.Forms.NumericUpDown()
        Me.grpFoodConsumption.SuspendLayout()
        CType(Me.numBodkinArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBarbedArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKhergitArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numArenaArrows2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeArrows2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numArenaArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTutorialArrows, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numPracticeBolts2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSteelBolts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBolts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeBolts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTutorialBolts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.numHeavyThrowingAxes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numThrowingAxes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLightThrowingAxes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.numThrowingSpears, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJarids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numJavelins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeJavelins, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.numWarDarts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDarts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeDaggers2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numThrowingKnives, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numThrowingDaggers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPracticeDaggers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTutorialDaggers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.numCartridges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpFoodConsumption
        '
        Me.grpFoodConsumption.Controls.Add(Me.Label7)
        Me.grpFoodConsumption.Controls.Add(Me.numBodkinArrows)
        Me.grpFoodConsumption.Controls.Add(Me.Label6)
        Me.grpFoodConsumption.Controls.Add(Me.numBarbedArrows)
        Me.grpFoodConsumption.Controls.Add(Me.Label5)
        Me.grpFoodConsumption.Controls.Add(Me.numKhergitArrows)
        Me.grpFoodConsumption.Controls.Add(Me.Label4)
        Me.grpFoodConsumption.Controls.Add(Me.numArenaArrows2)
        Me.grpFoodConsumption.Controls.Add(Me.Label3)
        Me.grpFoodConsumption.Controls.Add(Me.numArrows)
        Me.grpFoodConsumption.Controls.Add(Me.Label2)
        Me.grpFoodConsumption.Controls.Add(Me.numPracticeArrows2)
        Me.grpFoodConsumption.Controls.Add(Me.Label1)
        Me.grpFoodConsumption.Controls.Add(Me.numPracticeArrows)
        Me.grpFoodConsumption.Controls.Add(Me.lblTroopsFed)
        Me.grpFoodConsumption.Controls.Add(Me.numArenaArrows)
        Me.grpFoodConsumption.Controls.Add(Me.lblFoodInterval)
        Me.grpFoodConsumption.Controls.Add(Me.numTutorialArrows)
        Me.grpFoodConsumption.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFoodConsumption.ForeColor = System.Drawing.Color.Black
        Me.grpFoodConsumption.Location = New System.Drawing.Point(15, 3)
        Me.grpFoodConsumption.Name = "grpFoodConsumption"
        Me.grpFoodConsumption.Size = New System.Drawing.Size(293, 255)
        Me.grpFoodConsumption.TabIndex = 0
        Me.grpFoodConsumption.TabStop = False
        Me.grpFoodConsumption.Text = "Arrows (base ammo)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(75, 234)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(172, 13)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Bodkin Arrows (Default is 28)"
        '
        'numBodkinArrows
        '
        Me.numBodkinArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBodkinArrows.Location = New System.Drawing.Point(6, 230)
        Me.numBodkinArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBodkinArrows.Name = "numBodkinArrows"
        Me.numBodkinArrows.Size = New System.Drawing.Size(63, 20)
        Me.numBodkinArrows.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(75, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(173, 13)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Barbed Arrows (Default is 30)"
        '
        'numBarbedArrows
        '
        Me.numBarbedArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBarbedArrows.Location = New System.Drawing.Point(6, 204)
        Me.numBarbedArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBarbedArrows.Name = "numBarbedArrows"
        Me.numBarbedArrows.Size = New System.Drawing.Size(63, 20)
        Me.numBarbedArrows.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(75, 182)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(173, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Khergit Arrows (Default is 30)"
        '
        'numKhergitArrows
        '
        Me.numKhergitArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKhergitArrows.Location = New System.Drawing.Point(6, 178)
        Me.numKhergitArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numKhergitArrows.Name = "numKhergitArrows"
        Me.numKhergitArrows.Size = New System.Drawing.Size(63, 20)
        Me.numKhergitArrows.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(75, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(185, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Arena Arrows #2 (Default is 80)"
        '
        'numArenaArrows2
        '
        Me.numArenaArrows2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numArenaArrows2.Location = New System.Drawing.Point(6, 74)
        Me.numArenaArrows2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numArenaArrows2.Name = "numArenaArrows2"
        Me.numArenaArrows2.Size = New System.Drawing.Size(63, 20)
        Me.numArenaArrows2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(75, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Arrows (Default is 30)"
        '
        'numArrows
        '
        Me.numArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numArrows.Location = New System.Drawing.Point(6, 152)
        Me.numArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numArrows.Name = "numArrows"
        Me.numArrows.Size = New System.Drawing.Size(63, 20)
        Me.numArrows.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(75, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(206, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Practice Arrows #2 (Default is 100)"
        '
        'numPracticeArrows2
        '
        Me.numPracticeArrows2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeArrows2.Location = New System.Drawing.Point(6, 126)
        Me.numPracticeArrows2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeArrows2.Name = "numPracticeArrows2"
        Me.numPracticeArrows2.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeArrows2.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(75, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Practice Arrows (Default is 10)"
        '
        'numPracticeArrows
        '
        Me.numPracticeArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeArrows.Location = New System.Drawing.Point(6, 100)
        Me.numPracticeArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeArrows.Name = "numPracticeArrows"
        Me.numPracticeArrows.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeArrows.TabIndex = 3
        '
        'lblTroopsFed
        '
        Me.lblTroopsFed.AutoSize = True
        Me.lblTroopsFed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTroopsFed.Location = New System.Drawing.Point(75, 52)
        Me.lblTroopsFed.Name = "lblTroopsFed"
        Me.lblTroopsFed.Size = New System.Drawing.Size(166, 13)
        Me.lblTroopsFed.TabIndex = 12
        Me.lblTroopsFed.Text = "Arena Arrows (Default is 80)"
        '
        'numArenaArrows
        '
        Me.numArenaArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numArenaArrows.Location = New System.Drawing.Point(6, 48)
        Me.numArenaArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numArenaArrows.Name = "numArenaArrows"
        Me.numArenaArrows.Size = New System.Drawing.Size(63, 20)
        Me.numArenaArrows.TabIndex = 1
        '
        'lblFoodInterval
        '
        Me.lblFoodInterval.AutoSize = True
        Me.lblFoodInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoodInterval.Location = New System.Drawing.Point(75, 26)
        Me.lblFoodInterval.Name = "lblFoodInterval"
        Me.lblFoodInterval.Size = New System.Drawing.Size(176, 13)
        Me.lblFoodInterval.TabIndex = 4
        Me.lblFoodInterval.Text = "Tutorial Arrows (Default is 20)"
        '
        'numTutorialArrows
        '
        Me.numTutorialArrows.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTutorialArrows.Location = New System.Drawing.Point(6, 22)
        Me.numTutorialArrows.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTutorialArrows.Name = "numTutorialArrows"
        Me.numTutorialArrows.Size = New System.Drawing.Size(63, 20)
        Me.numTutorialArrows.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.numPracticeBolts2)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.numSteelBolts)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.numBolts)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.numPracticeBolts)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.numTutorialBolts)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(314, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(290, 158)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bolts (base ammo)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(75, 78)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(182, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Practice Bolts #2 (Default is 9)"
        '
        'numPracticeBolts2
        '
        Me.numPracticeBolts2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeBolts2.Location = New System.Drawing.Point(6, 74)
        Me.numPracticeBolts2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeBolts2.Name = "numPracticeBolts2"
        Me.numPracticeBolts2.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeBolts2.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(75, 130)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(152, 13)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Steel Bolts (Default is 29)"
        '
        'numSteelBolts
        '
        Me.numSteelBolts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSteelBolts.Location = New System.Drawing.Point(6, 126)
        Me.numSteelBolts.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSteelBolts.Name = "numSteelBolts"
        Me.numSteelBolts.Size = New System.Drawing.Size(63, 20)
        Me.numSteelBolts.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(75, 104)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(119, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Bolts (Default is 29)"
        '
        'numBolts
        '
        Me.numBolts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBolts.Location = New System.Drawing.Point(6, 100)
        Me.numBolts.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBolts.Name = "numBolts"
        Me.numBolts.Size = New System.Drawing.Size(63, 20)
        Me.numBolts.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(75, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(170, 13)
        Me.Label15.TabIndex = 12
        Me.Label15.Text = "Practice Bolts (Default is 49)"
        '
        'numPracticeBolts
        '
        Me.numPracticeBolts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeBolts.Location = New System.Drawing.Point(6, 48)
        Me.numPracticeBolts.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeBolts.Name = "numPracticeBolts"
        Me.numPracticeBolts.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeBolts.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(75, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(166, 13)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Tutorial Bolts (Default is 18)"
        '
        'numTutorialBolts
        '
        Me.numTutorialBolts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTutorialBolts.Location = New System.Drawing.Point(6, 22)
        Me.numTutorialBolts.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTutorialBolts.Name = "numTutorialBolts"
        Me.numTutorialBolts.Size = New System.Drawing.Size(63, 20)
        Me.numTutorialBolts.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.numHeavyThrowingAxes)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.numThrowingAxes)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.numLightThrowingAxes)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(314, 167)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(290, 105)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Throwing Axes (base ammo)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(75, 78)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(207, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Heavy Throwing Axes (Default is 4)"
        '
        'numHeavyThrowingAxes
        '
        Me.numHeavyThrowingAxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHeavyThrowingAxes.Location = New System.Drawing.Point(6, 74)
        Me.numHeavyThrowingAxes.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numHeavyThrowingAxes.Name = "numHeavyThrowingAxes"
        Me.numHeavyThrowingAxes.Size = New System.Drawing.Size(63, 20)
        Me.numHeavyThrowingAxes.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(75, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(167, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Throwing Axes (Default is 4)"
        '
        'numThrowingAxes
        '
        Me.numThrowingAxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numThrowingAxes.Location = New System.Drawing.Point(6, 48)
        Me.numThrowingAxes.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numThrowingAxes.Name = "numThrowingAxes"
        Me.numThrowingAxes.Size = New System.Drawing.Size(63, 20)
        Me.numThrowingAxes.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(75, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(199, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Light Throwing Axes (Default is 4)"
        '
        'numLightThrowingAxes
        '
        Me.numLightThrowingAxes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLightThrowingAxes.Location = New System.Drawing.Point(6, 22)
        Me.numLightThrowingAxes.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLightThrowingAxes.Name = "numLightThrowingAxes"
        Me.numLightThrowingAxes.Size = New System.Drawing.Size(63, 20)
        Me.numLightThrowingAxes.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.numThrowingSpears)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.numJarids)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.numJavelins)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.numPracticeJavelins)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(314, 278)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(290, 125)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Spears (base ammo)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(75, 104)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(179, 13)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Throwing Spears (Default is 4)"
        '
        'numThrowingSpears
        '
        Me.numThrowingSpears.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numThrowingSpears.Location = New System.Drawing.Point(6, 100)
        Me.numThrowingSpears.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numThrowingSpears.Name = "numThrowingSpears"
        Me.numThrowingSpears.Size = New System.Drawing.Size(63, 20)
        Me.numThrowingSpears.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(75, 78)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(117, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Jarids (Default is 4)"
        '
        'numJarids
        '
        Me.numJarids.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numJarids.Location = New System.Drawing.Point(6, 74)
        Me.numJarids.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numJarids.Name = "numJarids"
        Me.numJarids.Size = New System.Drawing.Size(63, 20)
        Me.numJarids.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(75, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Javelins (Default is 5)"
        '
        'numJavelins
        '
        Me.numJavelins.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numJavelins.Location = New System.Drawing.Point(6, 48)
        Me.numJavelins.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numJavelins.Name = "numJavelins"
        Me.numJavelins.Size = New System.Drawing.Size(63, 20)
        Me.numJavelins.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(75, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(188, 13)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Practice Javelins (Default is 50)"
        '
        'numPracticeJavelins
        '
        Me.numPracticeJavelins.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeJavelins.Location = New System.Drawing.Point(6, 22)
        Me.numPracticeJavelins.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeJavelins.Name = "numPracticeJavelins"
        Me.numPracticeJavelins.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeJavelins.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.numWarDarts)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.numDarts)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.numPracticeDaggers2)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.numThrowingKnives)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.numThrowingDaggers)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.numPracticeDaggers)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.numTutorialDaggers)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(15, 264)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(293, 200)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Daggers && Darts (base ammo)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(75, 183)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(141, 13)
        Me.Label26.TabIndex = 24
        Me.Label26.Text = "War Darts (Default is 7)"
        '
        'numWarDarts
        '
        Me.numWarDarts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numWarDarts.Location = New System.Drawing.Point(6, 179)
        Me.numWarDarts.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numWarDarts.Name = "numWarDarts"
        Me.numWarDarts.Size = New System.Drawing.Size(63, 20)
        Me.numWarDarts.TabIndex = 6
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(75, 157)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(114, 13)
        Me.Label25.TabIndex = 22
        Me.Label25.Text = "Darts (Default is 7)"
        '
        'numDarts
        '
        Me.numDarts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDarts.Location = New System.Drawing.Point(6, 153)
        Me.numDarts.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDarts.Name = "numDarts"
        Me.numDarts.Size = New System.Drawing.Size(63, 20)
        Me.numDarts.TabIndex = 5
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(75, 78)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(215, 13)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Practice Daggers #2 (Default is 100)"
        '
        'numPracticeDaggers2
        '
        Me.numPracticeDaggers2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeDaggers2.Location = New System.Drawing.Point(6, 74)
        Me.numPracticeDaggers2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeDaggers2.Name = "numPracticeDaggers2"
        Me.numPracticeDaggers2.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeDaggers2.TabIndex = 2
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(75, 130)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(185, 13)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "Throwing Knives (Default is 14)"
        '
        'numThrowingKnives
        '
        Me.numThrowingKnives.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numThrowingKnives.Location = New System.Drawing.Point(6, 126)
        Me.numThrowingKnives.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numThrowingKnives.Name = "numThrowingKnives"
        Me.numThrowingKnives.Size = New System.Drawing.Size(63, 20)
        Me.numThrowingKnives.TabIndex = 4
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(75, 104)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(194, 13)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "Throwing Daggers (Default is 13)"
        '
        'numThrowingDaggers
        '
        Me.numThrowingDaggers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numThrowingDaggers.Location = New System.Drawing.Point(6, 100)
        Me.numThrowingDaggers.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numThrowingDaggers.Name = "numThrowingDaggers"
        Me.numThrowingDaggers.Size = New System.Drawing.Size(63, 20)
        Me.numThrowingDaggers.TabIndex = 3
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(75, 52)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(189, 13)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "Practice Daggers (Default is 10)"
        '
        'numPracticeDaggers
        '
        Me.numPracticeDaggers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPracticeDaggers.Location = New System.Drawing.Point(6, 48)
        Me.numPracticeDaggers.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPracticeDaggers.Name = "numPracticeDaggers"
        Me.numPracticeDaggers.Size = New System.Drawing.Size(63, 20)
        Me.numPracticeDaggers.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(75, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(185, 13)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Tutorial Daggers (Default is 14)"
        '
        'numTutorialDaggers
        '
        Me.numTutorialDaggers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTutorialDaggers.Location = New System.Drawing.Point(6, 22)
        Me.numTutorialDaggers.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTutorialDaggers.Name = "numTutorialDaggers"
        Me.numTutorialDaggers.Size = New System.Drawing.Size(63, 20)
        Me.numTutorialDaggers.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.numCartridges)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Black
        Me.GroupBox5.Location = New System.Drawing.Point(314, 409)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(290, 55)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Bullets (base ammo)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(75, 29)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(148, 13)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "Cartridges (Default is 50)"
        '
        'numCartridges
        '
        Me.numCartridges.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCartridges.Location = New System.Drawing.Point(6, 25)
        Me.numCartridges.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCartridges.Name = "numCartridges"
        Me.numCartridges.Size = New System.Drawing.Size(63, 20)
        Me.numCartridges.TabIndex = 0
        '
        'ucAmmo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpFoodConsumption)
        Me.Name = "ucAmmo"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.grpFoodConsumption.ResumeLayout(False)
        Me.grpFoodConsumption.PerformLayout()
        CType(Me.numBodkinArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBarbedArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKhergitArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numArenaArrows2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeArrows2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numArenaArrows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTutorialArrows, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numPracticeBolts2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSteelBolts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBolts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeBolts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTutorialBolts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.numHeavyThrowingAxes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numThrowingAxes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLightThrowingAxes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.numThrowingSpears, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJarids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numJavelins, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeJavelins, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.numWarDarts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDarts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeDaggers2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numThrowingKnives, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numThrowingDaggers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPracticeDaggers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTutorialDaggers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.numCartridges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpFoodConsumption As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numArenaArrows2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numPracticeArrows2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numPracticeArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTroopsFed As System.Windows.Forms.Label
    Friend WithEvents numArenaArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFoodInterval As System.Windows.Forms.Label
    Friend WithEvents numTutorialArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numBodkinArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numBarbedArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numKhergitArrows As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numPracticeBolts2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents numSteelBolts As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents numBolts As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numPracticeBolts As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents numTutorialBolts As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numHeavyThrowingAxes As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numThrowingAxes As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents numLightThrowingAxes As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numJarids As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numJavelins As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents numPracticeJavelins As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents numThrowingSpears As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents numPracticeDaggers2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents numThrowingKnives As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents numThrowingDaggers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents numPracticeDaggers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents numTutorialDaggers As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents numDarts As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents numWarDarts As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents numCartridges As System.Windows.Forms.NumericUpDown

End Class
End Namespace
