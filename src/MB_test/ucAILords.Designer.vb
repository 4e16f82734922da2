Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAILords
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAILords))
        Me.grpPartySize = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numBonusSizeForEachCastle = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numBonusSizeForMarshall = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numDivider = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numLevelModifier = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numBonusSizeForLeader = New System.Windows.Forms.NumericUpDown()
        Me.lblSizePerLeadership = New System.Windows.Forms.Label()
        Me.numSizePerLeadership = New System.Windows.Forms.NumericUpDown()
        Me.lblRenownPerTroop = New System.Windows.Forms.Label()
        Me.numRenownPerTroop = New System.Windows.Forms.NumericUpDown()
        Me.lblBasePartySize = New System.Windows.Forms.Label()
        Me.numBasePartySize = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.grpPartySize.SuspendLayout()
        CType(Me.numBonusSizeForEachCastle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBonusSizeForMarshall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLevelModifier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBonusSizeForLeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSizePerLeadership, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRenownPerTroop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBasePartySize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpPartySize
        '
        Me.grpPartySize.BackColor = System.Drawing.SystemColors.Control
        Me.grpPartySize.Controls.Add(Me.Label5)
        Me.grpPartySize.Controls.Add(Me.numBonusSizeForEachCastle)
        Me.grpPartySize.Controls.Add(Me.Label4)
        Me.grpPartySize.Controls.Add(Me.numBonusSizeForMarshall)
        Me.grpPartySize.Controls.Add(Me.Label2)
        Me.grpPartySize.Controls.Add(Me.numDivider)
        Me.grpPartySize.Controls.Add(Me.Label3)
        Me.grpPartySize.Controls.Add(Me.numLevelModifier)
        Me.grpPartySize.Controls.Add(Me.Label1)
        Me.grpPartySize.Controls.Add(Me.numBonusSizeForLeader)
        Me.grpPartySize.Controls.Add(Me.lblSizePerLeadership)
        Me.grpPartySize.Controls.Add(Me.numSizePerLeadership)
        Me.grpPartySize.Controls.Add(Me.lblRenownPerTroop)
        Me.grpPartySize.Controls.Add(Me.numRenownPerTroop)
        Me.grpPartySize.Controls.Add(Me.lblBasePartySize)
        Me.grpPartySize.Controls.Add(Me.numBasePartySize)
        Me.grpPartySize.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPartySize.ForeColor = System.Drawing.Color.Black
        Me.grpPartySize.Location = New System.Drawing.Point(17, 23)
        Me.grpPartySize.Name = "grpPartySize"
        Me.grpPartySize.Size = New System.Drawing.Size(551, 366)
        Me.grpPartySize.TabIndex = 6
        Me.grpPartySize.TabStop = False
        Me.grpPartySize.Text = "电脑领主部队规模"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(75, 195)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(441, 34)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "领袖部队拥有的每座城堡，给予部队规模奖励 （默认：20）"
        '
        'numBonusSizeForEachCastle
        '
        Me.numBonusSizeForEachCastle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBonusSizeForEachCastle.Location = New System.Drawing.Point(6, 195)
        Me.numBonusSizeForEachCastle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBonusSizeForEachCastle.Name = "numBonusSizeForEachCastle"
        Me.numBonusSizeForEachCastle.Size = New System.Drawing.Size(63, 23)
        Me.numBonusSizeForEachCastle.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(75, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(441, 16)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "阵营元帅的部队规模奖励（默认：20）"
        '
        'numBonusSizeForMarshall
        '
        Me.numBonusSizeForMarshall.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBonusSizeForMarshall.Location = New System.Drawing.Point(6, 166)
        Me.numBonusSizeForMarshall.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBonusSizeForMarshall.Name = "numBonusSizeForMarshall"
        Me.numBonusSizeForMarshall.Size = New System.Drawing.Size(63, 23)
        Me.numBonusSizeForMarshall.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(75, 309)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(470, 54)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "电脑领主部队规模的最终系数（默认：80）。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "例如修改为40， 将导致电脑领主部队最大规模变为原来2倍。 "
        '
        'numDivider
        '
        Me.numDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDivider.Location = New System.Drawing.Point(6, 309)
        Me.numDivider.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDivider.Name = "numDivider"
        Me.numDivider.Size = New System.Drawing.Size(63, 23)
        Me.numDivider.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(75, 246)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(460, 56)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'numLevelModifier
        '
        Me.numLevelModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLevelModifier.Location = New System.Drawing.Point(6, 246)
        Me.numLevelModifier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLevelModifier.Name = "numLevelModifier"
        Me.numLevelModifier.Size = New System.Drawing.Size(63, 23)
        Me.numLevelModifier.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(75, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(443, 16)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "阵营领袖的部队规模奖励（默认：100）"
        '
        'numBonusSizeForLeader
        '
        Me.numBonusSizeForLeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBonusSizeForLeader.Location = New System.Drawing.Point(6, 137)
        Me.numBonusSizeForLeader.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBonusSizeForLeader.Name = "numBonusSizeForLeader"
        Me.numBonusSizeForLeader.Size = New System.Drawing.Size(63, 23)
        Me.numBonusSizeForLeader.TabIndex = 3
        '
        'lblSizePerLeadership
        '
        Me.lblSizePerLeadership.AutoSize = True
        Me.lblSizePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSizePerLeadership.Location = New System.Drawing.Point(75, 65)
        Me.lblSizePerLeadership.Name = "lblSizePerLeadership"
        Me.lblSizePerLeadership.Size = New System.Drawing.Size(471, 16)
        Me.lblSizePerLeadership.TabIndex = 12
        Me.lblSizePerLeadership.Text = "每点统御增加的部队规模（默认：5）"
        '
        'numSizePerLeadership
        '
        Me.numSizePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSizePerLeadership.Location = New System.Drawing.Point(6, 63)
        Me.numSizePerLeadership.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSizePerLeadership.Name = "numSizePerLeadership"
        Me.numSizePerLeadership.Size = New System.Drawing.Size(63, 23)
        Me.numSizePerLeadership.TabIndex = 1
        '
        'lblRenownPerTroop
        '
        Me.lblRenownPerTroop.AutoSize = True
        Me.lblRenownPerTroop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRenownPerTroop.Location = New System.Drawing.Point(75, 94)
        Me.lblRenownPerTroop.Name = "lblRenownPerTroop"
        Me.lblRenownPerTroop.Size = New System.Drawing.Size(436, 16)
        Me.lblRenownPerTroop.TabIndex = 6
        Me.lblRenownPerTroop.Text = "每增加１规模上限，所需要的声望（默认：25）"
        '
        'numRenownPerTroop
        '
        Me.numRenownPerTroop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRenownPerTroop.Location = New System.Drawing.Point(6, 92)
        Me.numRenownPerTroop.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRenownPerTroop.Name = "numRenownPerTroop"
        Me.numRenownPerTroop.Size = New System.Drawing.Size(63, 23)
        Me.numRenownPerTroop.TabIndex = 2
        '
        'lblBasePartySize
        '
        Me.lblBasePartySize.AutoSize = True
        Me.lblBasePartySize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasePartySize.Location = New System.Drawing.Point(75, 36)
        Me.lblBasePartySize.Name = "lblBasePartySize"
        Me.lblBasePartySize.Size = New System.Drawing.Size(214, 16)
        Me.lblBasePartySize.TabIndex = 4
        Me.lblBasePartySize.Text = "基本部队规模（默认：10）"
        '
        'numBasePartySize
        '
        Me.numBasePartySize.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBasePartySize.Location = New System.Drawing.Point(6, 34)
        Me.numBasePartySize.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBasePartySize.Name = "numBasePartySize"
        Me.numBasePartySize.Size = New System.Drawing.Size(63, 23)
        Me.numBasePartySize.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(17, 406)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(573, 33)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "注：这些修改表示电脑领主部队规模的上限。 电脑领主将需要一段时间，来发展部队规模。"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucAILords
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.grpPartySize)
        Me.Name = "ucAILords"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.grpPartySize.ResumeLayout(False)
        Me.grpPartySize.PerformLayout()
        CType(Me.numBonusSizeForEachCastle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBonusSizeForMarshall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLevelModifier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBonusSizeForLeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSizePerLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRenownPerTroop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBasePartySize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpPartySize As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numBonusSizeForLeader As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSizePerLeadership As System.Windows.Forms.Label
    Friend WithEvents numSizePerLeadership As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRenownPerTroop As System.Windows.Forms.Label
    Friend WithEvents numRenownPerTroop As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBasePartySize As System.Windows.Forms.Label
    Friend WithEvents numBasePartySize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numLevelModifier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numBonusSizeForEachCastle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numBonusSizeForMarshall As System.Windows.Forms.NumericUpDown

End Class
End Namespace
