Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVillageImprovements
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
        Me.grpImprovementTimes = New System.Windows.Forms.GroupBox
        Me.lblEngiSkillLevel = New System.Windows.Forms.Label
        Me.numEngiSkillLevel = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblMessengerPostBuildSpeedFinal = New System.Windows.Forms.Label
        Me.lblSchoolBuildSpeedFinal = New System.Windows.Forms.Label
        Me.lblWatchTowerBuildSpeedFinal = New System.Windows.Forms.Label
        Me.lblMillBuildSpeedFinal = New System.Windows.Forms.Label
        Me.lblManorBuildSpeedFinal = New System.Windows.Forms.Label
        Me.lblMessengerPostBuildSpeed = New System.Windows.Forms.Label
        Me.lblSchoolBuildSpeed = New System.Windows.Forms.Label
        Me.lblWatchTowerBuildSpeed = New System.Windows.Forms.Label
        Me.lblMillBuildSpeed = New System.Windows.Forms.Label
        Me.lblManorBuildSpeed = New System.Windows.Forms.Label
        Me.lblDaysAdded = New System.Windows.Forms.Label
        Me.numDaysAdded = New System.Windows.Forms.NumericUpDown
        Me.lblEngiEffect = New System.Windows.Forms.Label
        Me.numEngiEffect = New System.Windows.Forms.NumericUpDown
        Me.lblBuildSpeed = New System.Windows.Forms.Label
        Me.numBuildSpeed = New System.Windows.Forms.NumericUpDown
        Me.grpImprovementTimes.SuspendLayout()
        CType(Me.numEngiSkillLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDaysAdded, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEngiEffect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBuildSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpImprovementTimes
        '
        Me.grpImprovementTimes.Controls.Add(Me.lblEngiSkillLevel)
        Me.grpImprovementTimes.Controls.Add(Me.numEngiSkillLevel)
        Me.grpImprovementTimes.Controls.Add(Me.Label7)
        Me.grpImprovementTimes.Controls.Add(Me.Label6)
        Me.grpImprovementTimes.Controls.Add(Me.lblMessengerPostBuildSpeedFinal)
        Me.grpImprovementTimes.Controls.Add(Me.lblSchoolBuildSpeedFinal)
        Me.grpImprovementTimes.Controls.Add(Me.lblWatchTowerBuildSpeedFinal)
        Me.grpImprovementTimes.Controls.Add(Me.lblMillBuildSpeedFinal)
        Me.grpImprovementTimes.Controls.Add(Me.lblManorBuildSpeedFinal)
        Me.grpImprovementTimes.Controls.Add(Me.lblMessengerPostBuildSpeed)
        Me.grpImprovementTimes.Controls.Add(Me.lblSchoolBuildSpeed)
        Me.grpImprovementTimes.Controls.Add(Me.lblWatchTowerBuildSpeed)
        Me.grpImprovementTimes.Controls.Add(Me.lblMillBuildSpeed)
        Me.grpImprovementTimes.Controls.Add(Me.lblManorBuildSpeed)
        Me.grpImprovementTimes.Controls.Add(Me.lblDaysAdded)
        Me.grpImprovementTimes.Controls.Add(Me.numDaysAdded)
        Me.grpImprovementTimes.Controls.Add(Me.lblEngiEffect)
        Me.grpImprovementTimes.Controls.Add(Me.numEngiEffect)
        Me.grpImprovementTimes.Controls.Add(Me.lblBuildSpeed)
        Me.grpImprovementTimes.Controls.Add(Me.numBuildSpeed)
        Me.grpImprovementTimes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpImprovementTimes.ForeColor = System.Drawing.Color.Black
        Me.grpImprovementTimes.Location = New System.Drawing.Point(20, 23)
        Me.grpImprovementTimes.Name = "grpImprovementTimes"
        Me.grpImprovementTimes.Size = New System.Drawing.Size(551, 424)
        Me.grpImprovementTimes.TabIndex = 0
        Me.grpImprovementTimes.TabStop = False
        Me.grpImprovementTimes.Text = "Improvement Build Times"
        '
        'lblEngiSkillLevel
        '
        Me.lblEngiSkillLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEngiSkillLevel.Location = New System.Drawing.Point(422, 330)
        Me.lblEngiSkillLevel.Name = "lblEngiSkillLevel"
        Me.lblEngiSkillLevel.Size = New System.Drawing.Size(94, 29)
        Me.lblEngiSkillLevel.TabIndex = 26
        Me.lblEngiSkillLevel.Text = "Engineering Skill:"
        Me.lblEngiSkillLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'numEngiSkillLevel
        '
        Me.numEngiSkillLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numEngiSkillLevel.Location = New System.Drawing.Point(449, 362)
        Me.numEngiSkillLevel.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.numEngiSkillLevel.Name = "numEngiSkillLevel"
        Me.numEngiSkillLevel.Size = New System.Drawing.Size(38, 23)
        Me.numEngiSkillLevel.TabIndex = 3
        Me.numEngiSkillLevel.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 276)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(538, 2)
        Me.Label7.TabIndex = 24
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(2, 288)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(474, 36)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Final estimated build time and cost (takes all 3 variables above into account):"
        '
        'lblMessengerPostBuildSpeedFinal
        '
        Me.lblMessengerPostBuildSpeedFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessengerPostBuildSpeedFinal.Location = New System.Drawing.Point(4, 402)
        Me.lblMessengerPostBuildSpeedFinal.Name = "lblMessengerPostBuildSpeedFinal"
        Me.lblMessengerPostBuildSpeedFinal.Size = New System.Drawing.Size(375, 13)
        Me.lblMessengerPostBuildSpeedFinal.TabIndex = 22
        Me.lblMessengerPostBuildSpeedFinal.Text = "Messenger Post: X days (Default is 40 days)"
        Me.lblMessengerPostBuildSpeedFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSchoolBuildSpeedFinal
        '
        Me.lblSchoolBuildSpeedFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchoolBuildSpeedFinal.Location = New System.Drawing.Point(4, 384)
        Me.lblSchoolBuildSpeedFinal.Name = "lblSchoolBuildSpeedFinal"
        Me.lblSchoolBuildSpeedFinal.Size = New System.Drawing.Size(375, 13)
        Me.lblSchoolBuildSpeedFinal.TabIndex = 21
        Me.lblSchoolBuildSpeedFinal.Text = "School: X days (Default is 90 days)"
        Me.lblSchoolBuildSpeedFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWatchTowerBuildSpeedFinal
        '
        Me.lblWatchTowerBuildSpeedFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWatchTowerBuildSpeedFinal.Location = New System.Drawing.Point(4, 366)
        Me.lblWatchTowerBuildSpeedFinal.Name = "lblWatchTowerBuildSpeedFinal"
        Me.lblWatchTowerBuildSpeedFinal.Size = New System.Drawing.Size(375, 13)
        Me.lblWatchTowerBuildSpeedFinal.TabIndex = 20
        Me.lblWatchTowerBuildSpeedFinal.Text = "Watch Tower: X days (Default is 50 days)"
        Me.lblWatchTowerBuildSpeedFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMillBuildSpeedFinal
        '
        Me.lblMillBuildSpeedFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMillBuildSpeedFinal.Location = New System.Drawing.Point(4, 348)
        Me.lblMillBuildSpeedFinal.Name = "lblMillBuildSpeedFinal"
        Me.lblMillBuildSpeedFinal.Size = New System.Drawing.Size(375, 13)
        Me.lblMillBuildSpeedFinal.TabIndex = 19
        Me.lblMillBuildSpeedFinal.Text = "Mill: X days (Default is 60 days)"
        Me.lblMillBuildSpeedFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblManorBuildSpeedFinal
        '
        Me.lblManorBuildSpeedFinal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblManorBuildSpeedFinal.Location = New System.Drawing.Point(4, 330)
        Me.lblManorBuildSpeedFinal.Name = "lblManorBuildSpeedFinal"
        Me.lblManorBuildSpeedFinal.Size = New System.Drawing.Size(375, 13)
        Me.lblManorBuildSpeedFinal.TabIndex = 18
        Me.lblManorBuildSpeedFinal.Text = "Manor: X days (Default is 80 days)"
        Me.lblManorBuildSpeedFinal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMessengerPostBuildSpeed
        '
        Me.lblMessengerPostBuildSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessengerPostBuildSpeed.Location = New System.Drawing.Point(126, 167)
        Me.lblMessengerPostBuildSpeed.Name = "lblMessengerPostBuildSpeed"
        Me.lblMessengerPostBuildSpeed.Size = New System.Drawing.Size(253, 13)
        Me.lblMessengerPostBuildSpeed.TabIndex = 17
        Me.lblMessengerPostBuildSpeed.Text = "Messenger Post: X days (Default is 40 days)"
        Me.lblMessengerPostBuildSpeed.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSchoolBuildSpeed
        '
        Me.lblSchoolBuildSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSchoolBuildSpeed.Location = New System.Drawing.Point(126, 149)
        Me.lblSchoolBuildSpeed.Name = "lblSchoolBuildSpeed"
        Me.lblSchoolBuildSpeed.Size = New System.Drawing.Size(253, 13)
        Me.lblSchoolBuildSpeed.TabIndex = 16
        Me.lblSchoolBuildSpeed.Text = "School: X days (Default is 90 days)"
        Me.lblSchoolBuildSpeed.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblWatchTowerBuildSpeed
        '
        Me.lblWatchTowerBuildSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWatchTowerBuildSpeed.Location = New System.Drawing.Point(126, 131)
        Me.lblWatchTowerBuildSpeed.Name = "lblWatchTowerBuildSpeed"
        Me.lblWatchTowerBuildSpeed.Size = New System.Drawing.Size(253, 13)
        Me.lblWatchTowerBuildSpeed.TabIndex = 15
        Me.lblWatchTowerBuildSpeed.Text = "Watch Tower: X days (Default is 50 days)"
        Me.lblWatchTowerBuildSpeed.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblMillBuildSpeed
        '
        Me.lblMillBuildSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMillBuildSpeed.Location = New System.Drawing.Point(126, 113)
        Me.lblMillBuildSpeed.Name = "lblMillBuildSpeed"
        Me.lblMillBuildSpeed.Size = New System.Drawing.Size(253, 13)
        Me.lblMillBuildSpeed.TabIndex = 14
        Me.lblMillBuildSpeed.Text = "Mill: X days (Default is 60 days)"
        Me.lblMillBuildSpeed.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblManorBuildSpeed
        '
        Me.lblManorBuildSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblManorBuildSpeed.Location = New System.Drawing.Point(126, 95)
        Me.lblManorBuildSpeed.Name = "lblManorBuildSpeed"
        Me.lblManorBuildSpeed.Size = New System.Drawing.Size(253, 13)
        Me.lblManorBuildSpeed.TabIndex = 13
        Me.lblManorBuildSpeed.Text = "Manor: X days (Default is 80 days)"
        Me.lblManorBuildSpeed.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblDaysAdded
        '
        Me.lblDaysAdded.AutoSize = True
        Me.lblDaysAdded.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDaysAdded.Location = New System.Drawing.Point(74, 198)
        Me.lblDaysAdded.Name = "lblDaysAdded"
        Me.lblDaysAdded.Size = New System.Drawing.Size(402, 16)
        Me.lblDaysAdded.TabIndex = 12
        Me.lblDaysAdded.Text = "Number of days added to timeframes above (Default is 3)"
        '
        'numDaysAdded
        '
        Me.numDaysAdded.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDaysAdded.Location = New System.Drawing.Point(5, 196)
        Me.numDaysAdded.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDaysAdded.Name = "numDaysAdded"
        Me.numDaysAdded.Size = New System.Drawing.Size(63, 23)
        Me.numDaysAdded.TabIndex = 1
        '
        'lblEngiEffect
        '
        Me.lblEngiEffect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEngiEffect.Location = New System.Drawing.Point(74, 231)
        Me.lblEngiEffect.Name = "lblEngiEffect"
        Me.lblEngiEffect.Size = New System.Drawing.Size(470, 36)
        Me.lblEngiEffect.TabIndex = 6
        Me.lblEngiEffect.Text = "Percent that build time and cost are reduced by at engineering skill 10 (must be " & _
            "in 5% increments; Default is 50%)"
        '
        'numEngiEffect
        '
        Me.numEngiEffect.BackColor = System.Drawing.SystemColors.Window
        Me.numEngiEffect.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numEngiEffect.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numEngiEffect.Location = New System.Drawing.Point(5, 229)
        Me.numEngiEffect.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numEngiEffect.Name = "numEngiEffect"
        Me.numEngiEffect.ReadOnly = True
        Me.numEngiEffect.Size = New System.Drawing.Size(63, 23)
        Me.numEngiEffect.TabIndex = 2
        Me.numEngiEffect.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblBuildSpeed
        '
        Me.lblBuildSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuildSpeed.Location = New System.Drawing.Point(75, 34)
        Me.lblBuildSpeed.Name = "lblBuildSpeed"
        Me.lblBuildSpeed.Size = New System.Drawing.Size(470, 52)
        Me.lblBuildSpeed.TabIndex = 4
        Me.lblBuildSpeed.Text = "Percent build speed compared to default; applies to all structures (ie, 200% = tw" & _
            "ice as fast; Default is 100%). See estimated build times below:"
        '
        'numBuildSpeed
        '
        Me.numBuildSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBuildSpeed.Location = New System.Drawing.Point(6, 34)
        Me.numBuildSpeed.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBuildSpeed.Name = "numBuildSpeed"
        Me.numBuildSpeed.Size = New System.Drawing.Size(63, 23)
        Me.numBuildSpeed.TabIndex = 0
        '
        'ucVillageImprovements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.grpImprovementTimes)
        Me.Name = "ucVillageImprovements"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.grpImprovementTimes.ResumeLayout(False)
        Me.grpImprovementTimes.PerformLayout()
        CType(Me.numEngiSkillLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDaysAdded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEngiEffect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBuildSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpImprovementTimes As System.Windows.Forms.GroupBox
    Friend WithEvents lblDaysAdded As System.Windows.Forms.Label
    Friend WithEvents numDaysAdded As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblEngiEffect As System.Windows.Forms.Label
    Friend WithEvents numEngiEffect As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBuildSpeed As System.Windows.Forms.Label
    Friend WithEvents numBuildSpeed As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblManorBuildSpeed As System.Windows.Forms.Label
    Friend WithEvents lblMessengerPostBuildSpeed As System.Windows.Forms.Label
    Friend WithEvents lblSchoolBuildSpeed As System.Windows.Forms.Label
    Friend WithEvents lblWatchTowerBuildSpeed As System.Windows.Forms.Label
    Friend WithEvents lblMillBuildSpeed As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblMessengerPostBuildSpeedFinal As System.Windows.Forms.Label
    Friend WithEvents lblSchoolBuildSpeedFinal As System.Windows.Forms.Label
    Friend WithEvents lblWatchTowerBuildSpeedFinal As System.Windows.Forms.Label
    Friend WithEvents lblMillBuildSpeedFinal As System.Windows.Forms.Label
    Friend WithEvents lblManorBuildSpeedFinal As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblEngiSkillLevel As System.Windows.Forms.Label
    Friend WithEvents numEngiSkillLevel As System.Windows.Forms.NumericUpDown

End Class
End Namespace
