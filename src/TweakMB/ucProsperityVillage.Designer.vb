Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucProsperityVillage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucProsperityVillage))
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numCompleteDeliverCattle = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numCompleteDeliverGrain = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numLooted = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numInfestedWithBandits = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numFarmerGain = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numFarmerGainChance = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numMinimumGold = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numGoldPerIncrease = New System.Windows.Forms.NumericUpDown()
        CType(Me.numCompleteDeliverCattle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCompleteDeliverGrain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLooted, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInfestedWithBandits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFarmerGain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFarmerGainChance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMinimumGold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGoldPerIncrease, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(101, 51)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(394, 13)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Prosperity gained for completing ""Deliver Cattle"" quest (Default is 4)"
        '
        'numCompleteDeliverCattle
        '
        Me.numCompleteDeliverCattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCompleteDeliverCattle.Location = New System.Drawing.Point(32, 49)
        Me.numCompleteDeliverCattle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCompleteDeliverCattle.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numCompleteDeliverCattle.Name = "numCompleteDeliverCattle"
        Me.numCompleteDeliverCattle.Size = New System.Drawing.Size(63, 20)
        Me.numCompleteDeliverCattle.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(16, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(189, 20)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "Prosperity from quests"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(101, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(391, 13)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Prosperity gained for completing ""Deliver Grain"" quest (Default is 4)"
        '
        'numCompleteDeliverGrain
        '
        Me.numCompleteDeliverGrain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCompleteDeliverGrain.Location = New System.Drawing.Point(32, 75)
        Me.numCompleteDeliverGrain.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCompleteDeliverGrain.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numCompleteDeliverGrain.Name = "numCompleteDeliverGrain"
        Me.numCompleteDeliverGrain.Size = New System.Drawing.Size(63, 20)
        Me.numCompleteDeliverGrain.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(101, 143)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(329, 13)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Prosperity lost when village is fully looted (Default is -20)"
        '
        'numLooted
        '
        Me.numLooted.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLooted.Location = New System.Drawing.Point(32, 141)
        Me.numLooted.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLooted.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numLooted.Name = "numLooted"
        Me.numLooted.Size = New System.Drawing.Size(63, 20)
        Me.numLooted.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(101, 169)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(465, 13)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "Prosperity lost every 72 hours when village is infested with bandits (Default is -" & _
            "1)"
        '
        'numInfestedWithBandits
        '
        Me.numInfestedWithBandits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numInfestedWithBandits.Location = New System.Drawing.Point(32, 167)
        Me.numInfestedWithBandits.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numInfestedWithBandits.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numInfestedWithBandits.Name = "numInfestedWithBandits"
        Me.numInfestedWithBandits.Size = New System.Drawing.Size(63, 20)
        Me.numInfestedWithBandits.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(101, 274)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(462, 13)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "Prosperity gained in farmer's home village if above condition is met (Default is " & _
            "1)"
        '
        'numFarmerGain
        '
        Me.numFarmerGain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFarmerGain.Location = New System.Drawing.Point(32, 272)
        Me.numFarmerGain.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numFarmerGain.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numFarmerGain.Name = "numFarmerGain"
        Me.numFarmerGain.Size = New System.Drawing.Size(63, 20)
        Me.numFarmerGain.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(101, 234)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(503, 31)
        Me.Label6.TabIndex = 59
        Me.Label6.Text = "Chance of prosperity gain in farmer's home village when farmer reaches destination" & _
            " (Default is 5%)"
        '
        'numFarmerGainChance
        '
        Me.numFarmerGainChance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFarmerGainChance.Location = New System.Drawing.Point(32, 234)
        Me.numFarmerGainChance.Name = "numFarmerGainChance"
        Me.numFarmerGainChance.Size = New System.Drawing.Size(63, 20)
        Me.numFarmerGainChance.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(16, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(145, 20)
        Me.Label7.TabIndex = 62
        Me.Label7.Text = "Prosperity losses"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(16, 208)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(312, 20)
        Me.Label8.TabIndex = 63
        Me.Label8.Text = "Prosperity from village farmers trading"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(16, 313)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(297, 20)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "Prosperity from buying/selling goods"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(101, 341)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(487, 13)
        Me.Label10.TabIndex = 66
        Me.Label10.Text = "Minimum gold village elder must have before prosperity is increased (Default is 3" & _
            "500)"
        '
        'numMinimumGold
        '
        Me.numMinimumGold.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMinimumGold.Location = New System.Drawing.Point(32, 339)
        Me.numMinimumGold.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMinimumGold.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numMinimumGold.Name = "numMinimumGold"
        Me.numMinimumGold.Size = New System.Drawing.Size(63, 20)
        Me.numMinimumGold.TabIndex = 6
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(101, 365)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(503, 43)
        Me.Label12.TabIndex = 68
        Me.Label12.Text = resources.GetString("Label12.Text")
        '
        'numGoldPerIncrease
        '
        Me.numGoldPerIncrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGoldPerIncrease.Location = New System.Drawing.Point(32, 365)
        Me.numGoldPerIncrease.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numGoldPerIncrease.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numGoldPerIncrease.Name = "numGoldPerIncrease"
        Me.numGoldPerIncrease.Size = New System.Drawing.Size(63, 20)
        Me.numGoldPerIncrease.TabIndex = 7
        Me.numGoldPerIncrease.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ucProsperityVillage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numGoldPerIncrease)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numMinimumGold)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numFarmerGain)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numFarmerGainChance)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numInfestedWithBandits)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numLooted)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numCompleteDeliverGrain)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numCompleteDeliverCattle)
        Me.Controls.Add(Me.Label5)
        Me.Name = "ucProsperityVillage"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numCompleteDeliverCattle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCompleteDeliverGrain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLooted, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInfestedWithBandits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFarmerGain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFarmerGainChance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMinimumGold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGoldPerIncrease, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numCompleteDeliverCattle As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numCompleteDeliverGrain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numLooted As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numInfestedWithBandits As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numFarmerGain As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numFarmerGainChance As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numMinimumGold As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numGoldPerIncrease As System.Windows.Forms.NumericUpDown

End Class
End Namespace
