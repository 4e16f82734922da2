Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucHowFiefsAreAwarded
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucHowFiefsAreAwarded))
        Me.Label11 = New System.Windows.Forms.Label
        Me.numScoreVillageCastle = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.numScoreTown = New System.Windows.Forms.NumericUpDown
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.num1RelationAssignedToSelf = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.num1Controversy = New System.Windows.Forms.NumericUpDown
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.num2RenownPerCenterPoint = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.num2Controversy = New System.Windows.Forms.NumericUpDown
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.num3RenownPerCenterPoint = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.num3Controversy = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.num3MinimumRelationship = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.num4MinimumRelationship = New System.Windows.Forms.NumericUpDown
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.num4Controversy = New System.Windows.Forms.NumericUpDown
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.numNotAwardedCompensation = New System.Windows.Forms.NumericUpDown
        CType(Me.numScoreVillageCastle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numScoreTown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num1RelationAssignedToSelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num1Controversy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num2RenownPerCenterPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num2Controversy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num3RenownPerCenterPoint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num3Controversy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num3MinimumRelationship, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num4MinimumRelationship, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num4Controversy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNotAwardedCompensation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(169, 393)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(197, 13)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "Villages and castles (Default is 1)"
        '
        'numScoreVillageCastle
        '
        Me.numScoreVillageCastle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numScoreVillageCastle.Location = New System.Drawing.Point(100, 391)
        Me.numScoreVillageCastle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numScoreVillageCastle.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numScoreVillageCastle.Name = "numScoreVillageCastle"
        Me.numScoreVillageCastle.Size = New System.Drawing.Size(63, 20)
        Me.numScoreVillageCastle.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(169, 419)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 13)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "Towns (Default is 2)"
        '
        'numScoreTown
        '
        Me.numScoreTown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numScoreTown.Location = New System.Drawing.Point(100, 417)
        Me.numScoreTown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numScoreTown.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numScoreTown.Name = "numScoreTown"
        Me.numScoreTown.Size = New System.Drawing.Size(63, 20)
        Me.numScoreTown.TabIndex = 5
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 3)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(573, 113)
        Me.TextBox1.TabIndex = 62
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(88, 212)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(454, 13)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = """Relation"" lord will assign to themselves if they're the candidate (Default is 50" & _
            ")"
        '
        'num1RelationAssignedToSelf
        '
        Me.num1RelationAssignedToSelf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num1RelationAssignedToSelf.Location = New System.Drawing.Point(19, 210)
        Me.num1RelationAssignedToSelf.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num1RelationAssignedToSelf.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num1RelationAssignedToSelf.Name = "num1RelationAssignedToSelf"
        Me.num1RelationAssignedToSelf.Size = New System.Drawing.Size(63, 20)
        Me.num1RelationAssignedToSelf.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(88, 186)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(380, 13)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "Candidate's controversy must be under this amount (Default is 75)"
        '
        'num1Controversy
        '
        Me.num1Controversy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num1Controversy.Location = New System.Drawing.Point(19, 184)
        Me.num1Controversy.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num1Controversy.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num1Controversy.Name = "num1Controversy"
        Me.num1Controversy.Size = New System.Drawing.Size(63, 20)
        Me.num1Controversy.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(3, 130)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(573, 48)
        Me.TextBox2.TabIndex = 68
        Me.TextBox2.Text = resources.GetString("TextBox2.Text")
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(3, 239)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(573, 34)
        Me.TextBox3.TabIndex = 73
        Me.TextBox3.Text = "2. Lord who captured the center" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The biggest fa" & _
            "ctors here are your renown and the number of centers you own."
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(88, 305)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(488, 31)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Percentage of ""average renown per center point"" needed (Default is 66%).  A lower " & _
            "number means less renown is needed in order to be considered."
        '
        'num2RenownPerCenterPoint
        '
        Me.num2RenownPerCenterPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num2RenownPerCenterPoint.Location = New System.Drawing.Point(19, 305)
        Me.num2RenownPerCenterPoint.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num2RenownPerCenterPoint.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num2RenownPerCenterPoint.Name = "num2RenownPerCenterPoint"
        Me.num2RenownPerCenterPoint.Size = New System.Drawing.Size(63, 20)
        Me.num2RenownPerCenterPoint.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(88, 281)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(380, 13)
        Me.Label7.TabIndex = 70
        Me.Label7.Text = "Candidate's controversy must be under this amount (Default is 25)"
        '
        'num2Controversy
        '
        Me.num2Controversy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num2Controversy.Location = New System.Drawing.Point(19, 279)
        Me.num2Controversy.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num2Controversy.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num2Controversy.Name = "num2Controversy"
        Me.num2Controversy.Size = New System.Drawing.Size(63, 20)
        Me.num2Controversy.TabIndex = 2
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(89, 338)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox4.Size = New System.Drawing.Size(487, 47)
        Me.TextBox4.TabIndex = 74
        Me.TextBox4.Text = "Center score (affects steps 2-4)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Score assigned to " & _
            "each center you own.  Your total ""center score"" is divided into your total renown" & _
            ", which gives us the ""renown per center point""."
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(3, 443)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(573, 47)
        Me.TextBox5.TabIndex = 79
        Me.TextBox5.Text = "3. Close friends of the voting lord" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The biggest fact" & _
            "ors here are your renown, the number of centers you own, and your relationship w" & _
            "ith the voting lord."
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 548)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(488, 30)
        Me.Label5.TabIndex = 78
        Me.Label5.Text = "Percentage of ""average renown per center point"" needed (Default is 66%).  A lower " & _
            "number means less renown is needed in order to be considered."
        '
        'num3RenownPerCenterPoint
        '
        Me.num3RenownPerCenterPoint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num3RenownPerCenterPoint.Location = New System.Drawing.Point(19, 548)
        Me.num3RenownPerCenterPoint.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num3RenownPerCenterPoint.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num3RenownPerCenterPoint.Name = "num3RenownPerCenterPoint"
        Me.num3RenownPerCenterPoint.Size = New System.Drawing.Size(63, 20)
        Me.num3RenownPerCenterPoint.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(88, 524)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(380, 13)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "Candidate's controversy must be under this amount (Default is 50)"
        '
        'num3Controversy
        '
        Me.num3Controversy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num3Controversy.Location = New System.Drawing.Point(19, 522)
        Me.num3Controversy.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num3Controversy.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num3Controversy.Name = "num3Controversy"
        Me.num3Controversy.Size = New System.Drawing.Size(63, 20)
        Me.num3Controversy.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(88, 498)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(471, 13)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "Minimum relationship needed with voting lord to be a ""close friend"" (Default is 20" & _
            ")"
        '
        'num3MinimumRelationship
        '
        Me.num3MinimumRelationship.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num3MinimumRelationship.Location = New System.Drawing.Point(19, 496)
        Me.num3MinimumRelationship.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num3MinimumRelationship.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num3MinimumRelationship.Name = "num3MinimumRelationship"
        Me.num3MinimumRelationship.Size = New System.Drawing.Size(63, 20)
        Me.num3MinimumRelationship.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(88, 625)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(338, 13)
        Me.Label10.TabIndex = 90
        Me.Label10.Text = "Minimum relationship needed with voting lord (Default is 0)"
        '
        'num4MinimumRelationship
        '
        Me.num4MinimumRelationship.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num4MinimumRelationship.Location = New System.Drawing.Point(19, 623)
        Me.num4MinimumRelationship.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num4MinimumRelationship.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num4MinimumRelationship.Name = "num4MinimumRelationship"
        Me.num4MinimumRelationship.Size = New System.Drawing.Size(63, 20)
        Me.num4MinimumRelationship.TabIndex = 9
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(3, 582)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(573, 35)
        Me.TextBox6.TabIndex = 88
        Me.TextBox6.Text = "4. Most deserving in faction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "The biggest fact" & _
            "ors here are your renown and the number of centers you own."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(88, 651)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(380, 13)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "Candidate's controversy must be under this amount (Default is 25)"
        '
        'num4Controversy
        '
        Me.num4Controversy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.num4Controversy.Location = New System.Drawing.Point(19, 649)
        Me.num4Controversy.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.num4Controversy.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.num4Controversy.Name = "num4Controversy"
        Me.num4Controversy.Size = New System.Drawing.Size(63, 20)
        Me.num4Controversy.TabIndex = 10
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(3, 675)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox7.Size = New System.Drawing.Size(573, 35)
        Me.TextBox7.TabIndex = 91
        Me.TextBox7.Text = "5. Themselves" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If no lord is found using the abov" & _
            "e criteria, the lord will support themselves."
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(3, 741)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox8.Size = New System.Drawing.Size(573, 21)
        Me.TextBox8.TabIndex = 94
        Me.TextBox8.Text = "If you are not awarded the fief, you will still receive compensation from your fac" & _
            "tion leader."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(88, 770)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(374, 13)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Compensation for NOT being awarded a fief (Default is 900 gold)"
        '
        'numNotAwardedCompensation
        '
        Me.numNotAwardedCompensation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numNotAwardedCompensation.Location = New System.Drawing.Point(19, 768)
        Me.numNotAwardedCompensation.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numNotAwardedCompensation.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numNotAwardedCompensation.Name = "numNotAwardedCompensation"
        Me.numNotAwardedCompensation.Size = New System.Drawing.Size(63, 20)
        Me.numNotAwardedCompensation.TabIndex = 11
        '
        'ucHowFiefsAreAwarded
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numNotAwardedCompensation)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.num4MinimumRelationship)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.num4Controversy)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.num3MinimumRelationship)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.num3RenownPerCenterPoint)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.num3Controversy)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.num2RenownPerCenterPoint)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.num2Controversy)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.num1RelationAssignedToSelf)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.num1Controversy)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numScoreTown)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numScoreVillageCastle)
        Me.Name = "ucHowFiefsAreAwarded"
        Me.Size = New System.Drawing.Size(590, 467)
        CType(Me.numScoreVillageCastle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numScoreTown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num1RelationAssignedToSelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num1Controversy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num2RenownPerCenterPoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num2Controversy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num3RenownPerCenterPoint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num3Controversy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num3MinimumRelationship, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num4MinimumRelationship, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num4Controversy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNotAwardedCompensation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numScoreVillageCastle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numScoreTown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents num1RelationAssignedToSelf As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents num1Controversy As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents num2RenownPerCenterPoint As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents num2Controversy As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents num3RenownPerCenterPoint As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents num3Controversy As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents num3MinimumRelationship As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents num4MinimumRelationship As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents num4Controversy As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numNotAwardedCompensation As System.Windows.Forms.NumericUpDown

End Class
End Namespace
