Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucImprovementEffects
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucImprovementEffects))
        Me.Label3 = New System.Windows.Forms.Label
        Me.numMillPermanentProsperityIncrease = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.numMillInitialProsperityIncrease = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.numSchoolRelationGainInterval = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.numSchoolRelationGained = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.numWatchTowerAdditionalLootingTime = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.numWatchTowerSpottingDistance = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        CType(Me.numMillPermanentProsperityIncrease, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMillInitialProsperityIncrease, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSchoolRelationGainInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSchoolRelationGained, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWatchTowerAdditionalLootingTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWatchTowerSpottingDistance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(75, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(526, 54)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Permanent prosperity increase (Default is 5%).  This increases the ""ideal prospe" & _
            "rity"" value, which is essentially the long-term average prosperity of the villag" & _
            "e."
        '
        'numMillPermanentProsperityIncrease
        '
        Me.numMillPermanentProsperityIncrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMillPermanentProsperityIncrease.Location = New System.Drawing.Point(19, 74)
        Me.numMillPermanentProsperityIncrease.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numMillPermanentProsperityIncrease.Name = "numMillPermanentProsperityIncrease"
        Me.numMillPermanentProsperityIncrease.Size = New System.Drawing.Size(50, 23)
        Me.numMillPermanentProsperityIncrease.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(75, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(416, 17)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Initial prosperity increase upon completion (Default is 5)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(15, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 24)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Mill"
        '
        'numMillInitialProsperityIncrease
        '
        Me.numMillInitialProsperityIncrease.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMillInitialProsperityIncrease.Location = New System.Drawing.Point(19, 45)
        Me.numMillInitialProsperityIncrease.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numMillInitialProsperityIncrease.Name = "numMillInitialProsperityIncrease"
        Me.numMillInitialProsperityIncrease.Size = New System.Drawing.Size(50, 23)
        Me.numMillInitialProsperityIncrease.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(75, 267)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(477, 17)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "How often the relation bonus is applied (in hours; default is 720)"
        '
        'numSchoolRelationGainInterval
        '
        Me.numSchoolRelationGainInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSchoolRelationGainInterval.Location = New System.Drawing.Point(19, 265)
        Me.numSchoolRelationGainInterval.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSchoolRelationGainInterval.Name = "numSchoolRelationGainInterval"
        Me.numSchoolRelationGainInterval.Size = New System.Drawing.Size(50, 23)
        Me.numSchoolRelationGainInterval.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(75, 221)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(526, 39)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Relation gained with the village each month (Default is 1).  You can change how of" & _
            "ten the bonus is applied in the tweak below."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(15, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 24)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "School"
        '
        'numSchoolRelationGained
        '
        Me.numSchoolRelationGained.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSchoolRelationGained.Location = New System.Drawing.Point(19, 221)
        Me.numSchoolRelationGained.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numSchoolRelationGained.Minimum = New Decimal(New Integer() {200, 0, 0, -2147483648})
        Me.numSchoolRelationGained.Name = "numSchoolRelationGained"
        Me.numSchoolRelationGained.Size = New System.Drawing.Size(50, 23)
        Me.numSchoolRelationGained.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(75, 390)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(526, 56)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Time it takes for the village to be looted relative to normal (Default is 150%). " & _
            " Final value is approximate. "
        '
        'numWatchTowerAdditionalLootingTime
        '
        Me.numWatchTowerAdditionalLootingTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numWatchTowerAdditionalLootingTime.Location = New System.Drawing.Point(19, 390)
        Me.numWatchTowerAdditionalLootingTime.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numWatchTowerAdditionalLootingTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numWatchTowerAdditionalLootingTime.Name = "numWatchTowerAdditionalLootingTime"
        Me.numWatchTowerAdditionalLootingTime.Size = New System.Drawing.Size(50, 23)
        Me.numWatchTowerAdditionalLootingTime.TabIndex = 5
        Me.numWatchTowerAdditionalLootingTime.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(75, 346)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(526, 39)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Multiplier for spotting distance (Default is 2, meaning villages with a watch tow" & _
            "er can spot enemies from 2x as far away as normal)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(15, 313)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(133, 24)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Watch Tower"
        '
        'numWatchTowerSpottingDistance
        '
        Me.numWatchTowerSpottingDistance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numWatchTowerSpottingDistance.Location = New System.Drawing.Point(19, 346)
        Me.numWatchTowerSpottingDistance.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numWatchTowerSpottingDistance.Name = "numWatchTowerSpottingDistance"
        Me.numWatchTowerSpottingDistance.Size = New System.Drawing.Size(50, 23)
        Me.numWatchTowerSpottingDistance.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(16, 174)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(588, 44)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = resources.GetString("Label10.Text")
        '
        'ucImprovementEffects
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numWatchTowerAdditionalLootingTime)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numWatchTowerSpottingDistance)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numSchoolRelationGainInterval)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numSchoolRelationGained)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numMillPermanentProsperityIncrease)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numMillInitialProsperityIncrease)
        Me.Name = "ucImprovementEffects"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numMillPermanentProsperityIncrease, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMillInitialProsperityIncrease, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSchoolRelationGainInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSchoolRelationGained, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWatchTowerAdditionalLootingTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWatchTowerSpottingDistance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numMillPermanentProsperityIncrease As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numMillInitialProsperityIncrease As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numSchoolRelationGainInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numSchoolRelationGained As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numWatchTowerAdditionalLootingTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numWatchTowerSpottingDistance As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label

End Class
End Namespace
