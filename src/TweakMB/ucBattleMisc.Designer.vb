Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBattleMisc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucBattleMisc))
        Me.numMaxPossibleRenown = New System.Windows.Forms.NumericUpDown()
        Me.lblRenown = New System.Windows.Forms.Label()
        Me.numRenownDivider = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numExpDivider = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numGoldDivider = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.numMaxPossibleRenown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRenownDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numExpDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGoldDivider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numMaxPossibleRenown
        '
        Me.numMaxPossibleRenown.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMaxPossibleRenown.Location = New System.Drawing.Point(20, 25)
        Me.numMaxPossibleRenown.Maximum = New Decimal(New Integer() {45000, 0, 0, 0})
        Me.numMaxPossibleRenown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numMaxPossibleRenown.Name = "numMaxPossibleRenown"
        Me.numMaxPossibleRenown.Size = New System.Drawing.Size(63, 23)
        Me.numMaxPossibleRenown.TabIndex = 4
        Me.numMaxPossibleRenown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblRenown
        '
        Me.lblRenown.AutoSize = True
        Me.lblRenown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRenown.Location = New System.Drawing.Point(89, 27)
        Me.lblRenown.Name = "lblRenown"
        Me.lblRenown.Size = New System.Drawing.Size(322, 16)
        Me.lblRenown.TabIndex = 5
        Me.lblRenown.Text = "Max possible renown per battle (Default is 50)"
        '
        'numRenownDivider
        '
        Me.numRenownDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRenownDivider.Location = New System.Drawing.Point(20, 63)
        Me.numRenownDivider.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numRenownDivider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numRenownDivider.Name = "numRenownDivider"
        Me.numRenownDivider.Size = New System.Drawing.Size(63, 23)
        Me.numRenownDivider.TabIndex = 6
        Me.numRenownDivider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(89, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(515, 51)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'numExpDivider
        '
        Me.numExpDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numExpDivider.Location = New System.Drawing.Point(20, 173)
        Me.numExpDivider.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numExpDivider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numExpDivider.Name = "numExpDivider"
        Me.numExpDivider.Size = New System.Drawing.Size(63, 23)
        Me.numExpDivider.TabIndex = 8
        Me.numExpDivider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(89, 173)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(515, 51)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Divider for calculating XP gain after a battle (Default is 100).  Lower numbers re" & _
    "sult in higher XP.  For example, changing this to 25 will give you roughly 4x mo" & _
    "re XP after a battle."
        '
        'numGoldDivider
        '
        Me.numGoldDivider.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGoldDivider.Location = New System.Drawing.Point(20, 238)
        Me.numGoldDivider.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.numGoldDivider.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numGoldDivider.Name = "numGoldDivider"
        Me.numGoldDivider.Size = New System.Drawing.Size(63, 23)
        Me.numGoldDivider.TabIndex = 10
        Me.numGoldDivider.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(89, 238)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(515, 51)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Divider for calculating gold gain after a battle (Default is 100).  Lower numbers " & _
    "result in more gold.  For example, changing this to 25 will give you roughly 4x " & _
    "more gold after a battle."
        '
        'ucBattleMisc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numGoldDivider)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numExpDivider)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numRenownDivider)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numMaxPossibleRenown)
        Me.Controls.Add(Me.lblRenown)
        Me.Name = "ucBattleMisc"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numMaxPossibleRenown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRenownDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numExpDivider, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGoldDivider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numMaxPossibleRenown As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRenown As System.Windows.Forms.Label
    Friend WithEvents numRenownDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numExpDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numGoldDivider As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
End Namespace
