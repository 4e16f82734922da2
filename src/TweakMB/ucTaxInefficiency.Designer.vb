Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTaxInefficiency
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
        Me.numCentersRequiredGood = New System.Windows.Forms.NumericUpDown()
        Me.lblCentersRequiredGood = New System.Windows.Forms.Label()
        Me.numPercentInefficiencyGood = New System.Windows.Forms.NumericUpDown()
        Me.lblPercentInefficiencyGood = New System.Windows.Forms.Label()
        Me.numCentersRequiredAverage = New System.Windows.Forms.NumericUpDown()
        Me.lblCentersRequiredAverage = New System.Windows.Forms.Label()
        Me.numPercentInefficiencyAverage = New System.Windows.Forms.NumericUpDown()
        Me.lblPercentInefficiencyAverage = New System.Windows.Forms.Label()
        Me.numCentersRequiredPoor = New System.Windows.Forms.NumericUpDown()
        Me.lblCentersRequiredPoor = New System.Windows.Forms.Label()
        Me.numPercentInefficiencyPoor = New System.Windows.Forms.NumericUpDown()
        Me.lblPercentInefficiencyPoor = New System.Windows.Forms.Label()
        Me.numMaxInefficiency = New System.Windows.Forms.NumericUpDown()
        Me.lblMaxInefficiency = New System.Windows.Forms.Label()
        CType(Me.numCentersRequiredGood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPercentInefficiencyGood, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCentersRequiredAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPercentInefficiencyAverage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCentersRequiredPoor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPercentInefficiencyPoor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMaxInefficiency, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numCentersRequiredGood
        '
        Me.numCentersRequiredGood.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCentersRequiredGood.Location = New System.Drawing.Point(20, 20)
        Me.numCentersRequiredGood.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCentersRequiredGood.Name = "numCentersRequiredGood"
        Me.numCentersRequiredGood.Size = New System.Drawing.Size(80, 23)
        Me.numCentersRequiredGood.TabIndex = 0
        '
        'lblCentersRequiredGood
        '
        Me.lblCentersRequiredGood.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCentersRequiredGood.Location = New System.Drawing.Point(106, 22)
        Me.lblCentersRequiredGood.Name = "lblCentersRequiredGood"
        Me.lblCentersRequiredGood.Size = New System.Drawing.Size(490, 20)
        Me.lblCentersRequiredGood.TabIndex = 1
        Me.lblCentersRequiredGood.Text = "Centers required (good)"
        '
        'numPercentInefficiencyGood
        '
        Me.numPercentInefficiencyGood.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPercentInefficiencyGood.Location = New System.Drawing.Point(20, 60)
        Me.numPercentInefficiencyGood.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPercentInefficiencyGood.Name = "numPercentInefficiencyGood"
        Me.numPercentInefficiencyGood.Size = New System.Drawing.Size(80, 23)
        Me.numPercentInefficiencyGood.TabIndex = 2
        '
        'lblPercentInefficiencyGood
        '
        Me.lblPercentInefficiencyGood.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentInefficiencyGood.Location = New System.Drawing.Point(106, 62)
        Me.lblPercentInefficiencyGood.Name = "lblPercentInefficiencyGood"
        Me.lblPercentInefficiencyGood.Size = New System.Drawing.Size(490, 20)
        Me.lblPercentInefficiencyGood.TabIndex = 3
        Me.lblPercentInefficiencyGood.Text = "Percent inefficiency (good)"
        '
        'numCentersRequiredAverage
        '
        Me.numCentersRequiredAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCentersRequiredAverage.Location = New System.Drawing.Point(20, 100)
        Me.numCentersRequiredAverage.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCentersRequiredAverage.Name = "numCentersRequiredAverage"
        Me.numCentersRequiredAverage.Size = New System.Drawing.Size(80, 23)
        Me.numCentersRequiredAverage.TabIndex = 4
        '
        'lblCentersRequiredAverage
        '
        Me.lblCentersRequiredAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCentersRequiredAverage.Location = New System.Drawing.Point(106, 102)
        Me.lblCentersRequiredAverage.Name = "lblCentersRequiredAverage"
        Me.lblCentersRequiredAverage.Size = New System.Drawing.Size(490, 20)
        Me.lblCentersRequiredAverage.TabIndex = 5
        Me.lblCentersRequiredAverage.Text = "Centers required (average)"
        '
        'numPercentInefficiencyAverage
        '
        Me.numPercentInefficiencyAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPercentInefficiencyAverage.Location = New System.Drawing.Point(20, 140)
        Me.numPercentInefficiencyAverage.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPercentInefficiencyAverage.Name = "numPercentInefficiencyAverage"
        Me.numPercentInefficiencyAverage.Size = New System.Drawing.Size(80, 23)
        Me.numPercentInefficiencyAverage.TabIndex = 6
        '
        'lblPercentInefficiencyAverage
        '
        Me.lblPercentInefficiencyAverage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentInefficiencyAverage.Location = New System.Drawing.Point(106, 142)
        Me.lblPercentInefficiencyAverage.Name = "lblPercentInefficiencyAverage"
        Me.lblPercentInefficiencyAverage.Size = New System.Drawing.Size(490, 20)
        Me.lblPercentInefficiencyAverage.TabIndex = 7
        Me.lblPercentInefficiencyAverage.Text = "Percent inefficiency (average)"
        '
        'numCentersRequiredPoor
        '
        Me.numCentersRequiredPoor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCentersRequiredPoor.Location = New System.Drawing.Point(20, 180)
        Me.numCentersRequiredPoor.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCentersRequiredPoor.Name = "numCentersRequiredPoor"
        Me.numCentersRequiredPoor.Size = New System.Drawing.Size(80, 23)
        Me.numCentersRequiredPoor.TabIndex = 8
        '
        'lblCentersRequiredPoor
        '
        Me.lblCentersRequiredPoor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCentersRequiredPoor.Location = New System.Drawing.Point(106, 182)
        Me.lblCentersRequiredPoor.Name = "lblCentersRequiredPoor"
        Me.lblCentersRequiredPoor.Size = New System.Drawing.Size(490, 20)
        Me.lblCentersRequiredPoor.TabIndex = 9
        Me.lblCentersRequiredPoor.Text = "Centers required (poor)"
        '
        'numPercentInefficiencyPoor
        '
        Me.numPercentInefficiencyPoor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPercentInefficiencyPoor.Location = New System.Drawing.Point(20, 220)
        Me.numPercentInefficiencyPoor.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPercentInefficiencyPoor.Name = "numPercentInefficiencyPoor"
        Me.numPercentInefficiencyPoor.Size = New System.Drawing.Size(80, 23)
        Me.numPercentInefficiencyPoor.TabIndex = 10
        '
        'lblPercentInefficiencyPoor
        '
        Me.lblPercentInefficiencyPoor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentInefficiencyPoor.Location = New System.Drawing.Point(106, 222)
        Me.lblPercentInefficiencyPoor.Name = "lblPercentInefficiencyPoor"
        Me.lblPercentInefficiencyPoor.Size = New System.Drawing.Size(490, 20)
        Me.lblPercentInefficiencyPoor.TabIndex = 11
        Me.lblPercentInefficiencyPoor.Text = "Percent inefficiency (poor)"
        '
        'numMaxInefficiency
        '
        Me.numMaxInefficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMaxInefficiency.Location = New System.Drawing.Point(20, 260)
        Me.numMaxInefficiency.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMaxInefficiency.Name = "numMaxInefficiency"
        Me.numMaxInefficiency.Size = New System.Drawing.Size(80, 23)
        Me.numMaxInefficiency.TabIndex = 12
        '
        'lblMaxInefficiency
        '
        Me.lblMaxInefficiency.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxInefficiency.Location = New System.Drawing.Point(106, 262)
        Me.lblMaxInefficiency.Name = "lblMaxInefficiency"
        Me.lblMaxInefficiency.Size = New System.Drawing.Size(490, 20)
        Me.lblMaxInefficiency.TabIndex = 13
        Me.lblMaxInefficiency.Text = "Maximum tax inefficiency"
        '
        'ucTaxInefficiency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numCentersRequiredGood)
        Me.Controls.Add(Me.lblCentersRequiredGood)
        Me.Controls.Add(Me.numPercentInefficiencyGood)
        Me.Controls.Add(Me.lblPercentInefficiencyGood)
        Me.Controls.Add(Me.numCentersRequiredAverage)
        Me.Controls.Add(Me.lblCentersRequiredAverage)
        Me.Controls.Add(Me.numPercentInefficiencyAverage)
        Me.Controls.Add(Me.lblPercentInefficiencyAverage)
        Me.Controls.Add(Me.numCentersRequiredPoor)
        Me.Controls.Add(Me.lblCentersRequiredPoor)
        Me.Controls.Add(Me.numPercentInefficiencyPoor)
        Me.Controls.Add(Me.lblPercentInefficiencyPoor)
        Me.Controls.Add(Me.numMaxInefficiency)
        Me.Controls.Add(Me.lblMaxInefficiency)
        Me.Name = "ucTaxInefficiency"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numCentersRequiredGood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPercentInefficiencyGood, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCentersRequiredAverage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPercentInefficiencyAverage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCentersRequiredPoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPercentInefficiencyPoor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMaxInefficiency, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents numCentersRequiredGood As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCentersRequiredGood As System.Windows.Forms.Label
    Friend WithEvents numPercentInefficiencyGood As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPercentInefficiencyGood As System.Windows.Forms.Label
    Friend WithEvents numCentersRequiredAverage As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCentersRequiredAverage As System.Windows.Forms.Label
    Friend WithEvents numPercentInefficiencyAverage As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPercentInefficiencyAverage As System.Windows.Forms.Label
    Friend WithEvents numCentersRequiredPoor As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCentersRequiredPoor As System.Windows.Forms.Label
    Friend WithEvents numPercentInefficiencyPoor As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPercentInefficiencyPoor As System.Windows.Forms.Label
    Friend WithEvents numMaxInefficiency As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMaxInefficiency As System.Windows.Forms.Label

End Class
End Namespace
