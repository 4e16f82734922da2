Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPrisoners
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
        Me.chkTavernKeepersBuyPrisoners = New System.Windows.Forms.CheckBox
        Me.grpPrisoners = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblPrisonerSellValue = New System.Windows.Forms.Label
        Me.numPrisonerSellValue = New System.Windows.Forms.NumericUpDown
        Me.lblnumPrisonersPerLeadership = New System.Windows.Forms.Label
        Me.numPrisonersPerLeadership = New System.Windows.Forms.NumericUpDown
        Me.grpPrisonersLords = New System.Windows.Forms.GroupBox
        Me.lblPrisonerLordRansomTimer = New System.Windows.Forms.Label
        Me.numPrisonerLordRansomTimer = New System.Windows.Forms.NumericUpDown
        Me.lblPrisonerLordRansomChance = New System.Windows.Forms.Label
        Me.numPrisonerLordRansomChance = New System.Windows.Forms.NumericUpDown
        Me.grpPrisoners.SuspendLayout()
        CType(Me.numPrisonerSellValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPrisonersPerLeadership, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPrisonersLords.SuspendLayout()
        CType(Me.numPrisonerLordRansomTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPrisonerLordRansomChance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkTavernKeepersBuyPrisoners
        '
        Me.chkTavernKeepersBuyPrisoners.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkTavernKeepersBuyPrisoners.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTavernKeepersBuyPrisoners.Location = New System.Drawing.Point(26, 152)
        Me.chkTavernKeepersBuyPrisoners.Name = "chkTavernKeepersBuyPrisoners"
        Me.chkTavernKeepersBuyPrisoners.Size = New System.Drawing.Size(562, 39)
        Me.chkTavernKeepersBuyPrisoners.TabIndex = 1
        Me.chkTavernKeepersBuyPrisoners.Text = "Allow Tavern Keepers to buy prisoners (Default: Prisoners can only be sold to Ran" & _
            "som Brokers)"
        Me.chkTavernKeepersBuyPrisoners.UseVisualStyleBackColor = True
        '
        'grpPrisoners
        '
        Me.grpPrisoners.Controls.Add(Me.Label1)
        Me.grpPrisoners.Controls.Add(Me.lblPrisonerSellValue)
        Me.grpPrisoners.Controls.Add(Me.numPrisonerSellValue)
        Me.grpPrisoners.Controls.Add(Me.lblnumPrisonersPerLeadership)
        Me.grpPrisoners.Controls.Add(Me.numPrisonersPerLeadership)
        Me.grpPrisoners.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPrisoners.ForeColor = System.Drawing.Color.Black
        Me.grpPrisoners.Location = New System.Drawing.Point(20, 23)
        Me.grpPrisoners.Name = "grpPrisoners"
        Me.grpPrisoners.Size = New System.Drawing.Size(562, 109)
        Me.grpPrisoners.TabIndex = 0
        Me.grpPrisoners.TabStop = False
        Me.grpPrisoners.Text = "Prisoner Management (normal troops)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(20, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(417, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "NOTE: The Warband version of this tweak is obsolete as of patch 1.112"
        '
        'lblPrisonerSellValue
        '
        Me.lblPrisonerSellValue.AutoSize = True
        Me.lblPrisonerSellValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrisonerSellValue.Location = New System.Drawing.Point(75, 65)
        Me.lblPrisonerSellValue.Name = "lblPrisonerSellValue"
        Me.lblPrisonerSellValue.Size = New System.Drawing.Size(292, 16)
        Me.lblPrisonerSellValue.TabIndex = 12
        Me.lblPrisonerSellValue.Text = "Sell value of each prisoner (Default is 50)"
        '
        'numPrisonerSellValue
        '
        Me.numPrisonerSellValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPrisonerSellValue.Location = New System.Drawing.Point(6, 63)
        Me.numPrisonerSellValue.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPrisonerSellValue.Name = "numPrisonerSellValue"
        Me.numPrisonerSellValue.Size = New System.Drawing.Size(63, 23)
        Me.numPrisonerSellValue.TabIndex = 1
        '
        'lblnumPrisonersPerLeadership
        '
        Me.lblnumPrisonersPerLeadership.AutoSize = True
        Me.lblnumPrisonersPerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblnumPrisonersPerLeadership.Location = New System.Drawing.Point(75, 38)
        Me.lblnumPrisonersPerLeadership.Name = "lblnumPrisonersPerLeadership"
        Me.lblnumPrisonersPerLeadership.Size = New System.Drawing.Size(421, 13)
        Me.lblnumPrisonersPerLeadership.TabIndex = 4
        Me.lblnumPrisonersPerLeadership.Text = "Increase in max prisoners per point of prisoner management (Default is 5)"
        '
        'numPrisonersPerLeadership
        '
        Me.numPrisonersPerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPrisonersPerLeadership.Location = New System.Drawing.Point(6, 34)
        Me.numPrisonersPerLeadership.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPrisonersPerLeadership.Name = "numPrisonersPerLeadership"
        Me.numPrisonersPerLeadership.Size = New System.Drawing.Size(63, 23)
        Me.numPrisonersPerLeadership.TabIndex = 0
        '
        'grpPrisonersLords
        '
        Me.grpPrisonersLords.Controls.Add(Me.lblPrisonerLordRansomTimer)
        Me.grpPrisonersLords.Controls.Add(Me.numPrisonerLordRansomTimer)
        Me.grpPrisonersLords.Controls.Add(Me.lblPrisonerLordRansomChance)
        Me.grpPrisonersLords.Controls.Add(Me.numPrisonerLordRansomChance)
        Me.grpPrisonersLords.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPrisonersLords.ForeColor = System.Drawing.Color.Black
        Me.grpPrisonersLords.Location = New System.Drawing.Point(20, 214)
        Me.grpPrisonersLords.Name = "grpPrisonersLords"
        Me.grpPrisonersLords.Size = New System.Drawing.Size(562, 110)
        Me.grpPrisonersLords.TabIndex = 2
        Me.grpPrisonersLords.TabStop = False
        Me.grpPrisonersLords.Text = "Prisoner Management (lords)"
        '
        'lblPrisonerLordRansomTimer
        '
        Me.lblPrisonerLordRansomTimer.AutoSize = True
        Me.lblPrisonerLordRansomTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrisonerLordRansomTimer.Location = New System.Drawing.Point(75, 76)
        Me.lblPrisonerLordRansomTimer.Name = "lblPrisonerLordRansomTimer"
        Me.lblPrisonerLordRansomTimer.Size = New System.Drawing.Size(481, 16)
        Me.lblPrisonerLordRansomTimer.TabIndex = 12
        Me.lblPrisonerLordRansomTimer.Text = "How often the game checks for a ransom offer (in hours; default is 24)"
        '
        'numPrisonerLordRansomTimer
        '
        Me.numPrisonerLordRansomTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPrisonerLordRansomTimer.Location = New System.Drawing.Point(6, 74)
        Me.numPrisonerLordRansomTimer.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPrisonerLordRansomTimer.Name = "numPrisonerLordRansomTimer"
        Me.numPrisonerLordRansomTimer.Size = New System.Drawing.Size(63, 23)
        Me.numPrisonerLordRansomTimer.TabIndex = 1
        '
        'lblPrisonerLordRansomChance
        '
        Me.lblPrisonerLordRansomChance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrisonerLordRansomChance.Location = New System.Drawing.Point(75, 31)
        Me.lblPrisonerLordRansomChance.Name = "lblPrisonerLordRansomChance"
        Me.lblPrisonerLordRansomChance.Size = New System.Drawing.Size(481, 33)
        Me.lblPrisonerLordRansomChance.TabIndex = 4
        Me.lblPrisonerLordRansomChance.Text = "Percent chance of getting a ransom offer for a captured lord at each check (see b" & _
            "elow; default is 5%)"
        '
        'numPrisonerLordRansomChance
        '
        Me.numPrisonerLordRansomChance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPrisonerLordRansomChance.Location = New System.Drawing.Point(6, 34)
        Me.numPrisonerLordRansomChance.Name = "numPrisonerLordRansomChance"
        Me.numPrisonerLordRansomChance.Size = New System.Drawing.Size(63, 23)
        Me.numPrisonerLordRansomChance.TabIndex = 0
        '
        'ucPrisoners
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.grpPrisonersLords)
        Me.Controls.Add(Me.chkTavernKeepersBuyPrisoners)
        Me.Controls.Add(Me.grpPrisoners)
        Me.Name = "ucPrisoners"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.grpPrisoners.ResumeLayout(False)
        Me.grpPrisoners.PerformLayout()
        CType(Me.numPrisonerSellValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPrisonersPerLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPrisonersLords.ResumeLayout(False)
        Me.grpPrisonersLords.PerformLayout()
        CType(Me.numPrisonerLordRansomTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPrisonerLordRansomChance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkTavernKeepersBuyPrisoners As System.Windows.Forms.CheckBox
    Friend WithEvents grpPrisoners As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrisonerSellValue As System.Windows.Forms.Label
    Friend WithEvents numPrisonerSellValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblnumPrisonersPerLeadership As System.Windows.Forms.Label
    Friend WithEvents numPrisonersPerLeadership As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpPrisonersLords As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrisonerLordRansomTimer As System.Windows.Forms.Label
    Friend WithEvents numPrisonerLordRansomTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPrisonerLordRansomChance As System.Windows.Forms.Label
    Friend WithEvents numPrisonerLordRansomChance As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
End Namespace
