Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRecruitPrisoners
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
        Me.numModifier = New System.Windows.Forms.NumericUpDown()
        Me.lblModifier = New System.Windows.Forms.Label()
        Me.numMoraleLost = New System.Windows.Forms.NumericUpDown()
        Me.lblMoraleLost = New System.Windows.Forms.Label()
        Me.numRecruitInterval = New System.Windows.Forms.NumericUpDown()
        Me.lblRecruitInterval = New System.Windows.Forms.Label()
        Me.lblSummary = New System.Windows.Forms.Label()
        CType(Me.numModifier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMoraleLost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRecruitInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numModifier
        '
        Me.numModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numModifier.Location = New System.Drawing.Point(20, 20)
        Me.numModifier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numModifier.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numModifier.Name = "numModifier"
        Me.numModifier.Size = New System.Drawing.Size(80, 23)
        Me.numModifier.TabIndex = 0
        '
        'lblModifier
        '
        Me.lblModifier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModifier.Location = New System.Drawing.Point(106, 22)
        Me.lblModifier.Name = "lblModifier"
        Me.lblModifier.Size = New System.Drawing.Size(490, 20)
        Me.lblModifier.TabIndex = 1
        Me.lblModifier.Text = "Prisoner recruitment modifier"
        '
        'numMoraleLost
        '
        Me.numMoraleLost.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoraleLost.Location = New System.Drawing.Point(20, 60)
        Me.numMoraleLost.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMoraleLost.Minimum = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.numMoraleLost.Name = "numMoraleLost"
        Me.numMoraleLost.Size = New System.Drawing.Size(80, 23)
        Me.numMoraleLost.TabIndex = 2
        '
        'lblMoraleLost
        '
        Me.lblMoraleLost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoraleLost.Location = New System.Drawing.Point(106, 62)
        Me.lblMoraleLost.Name = "lblMoraleLost"
        Me.lblMoraleLost.Size = New System.Drawing.Size(490, 20)
        Me.lblMoraleLost.TabIndex = 3
        Me.lblMoraleLost.Text = "Morale your troops lose"
        '
        'numRecruitInterval
        '
        Me.numRecruitInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRecruitInterval.Location = New System.Drawing.Point(20, 100)
        Me.numRecruitInterval.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRecruitInterval.Name = "numRecruitInterval"
        Me.numRecruitInterval.Size = New System.Drawing.Size(80, 23)
        Me.numRecruitInterval.TabIndex = 4
        '
        'lblRecruitInterval
        '
        Me.lblRecruitInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecruitInterval.Location = New System.Drawing.Point(106, 102)
        Me.lblRecruitInterval.Name = "lblRecruitInterval"
        Me.lblRecruitInterval.Size = New System.Drawing.Size(490, 20)
        Me.lblRecruitInterval.TabIndex = 5
        Me.lblRecruitInterval.Text = "Recruitment interval"
        '
        'lblSummary
        '
        Me.lblSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummary.Location = New System.Drawing.Point(20, 150)
        Me.lblSummary.Name = "lblSummary"
        Me.lblSummary.Size = New System.Drawing.Size(570, 20)
        Me.lblSummary.TabIndex = 6
        Me.lblSummary.Text = "Modifier 0, morale lost 0, recruitment interval 0"
        '
        'ucRecruitPrisoners
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numModifier)
        Me.Controls.Add(Me.lblModifier)
        Me.Controls.Add(Me.numMoraleLost)
        Me.Controls.Add(Me.lblMoraleLost)
        Me.Controls.Add(Me.numRecruitInterval)
        Me.Controls.Add(Me.lblRecruitInterval)
        Me.Controls.Add(Me.lblSummary)
        Me.Name = "ucRecruitPrisoners"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numModifier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMoraleLost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRecruitInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents numModifier As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblModifier As System.Windows.Forms.Label
    Friend WithEvents numMoraleLost As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMoraleLost As System.Windows.Forms.Label
    Friend WithEvents numRecruitInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRecruitInterval As System.Windows.Forms.Label
    Friend WithEvents lblSummary As System.Windows.Forms.Label

End Class
End Namespace
