Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTroopRecruitment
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
        Me.numMinRelationForLargeRecruitment = New System.Windows.Forms.NumericUpDown()
        Me.lblMinRelationForLargeRecruitment = New System.Windows.Forms.Label()
        Me.numMaxTroopsSmallRecruitment = New System.Windows.Forms.NumericUpDown()
        Me.lblMaxTroopsSmallRecruitment = New System.Windows.Forms.Label()
        Me.numMinTroopRecruitment = New System.Windows.Forms.NumericUpDown()
        Me.lblMinTroopRecruitment = New System.Windows.Forms.Label()
        Me.numLargeRecruitmentDivider = New System.Windows.Forms.NumericUpDown()
        Me.lblLargeRecruitmentDivider = New System.Windows.Forms.Label()
        Me.numLargeRecruitmentAdd = New System.Windows.Forms.NumericUpDown()
        Me.lblLargeRecruitmentAdd = New System.Windows.Forms.Label()
        Me.numRelationPerTier = New System.Windows.Forms.NumericUpDown()
        Me.lblRelationPerTier = New System.Windows.Forms.Label()
        Me.numChanceOfGettingHigherTier = New System.Windows.Forms.NumericUpDown()
        Me.lblChanceOfGettingHigherTier = New System.Windows.Forms.Label()
        Me.numSetVillageRelation = New System.Windows.Forms.NumericUpDown()
        Me.lblSetVillageRelation = New System.Windows.Forms.Label()
        Me.lblRecruitmentSize = New System.Windows.Forms.Label()
        Me.lblTier = New System.Windows.Forms.Label()
        CType(Me.numMinRelationForLargeRecruitment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMaxTroopsSmallRecruitment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMinTroopRecruitment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLargeRecruitmentDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLargeRecruitmentAdd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRelationPerTier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numChanceOfGettingHigherTier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSetVillageRelation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numMinRelationForLargeRecruitment
        '
        Me.numMinRelationForLargeRecruitment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMinRelationForLargeRecruitment.Location = New System.Drawing.Point(20, 20)
        Me.numMinRelationForLargeRecruitment.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMinRelationForLargeRecruitment.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numMinRelationForLargeRecruitment.Name = "numMinRelationForLargeRecruitment"
        Me.numMinRelationForLargeRecruitment.Size = New System.Drawing.Size(80, 23)
        Me.numMinRelationForLargeRecruitment.TabIndex = 0
        '
        'lblMinRelationForLargeRecruitment
        '
        Me.lblMinRelationForLargeRecruitment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinRelationForLargeRecruitment.Location = New System.Drawing.Point(106, 22)
        Me.lblMinRelationForLargeRecruitment.Name = "lblMinRelationForLargeRecruitment"
        Me.lblMinRelationForLargeRecruitment.Size = New System.Drawing.Size(490, 20)
        Me.lblMinRelationForLargeRecruitment.TabIndex = 1
        Me.lblMinRelationForLargeRecruitment.Text = "Relation needed for a large recruitment"
        '
        'numMaxTroopsSmallRecruitment
        '
        Me.numMaxTroopsSmallRecruitment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMaxTroopsSmallRecruitment.Location = New System.Drawing.Point(20, 60)
        Me.numMaxTroopsSmallRecruitment.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMaxTroopsSmallRecruitment.Name = "numMaxTroopsSmallRecruitment"
        Me.numMaxTroopsSmallRecruitment.Size = New System.Drawing.Size(80, 23)
        Me.numMaxTroopsSmallRecruitment.TabIndex = 2
        '
        'lblMaxTroopsSmallRecruitment
        '
        Me.lblMaxTroopsSmallRecruitment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxTroopsSmallRecruitment.Location = New System.Drawing.Point(106, 62)
        Me.lblMaxTroopsSmallRecruitment.Name = "lblMaxTroopsSmallRecruitment"
        Me.lblMaxTroopsSmallRecruitment.Size = New System.Drawing.Size(490, 20)
        Me.lblMaxTroopsSmallRecruitment.TabIndex = 3
        Me.lblMaxTroopsSmallRecruitment.Text = "Maximum troops in a small recruitment"
        '
        'numMinTroopRecruitment
        '
        Me.numMinTroopRecruitment.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMinTroopRecruitment.Location = New System.Drawing.Point(20, 100)
        Me.numMinTroopRecruitment.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMinTroopRecruitment.Name = "numMinTroopRecruitment"
        Me.numMinTroopRecruitment.Size = New System.Drawing.Size(80, 23)
        Me.numMinTroopRecruitment.TabIndex = 4
        '
        'lblMinTroopRecruitment
        '
        Me.lblMinTroopRecruitment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinTroopRecruitment.Location = New System.Drawing.Point(106, 102)
        Me.lblMinTroopRecruitment.Name = "lblMinTroopRecruitment"
        Me.lblMinTroopRecruitment.Size = New System.Drawing.Size(490, 20)
        Me.lblMinTroopRecruitment.TabIndex = 5
        Me.lblMinTroopRecruitment.Text = "Minimum troops offered for recruitment"
        '
        'numLargeRecruitmentDivider
        '
        Me.numLargeRecruitmentDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLargeRecruitmentDivider.Location = New System.Drawing.Point(20, 140)
        Me.numLargeRecruitmentDivider.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLargeRecruitmentDivider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numLargeRecruitmentDivider.Name = "numLargeRecruitmentDivider"
        Me.numLargeRecruitmentDivider.Size = New System.Drawing.Size(80, 23)
        Me.numLargeRecruitmentDivider.TabIndex = 6
        Me.numLargeRecruitmentDivider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblLargeRecruitmentDivider
        '
        Me.lblLargeRecruitmentDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargeRecruitmentDivider.Location = New System.Drawing.Point(106, 142)
        Me.lblLargeRecruitmentDivider.Name = "lblLargeRecruitmentDivider"
        Me.lblLargeRecruitmentDivider.Size = New System.Drawing.Size(490, 20)
        Me.lblLargeRecruitmentDivider.TabIndex = 7
        Me.lblLargeRecruitmentDivider.Text = "Large recruitment: number to divide by"
        '
        'numLargeRecruitmentAdd
        '
        Me.numLargeRecruitmentAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLargeRecruitmentAdd.Location = New System.Drawing.Point(20, 180)
        Me.numLargeRecruitmentAdd.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numLargeRecruitmentAdd.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numLargeRecruitmentAdd.Name = "numLargeRecruitmentAdd"
        Me.numLargeRecruitmentAdd.Size = New System.Drawing.Size(80, 23)
        Me.numLargeRecruitmentAdd.TabIndex = 8
        '
        'lblLargeRecruitmentAdd
        '
        Me.lblLargeRecruitmentAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLargeRecruitmentAdd.Location = New System.Drawing.Point(106, 182)
        Me.lblLargeRecruitmentAdd.Name = "lblLargeRecruitmentAdd"
        Me.lblLargeRecruitmentAdd.Size = New System.Drawing.Size(490, 20)
        Me.lblLargeRecruitmentAdd.TabIndex = 9
        Me.lblLargeRecruitmentAdd.Text = "Large recruitment: number to add after dividing"
        '
        'numRelationPerTier
        '
        Me.numRelationPerTier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRelationPerTier.Location = New System.Drawing.Point(20, 220)
        Me.numRelationPerTier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRelationPerTier.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRelationPerTier.Name = "numRelationPerTier"
        Me.numRelationPerTier.Size = New System.Drawing.Size(80, 23)
        Me.numRelationPerTier.TabIndex = 10
        Me.numRelationPerTier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblRelationPerTier
        '
        Me.lblRelationPerTier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelationPerTier.Location = New System.Drawing.Point(106, 222)
        Me.lblRelationPerTier.Name = "lblRelationPerTier"
        Me.lblRelationPerTier.Size = New System.Drawing.Size(490, 20)
        Me.lblRelationPerTier.TabIndex = 11
        Me.lblRelationPerTier.Text = "Relation per troop tier"
        '
        'numChanceOfGettingHigherTier
        '
        Me.numChanceOfGettingHigherTier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numChanceOfGettingHigherTier.Location = New System.Drawing.Point(20, 260)
        Me.numChanceOfGettingHigherTier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numChanceOfGettingHigherTier.Name = "numChanceOfGettingHigherTier"
        Me.numChanceOfGettingHigherTier.Size = New System.Drawing.Size(80, 23)
        Me.numChanceOfGettingHigherTier.TabIndex = 12
        '
        'lblChanceOfGettingHigherTier
        '
        Me.lblChanceOfGettingHigherTier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChanceOfGettingHigherTier.Location = New System.Drawing.Point(106, 262)
        Me.lblChanceOfGettingHigherTier.Name = "lblChanceOfGettingHigherTier"
        Me.lblChanceOfGettingHigherTier.Size = New System.Drawing.Size(490, 20)
        Me.lblChanceOfGettingHigherTier.TabIndex = 13
        Me.lblChanceOfGettingHigherTier.Text = "Chance of a higher tier troop (1 in X)"
        '
        'numSetVillageRelation
        '
        Me.numSetVillageRelation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSetVillageRelation.Location = New System.Drawing.Point(20, 320)
        Me.numSetVillageRelation.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.numSetVillageRelation.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numSetVillageRelation.Name = "numSetVillageRelation"
        Me.numSetVillageRelation.Size = New System.Drawing.Size(80, 23)
        Me.numSetVillageRelation.TabIndex = 14
        '
        'lblSetVillageRelation
        '
        Me.lblSetVillageRelation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetVillageRelation.Location = New System.Drawing.Point(106, 322)
        Me.lblSetVillageRelation.Name = "lblSetVillageRelation"
        Me.lblSetVillageRelation.Size = New System.Drawing.Size(490, 20)
        Me.lblSetVillageRelation.TabIndex = 15
        Me.lblSetVillageRelation.Text = "Village relation for the preview below (not saved)"
        '
        'lblRecruitmentSize
        '
        Me.lblRecruitmentSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecruitmentSize.Location = New System.Drawing.Point(20, 355)
        Me.lblRecruitmentSize.Name = "lblRecruitmentSize"
        Me.lblRecruitmentSize.Size = New System.Drawing.Size(570, 20)
        Me.lblRecruitmentSize.TabIndex = 16
        Me.lblRecruitmentSize.Text = "Recruitment:"
        '
        'lblTier
        '
        Me.lblTier.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTier.Location = New System.Drawing.Point(20, 380)
        Me.lblTier.Name = "lblTier"
        Me.lblTier.Size = New System.Drawing.Size(570, 20)
        Me.lblTier.TabIndex = 17
        Me.lblTier.Text = "Troop tiers from relation:"
        '
        'ucTroopRecruitment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numMinRelationForLargeRecruitment)
        Me.Controls.Add(Me.lblMinRelationForLargeRecruitment)
        Me.Controls.Add(Me.numMaxTroopsSmallRecruitment)
        Me.Controls.Add(Me.lblMaxTroopsSmallRecruitment)
        Me.Controls.Add(Me.numMinTroopRecruitment)
        Me.Controls.Add(Me.lblMinTroopRecruitment)
        Me.Controls.Add(Me.numLargeRecruitmentDivider)
        Me.Controls.Add(Me.lblLargeRecruitmentDivider)
        Me.Controls.Add(Me.numLargeRecruitmentAdd)
        Me.Controls.Add(Me.lblLargeRecruitmentAdd)
        Me.Controls.Add(Me.numRelationPerTier)
        Me.Controls.Add(Me.lblRelationPerTier)
        Me.Controls.Add(Me.numChanceOfGettingHigherTier)
        Me.Controls.Add(Me.lblChanceOfGettingHigherTier)
        Me.Controls.Add(Me.numSetVillageRelation)
        Me.Controls.Add(Me.lblSetVillageRelation)
        Me.Controls.Add(Me.lblRecruitmentSize)
        Me.Controls.Add(Me.lblTier)
        Me.Name = "ucTroopRecruitment"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numMinRelationForLargeRecruitment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMaxTroopsSmallRecruitment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMinTroopRecruitment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLargeRecruitmentDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLargeRecruitmentAdd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRelationPerTier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numChanceOfGettingHigherTier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSetVillageRelation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents numMinRelationForLargeRecruitment As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMinRelationForLargeRecruitment As System.Windows.Forms.Label
    Friend WithEvents numMaxTroopsSmallRecruitment As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMaxTroopsSmallRecruitment As System.Windows.Forms.Label
    Friend WithEvents numMinTroopRecruitment As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMinTroopRecruitment As System.Windows.Forms.Label
    Friend WithEvents numLargeRecruitmentDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLargeRecruitmentDivider As System.Windows.Forms.Label
    Friend WithEvents numLargeRecruitmentAdd As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLargeRecruitmentAdd As System.Windows.Forms.Label
    Friend WithEvents numRelationPerTier As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRelationPerTier As System.Windows.Forms.Label
    Friend WithEvents numChanceOfGettingHigherTier As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblChanceOfGettingHigherTier As System.Windows.Forms.Label
    Friend WithEvents numSetVillageRelation As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSetVillageRelation As System.Windows.Forms.Label
    Friend WithEvents lblRecruitmentSize As System.Windows.Forms.Label
    Friend WithEvents lblTier As System.Windows.Forms.Label

End Class
End Namespace
