Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEnterpriseStart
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
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.numRelationshipFaction = New System.Windows.Forms.NumericUpDown()
        Me.lblRelationshipFaction = New System.Windows.Forms.Label()
        Me.numRelationshipLord = New System.Windows.Forms.NumericUpDown()
        Me.lblRelationshipLord = New System.Windows.Forms.Label()
        Me.numRelationshipTown = New System.Windows.Forms.NumericUpDown()
        Me.lblRelationshipTown = New System.Windows.Forms.Label()
        Me.numTimeToStart = New System.Windows.Forms.NumericUpDown()
        Me.lblTimeToStart = New System.Windows.Forms.Label()
        CType(Me.numRelationshipFaction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRelationshipLord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRelationshipTown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTimeToStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(17, 20)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(570, 20)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Starting an enterprise"
        '
        'numRelationshipFaction
        '
        Me.numRelationshipFaction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRelationshipFaction.Location = New System.Drawing.Point(20, 55)
        Me.numRelationshipFaction.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRelationshipFaction.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numRelationshipFaction.Name = "numRelationshipFaction"
        Me.numRelationshipFaction.Size = New System.Drawing.Size(80, 23)
        Me.numRelationshipFaction.TabIndex = 1
        '
        'lblRelationshipFaction
        '
        Me.lblRelationshipFaction.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelationshipFaction.Location = New System.Drawing.Point(106, 57)
        Me.lblRelationshipFaction.Name = "lblRelationshipFaction"
        Me.lblRelationshipFaction.Size = New System.Drawing.Size(490, 20)
        Me.lblRelationshipFaction.TabIndex = 2
        Me.lblRelationshipFaction.Text = "Relation with the faction"
        '
        'numRelationshipLord
        '
        Me.numRelationshipLord.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRelationshipLord.Location = New System.Drawing.Point(20, 95)
        Me.numRelationshipLord.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRelationshipLord.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numRelationshipLord.Name = "numRelationshipLord"
        Me.numRelationshipLord.Size = New System.Drawing.Size(80, 23)
        Me.numRelationshipLord.TabIndex = 3
        '
        'lblRelationshipLord
        '
        Me.lblRelationshipLord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelationshipLord.Location = New System.Drawing.Point(106, 97)
        Me.lblRelationshipLord.Name = "lblRelationshipLord"
        Me.lblRelationshipLord.Size = New System.Drawing.Size(490, 20)
        Me.lblRelationshipLord.TabIndex = 4
        Me.lblRelationshipLord.Text = "Relation with the lord"
        '
        'numRelationshipTown
        '
        Me.numRelationshipTown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRelationshipTown.Location = New System.Drawing.Point(20, 135)
        Me.numRelationshipTown.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRelationshipTown.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numRelationshipTown.Name = "numRelationshipTown"
        Me.numRelationshipTown.Size = New System.Drawing.Size(80, 23)
        Me.numRelationshipTown.TabIndex = 5
        '
        'lblRelationshipTown
        '
        Me.lblRelationshipTown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelationshipTown.Location = New System.Drawing.Point(106, 137)
        Me.lblRelationshipTown.Name = "lblRelationshipTown"
        Me.lblRelationshipTown.Size = New System.Drawing.Size(490, 20)
        Me.lblRelationshipTown.TabIndex = 6
        Me.lblRelationshipTown.Text = "Relation with the town"
        '
        'numTimeToStart
        '
        Me.numTimeToStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTimeToStart.Location = New System.Drawing.Point(20, 175)
        Me.numTimeToStart.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTimeToStart.Name = "numTimeToStart"
        Me.numTimeToStart.Size = New System.Drawing.Size(80, 23)
        Me.numTimeToStart.TabIndex = 7
        '
        'lblTimeToStart
        '
        Me.lblTimeToStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimeToStart.Location = New System.Drawing.Point(106, 177)
        Me.lblTimeToStart.Name = "lblTimeToStart"
        Me.lblTimeToStart.Size = New System.Drawing.Size(490, 20)
        Me.lblTimeToStart.TabIndex = 8
        Me.lblTimeToStart.Text = "Time to start"
        '
        'ucEnterpriseStart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.numRelationshipFaction)
        Me.Controls.Add(Me.lblRelationshipFaction)
        Me.Controls.Add(Me.numRelationshipLord)
        Me.Controls.Add(Me.lblRelationshipLord)
        Me.Controls.Add(Me.numRelationshipTown)
        Me.Controls.Add(Me.lblRelationshipTown)
        Me.Controls.Add(Me.numTimeToStart)
        Me.Controls.Add(Me.lblTimeToStart)
        Me.Name = "ucEnterpriseStart"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numRelationshipFaction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRelationshipLord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRelationshipTown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTimeToStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents numRelationshipFaction As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRelationshipFaction As System.Windows.Forms.Label
    Friend WithEvents numRelationshipLord As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRelationshipLord As System.Windows.Forms.Label
    Friend WithEvents numRelationshipTown As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRelationshipTown As System.Windows.Forms.Label
    Friend WithEvents numTimeToStart As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblTimeToStart As System.Windows.Forms.Label

End Class
End Namespace
