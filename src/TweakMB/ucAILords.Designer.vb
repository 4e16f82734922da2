Namespace TweakMB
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
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(86, 209)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(441, 34)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Bonus to maximum party size for each castle owned by party leader (Default is 20)" & _
    ""
        '
        'numBonusSizeForEachCastle
        '
        Me.numBonusSizeForEachCastle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBonusSizeForEachCastle.Location = New System.Drawing.Point(17, 209)
        Me.numBonusSizeForEachCastle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBonusSizeForEachCastle.Name = "numBonusSizeForEachCastle"
        Me.numBonusSizeForEachCastle.Size = New System.Drawing.Size(63, 23)
        Me.numBonusSizeForEachCastle.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(86, 182)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(441, 16)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Bonus to maximum party size for faction marshall (Default is 20)"
        '
        'numBonusSizeForMarshall
        '
        Me.numBonusSizeForMarshall.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBonusSizeForMarshall.Location = New System.Drawing.Point(17, 180)
        Me.numBonusSizeForMarshall.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBonusSizeForMarshall.Name = "numBonusSizeForMarshall"
        Me.numBonusSizeForMarshall.Size = New System.Drawing.Size(63, 23)
        Me.numBonusSizeForMarshall.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 323)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(470, 54)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Final divider for AI lord maximum party size (Default is 80).  For example, changin" & _
    "g this to 40 would result in AI lords with 2x the normal maximum party size. "
        '
        'numDivider
        '
        Me.numDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDivider.Location = New System.Drawing.Point(17, 323)
        Me.numDivider.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDivider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDivider.Name = "numDivider"
        Me.numDivider.Size = New System.Drawing.Size(63, 23)
        Me.numDivider.TabIndex = 7
        Me.numDivider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(86, 260)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(460, 56)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'numLevelModifier
        '
        Me.numLevelModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLevelModifier.Location = New System.Drawing.Point(17, 260)
        Me.numLevelModifier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLevelModifier.Name = "numLevelModifier"
        Me.numLevelModifier.Size = New System.Drawing.Size(63, 23)
        Me.numLevelModifier.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(86, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(443, 16)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Bonus to maximum party size for faction leaders (Default is 100)"
        '
        'numBonusSizeForLeader
        '
        Me.numBonusSizeForLeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBonusSizeForLeader.Location = New System.Drawing.Point(17, 151)
        Me.numBonusSizeForLeader.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBonusSizeForLeader.Name = "numBonusSizeForLeader"
        Me.numBonusSizeForLeader.Size = New System.Drawing.Size(63, 23)
        Me.numBonusSizeForLeader.TabIndex = 3
        '
        'lblSizePerLeadership
        '
        Me.lblSizePerLeadership.AutoSize = True
        Me.lblSizePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSizePerLeadership.Location = New System.Drawing.Point(86, 79)
        Me.lblSizePerLeadership.Name = "lblSizePerLeadership"
        Me.lblSizePerLeadership.Size = New System.Drawing.Size(471, 16)
        Me.lblSizePerLeadership.TabIndex = 12
        Me.lblSizePerLeadership.Text = "Increase in max party size for each point of leadership (Default is 5)"
        '
        'numSizePerLeadership
        '
        Me.numSizePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSizePerLeadership.Location = New System.Drawing.Point(17, 77)
        Me.numSizePerLeadership.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSizePerLeadership.Name = "numSizePerLeadership"
        Me.numSizePerLeadership.Size = New System.Drawing.Size(63, 23)
        Me.numSizePerLeadership.TabIndex = 1
        '
        'lblRenownPerTroop
        '
        Me.lblRenownPerTroop.AutoSize = True
        Me.lblRenownPerTroop.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRenownPerTroop.Location = New System.Drawing.Point(86, 108)
        Me.lblRenownPerTroop.Name = "lblRenownPerTroop"
        Me.lblRenownPerTroop.Size = New System.Drawing.Size(436, 16)
        Me.lblRenownPerTroop.TabIndex = 6
        Me.lblRenownPerTroop.Text = "Renown needed to increase max party size by 1 (Default is 25)"
        '
        'numRenownPerTroop
        '
        Me.numRenownPerTroop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRenownPerTroop.Location = New System.Drawing.Point(17, 106)
        Me.numRenownPerTroop.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRenownPerTroop.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRenownPerTroop.Name = "numRenownPerTroop"
        Me.numRenownPerTroop.Size = New System.Drawing.Size(63, 23)
        Me.numRenownPerTroop.TabIndex = 2
        Me.numRenownPerTroop.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblBasePartySize
        '
        Me.lblBasePartySize.AutoSize = True
        Me.lblBasePartySize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasePartySize.Location = New System.Drawing.Point(86, 50)
        Me.lblBasePartySize.Name = "lblBasePartySize"
        Me.lblBasePartySize.Size = New System.Drawing.Size(214, 16)
        Me.lblBasePartySize.TabIndex = 4
        Me.lblBasePartySize.Text = "Base party size (Default is 10)"
        '
        'numBasePartySize
        '
        Me.numBasePartySize.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBasePartySize.Location = New System.Drawing.Point(17, 48)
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
        Me.Label12.Text = "NOTE:  These tweaks represent the MAXIMUM AI lord party size.  It will take time f" & _
    "or the parties to actually build to this size."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucAILords
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numBonusSizeForEachCastle)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numDivider)
        Me.Controls.Add(Me.numBonusSizeForMarshall)
        Me.Controls.Add(Me.numBasePartySize)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblBasePartySize)
        Me.Controls.Add(Me.numRenownPerTroop)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblRenownPerTroop)
        Me.Controls.Add(Me.numLevelModifier)
        Me.Controls.Add(Me.numSizePerLeadership)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSizePerLeadership)
        Me.Controls.Add(Me.numBonusSizeForLeader)
        Me.Name = "ucAILords"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numBonusSizeForEachCastle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBonusSizeForMarshall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLevelModifier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBonusSizeForLeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSizePerLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRenownPerTroop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBasePartySize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
