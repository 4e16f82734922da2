Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSieges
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numSiegeTowerMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.lblFoodInterval = New System.Windows.Forms.Label()
        Me.numLadderDivider = New System.Windows.Forms.NumericUpDown()
        Me.lblSiegeTowers = New System.Windows.Forms.Label()
        Me.lblLadders = New System.Windows.Forms.Label()
        Me.numEngiSkill = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numSiegeTowerSpeedMultiplier = New System.Windows.Forms.NumericUpDown()
        CType(Me.numSiegeTowerMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLadderDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEngiSkill, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSiegeTowerSpeedMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(86, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(515, 51)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Multiplier for siege tower build time (Default is 6).  Lower values result in fa" & _
            "ster build times.  For example, changing this to 2 would make siege towers build" & _
            " 3x faster than normal."
        '
        'numSiegeTowerMultiplier
        '
        Me.numSiegeTowerMultiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSiegeTowerMultiplier.Location = New System.Drawing.Point(17, 90)
        Me.numSiegeTowerMultiplier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSiegeTowerMultiplier.Name = "numSiegeTowerMultiplier"
        Me.numSiegeTowerMultiplier.Size = New System.Drawing.Size(63, 23)
        Me.numSiegeTowerMultiplier.TabIndex = 1
        '
        'lblFoodInterval
        '
        Me.lblFoodInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoodInterval.Location = New System.Drawing.Point(86, 23)
        Me.lblFoodInterval.Name = "lblFoodInterval"
        Me.lblFoodInterval.Size = New System.Drawing.Size(515, 50)
        Me.lblFoodInterval.TabIndex = 18
        Me.lblFoodInterval.Text = "Divider for ladder build time (Default is 3).  Higher values result in faster bui" & _
            "ld times.  For example, changing this to 12 would make ladders build 4x faster t" & _
            "han normal."
        '
        'numLadderDivider
        '
        Me.numLadderDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLadderDivider.Location = New System.Drawing.Point(17, 23)
        Me.numLadderDivider.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLadderDivider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLadderDivider.Name = "numLadderDivider"
        Me.numLadderDivider.Size = New System.Drawing.Size(63, 23)
        Me.numLadderDivider.TabIndex = 0
        Me.numLadderDivider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblSiegeTowers
        '
        Me.lblSiegeTowers.AutoSize = True
        Me.lblSiegeTowers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSiegeTowers.Location = New System.Drawing.Point(169, 215)
        Me.lblSiegeTowers.Name = "lblSiegeTowers"
        Me.lblSiegeTowers.Size = New System.Drawing.Size(66, 13)
        Me.lblSiegeTowers.TabIndex = 32
        Me.lblSiegeTowers.Text = "XXX hours"
        '
        'lblLadders
        '
        Me.lblLadders.AutoSize = True
        Me.lblLadders.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLadders.Location = New System.Drawing.Point(169, 191)
        Me.lblLadders.Name = "lblLadders"
        Me.lblLadders.Size = New System.Drawing.Size(66, 13)
        Me.lblLadders.TabIndex = 31
        Me.lblLadders.Text = "XXX hours"
        '
        'numEngiSkill
        '
        Me.numEngiSkill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numEngiSkill.Location = New System.Drawing.Point(507, 160)
        Me.numEngiSkill.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.numEngiSkill.Name = "numEngiSkill"
        Me.numEngiSkill.Size = New System.Drawing.Size(41, 20)
        Me.numEngiSkill.TabIndex = 2
        Me.numEngiSkill.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(14, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(498, 20)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Estimated time to construct ladders/siege towers with engineering skill"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(75, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Siege Towers:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(107, 191)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Ladders:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(86, 258)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(515, 51)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Multiplier for siege tower movement speed (Default is 1).  Higher values result i" & _
            "n faster movement.  For example, changing this to 2 would make siege towers move" & _
            " 2x faster than normal."
        '
        'numSiegeTowerSpeedMultiplier
        '
        Me.numSiegeTowerSpeedMultiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSiegeTowerSpeedMultiplier.Location = New System.Drawing.Point(17, 258)
        Me.numSiegeTowerSpeedMultiplier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSiegeTowerSpeedMultiplier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSiegeTowerSpeedMultiplier.Name = "numSiegeTowerSpeedMultiplier"
        Me.numSiegeTowerSpeedMultiplier.Size = New System.Drawing.Size(63, 23)
        Me.numSiegeTowerSpeedMultiplier.TabIndex = 3
        Me.numSiegeTowerSpeedMultiplier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ucSieges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numSiegeTowerSpeedMultiplier)
        Me.Controls.Add(Me.lblSiegeTowers)
        Me.Controls.Add(Me.lblLadders)
        Me.Controls.Add(Me.numEngiSkill)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numSiegeTowerMultiplier)
        Me.Controls.Add(Me.lblFoodInterval)
        Me.Controls.Add(Me.numLadderDivider)
        Me.Name = "ucSieges"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numSiegeTowerMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLadderDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEngiSkill, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSiegeTowerSpeedMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numSiegeTowerMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFoodInterval As System.Windows.Forms.Label
    Friend WithEvents numLadderDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSiegeTowers As System.Windows.Forms.Label
    Friend WithEvents lblLadders As System.Windows.Forms.Label
    Friend WithEvents numEngiSkill As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numSiegeTowerSpeedMultiplier As System.Windows.Forms.NumericUpDown

End Class
End Namespace
