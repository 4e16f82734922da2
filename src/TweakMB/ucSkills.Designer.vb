Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSkills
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSkills))
        Me.Label29 = New System.Windows.Forms.Label()
        Me.gridSkills = New System.Windows.Forms.DataGridView()
        Me.gridControls = New TweakMB.ucGridControls()
        CType(Me.gridSkills, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label29
        '
        Me.Label29.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(-1, -1)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(609, 113)
        Me.Label29.TabIndex = 199
        Me.Label29.Text = resources.GetString("Label29.Text")
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gridSkills
        '
        Me.gridSkills.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridSkills.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridSkills.Location = New System.Drawing.Point(-1, 181)
        Me.gridSkills.Name = "gridSkills"
        Me.gridSkills.Size = New System.Drawing.Size(609, 287)
        Me.gridSkills.TabIndex = 228
        '
        'gridControls
        '
        Me.gridControls.BackColor = System.Drawing.SystemColors.Control
        Me.gridControls.Location = New System.Drawing.Point(9, 115)
        Me.gridControls.Name = "gridControls"
        Me.gridControls.Size = New System.Drawing.Size(588, 60)
        Me.gridControls.TabIndex = 229
        '
        'ucSkills
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.gridControls)
        Me.Controls.Add(Me.gridSkills)
        Me.Controls.Add(Me.Label29)
        Me.Name = "ucSkills"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.gridSkills, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents gridSkills As System.Windows.Forms.DataGridView
    Friend WithEvents gridControls As ucGridControls
End Class
End Namespace
