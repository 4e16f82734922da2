Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucProsperityGeneral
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
        Me.numLossUnderSiegeChance = New System.Windows.Forms.NumericUpDown()
        Me.lblLossUnderSiegeChance = New System.Windows.Forms.Label()
        Me.numLossUnderSiege = New System.Windows.Forms.NumericUpDown()
        Me.lblLossUnderSiege = New System.Windows.Forms.Label()
        Me.numConqueredPlayerInvolved = New System.Windows.Forms.NumericUpDown()
        Me.lblConqueredPlayerInvolved = New System.Windows.Forms.Label()
        Me.numConqueredPlayerNotInvolved = New System.Windows.Forms.NumericUpDown()
        Me.lblConqueredPlayerNotInvolved = New System.Windows.Forms.Label()
        Me.numCaravanCheck1 = New System.Windows.Forms.NumericUpDown()
        Me.lblCaravanCheck1 = New System.Windows.Forms.Label()
        Me.numCaravanCheck2 = New System.Windows.Forms.NumericUpDown()
        Me.lblCaravanCheck2 = New System.Windows.Forms.Label()
        CType(Me.numLossUnderSiegeChance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLossUnderSiege, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numConqueredPlayerInvolved, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numConqueredPlayerNotInvolved, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaravanCheck1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCaravanCheck2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numLossUnderSiegeChance
        '
        Me.numLossUnderSiegeChance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLossUnderSiegeChance.Location = New System.Drawing.Point(20, 20)
        Me.numLossUnderSiegeChance.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numLossUnderSiegeChance.Name = "numLossUnderSiegeChance"
        Me.numLossUnderSiegeChance.Size = New System.Drawing.Size(80, 23)
        Me.numLossUnderSiegeChance.TabIndex = 0
        '
        'lblLossUnderSiegeChance
        '
        Me.lblLossUnderSiegeChance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLossUnderSiegeChance.Location = New System.Drawing.Point(106, 22)
        Me.lblLossUnderSiegeChance.Name = "lblLossUnderSiegeChance"
        Me.lblLossUnderSiegeChance.Size = New System.Drawing.Size(490, 20)
        Me.lblLossUnderSiegeChance.TabIndex = 1
        Me.lblLossUnderSiegeChance.Text = "Chance (%) of losing prosperity under siege"
        '
        'numLossUnderSiege
        '
        Me.numLossUnderSiege.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLossUnderSiege.Location = New System.Drawing.Point(20, 60)
        Me.numLossUnderSiege.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLossUnderSiege.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numLossUnderSiege.Name = "numLossUnderSiege"
        Me.numLossUnderSiege.Size = New System.Drawing.Size(80, 23)
        Me.numLossUnderSiege.TabIndex = 2
        '
        'lblLossUnderSiege
        '
        Me.lblLossUnderSiege.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLossUnderSiege.Location = New System.Drawing.Point(106, 62)
        Me.lblLossUnderSiege.Name = "lblLossUnderSiege"
        Me.lblLossUnderSiege.Size = New System.Drawing.Size(490, 20)
        Me.lblLossUnderSiege.TabIndex = 3
        Me.lblLossUnderSiege.Text = "Prosperity lost under siege"
        '
        'numConqueredPlayerInvolved
        '
        Me.numConqueredPlayerInvolved.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numConqueredPlayerInvolved.Location = New System.Drawing.Point(20, 100)
        Me.numConqueredPlayerInvolved.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numConqueredPlayerInvolved.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numConqueredPlayerInvolved.Name = "numConqueredPlayerInvolved"
        Me.numConqueredPlayerInvolved.Size = New System.Drawing.Size(80, 23)
        Me.numConqueredPlayerInvolved.TabIndex = 4
        '
        'lblConqueredPlayerInvolved
        '
        Me.lblConqueredPlayerInvolved.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConqueredPlayerInvolved.Location = New System.Drawing.Point(106, 102)
        Me.lblConqueredPlayerInvolved.Name = "lblConqueredPlayerInvolved"
        Me.lblConqueredPlayerInvolved.Size = New System.Drawing.Size(490, 20)
        Me.lblConqueredPlayerInvolved.TabIndex = 5
        Me.lblConqueredPlayerInvolved.Text = "Prosperity change when conquered (player involved)"
        '
        'numConqueredPlayerNotInvolved
        '
        Me.numConqueredPlayerNotInvolved.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numConqueredPlayerNotInvolved.Location = New System.Drawing.Point(20, 140)
        Me.numConqueredPlayerNotInvolved.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numConqueredPlayerNotInvolved.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numConqueredPlayerNotInvolved.Name = "numConqueredPlayerNotInvolved"
        Me.numConqueredPlayerNotInvolved.Size = New System.Drawing.Size(80, 23)
        Me.numConqueredPlayerNotInvolved.TabIndex = 6
        '
        'lblConqueredPlayerNotInvolved
        '
        Me.lblConqueredPlayerNotInvolved.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConqueredPlayerNotInvolved.Location = New System.Drawing.Point(106, 142)
        Me.lblConqueredPlayerNotInvolved.Name = "lblConqueredPlayerNotInvolved"
        Me.lblConqueredPlayerNotInvolved.Size = New System.Drawing.Size(490, 20)
        Me.lblConqueredPlayerNotInvolved.TabIndex = 7
        Me.lblConqueredPlayerNotInvolved.Text = "Prosperity change when conquered (player not involved)"
        '
        'numCaravanCheck1
        '
        Me.numCaravanCheck1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaravanCheck1.Location = New System.Drawing.Point(20, 180)
        Me.numCaravanCheck1.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCaravanCheck1.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numCaravanCheck1.Name = "numCaravanCheck1"
        Me.numCaravanCheck1.Size = New System.Drawing.Size(80, 23)
        Me.numCaravanCheck1.TabIndex = 8
        '
        'lblCaravanCheck1
        '
        Me.lblCaravanCheck1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaravanCheck1.Location = New System.Drawing.Point(106, 182)
        Me.lblCaravanCheck1.Name = "lblCaravanCheck1"
        Me.lblCaravanCheck1.Size = New System.Drawing.Size(490, 20)
        Me.lblCaravanCheck1.TabIndex = 9
        Me.lblCaravanCheck1.Text = "Caravan check 1"
        '
        'numCaravanCheck2
        '
        Me.numCaravanCheck2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCaravanCheck2.Location = New System.Drawing.Point(20, 220)
        Me.numCaravanCheck2.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCaravanCheck2.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numCaravanCheck2.Name = "numCaravanCheck2"
        Me.numCaravanCheck2.Size = New System.Drawing.Size(80, 23)
        Me.numCaravanCheck2.TabIndex = 10
        '
        'lblCaravanCheck2
        '
        Me.lblCaravanCheck2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaravanCheck2.Location = New System.Drawing.Point(106, 222)
        Me.lblCaravanCheck2.Name = "lblCaravanCheck2"
        Me.lblCaravanCheck2.Size = New System.Drawing.Size(490, 20)
        Me.lblCaravanCheck2.TabIndex = 11
        Me.lblCaravanCheck2.Text = "Caravan check 2"
        '
        'ucProsperityGeneral
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numLossUnderSiegeChance)
        Me.Controls.Add(Me.lblLossUnderSiegeChance)
        Me.Controls.Add(Me.numLossUnderSiege)
        Me.Controls.Add(Me.lblLossUnderSiege)
        Me.Controls.Add(Me.numConqueredPlayerInvolved)
        Me.Controls.Add(Me.lblConqueredPlayerInvolved)
        Me.Controls.Add(Me.numConqueredPlayerNotInvolved)
        Me.Controls.Add(Me.lblConqueredPlayerNotInvolved)
        Me.Controls.Add(Me.numCaravanCheck1)
        Me.Controls.Add(Me.lblCaravanCheck1)
        Me.Controls.Add(Me.numCaravanCheck2)
        Me.Controls.Add(Me.lblCaravanCheck2)
        Me.Name = "ucProsperityGeneral"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numLossUnderSiegeChance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLossUnderSiege, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numConqueredPlayerInvolved, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numConqueredPlayerNotInvolved, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaravanCheck1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCaravanCheck2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents numLossUnderSiegeChance As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLossUnderSiegeChance As System.Windows.Forms.Label
    Friend WithEvents numLossUnderSiege As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLossUnderSiege As System.Windows.Forms.Label
    Friend WithEvents numConqueredPlayerInvolved As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblConqueredPlayerInvolved As System.Windows.Forms.Label
    Friend WithEvents numConqueredPlayerNotInvolved As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblConqueredPlayerNotInvolved As System.Windows.Forms.Label
    Friend WithEvents numCaravanCheck1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCaravanCheck1 As System.Windows.Forms.Label
    Friend WithEvents numCaravanCheck2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCaravanCheck2 As System.Windows.Forms.Label

End Class
End Namespace
