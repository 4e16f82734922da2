Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucImprovementsBuildingsWFS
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
    Me.gridImprovementsBuildingsWFS = New System.Windows.Forms.DataGridView
    Me.Label2 = New System.Windows.Forms.Label
    Me.gridControls = New TweakMB.ucGridControls
    CType(Me.gridImprovementsBuildingsWFS, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'gridImprovementsBuildingsWFS
    '
    Me.gridImprovementsBuildingsWFS.AllowUserToAddRows = False
    Me.gridImprovementsBuildingsWFS.AllowUserToDeleteRows = False
    Me.gridImprovementsBuildingsWFS.AllowUserToResizeRows = False
    Me.gridImprovementsBuildingsWFS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.gridImprovementsBuildingsWFS.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.gridImprovementsBuildingsWFS.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.gridImprovementsBuildingsWFS.Location = New System.Drawing.Point(-1, 126)
    Me.gridImprovementsBuildingsWFS.MultiSelect = False
    Me.gridImprovementsBuildingsWFS.Name = "gridImprovementsBuildingsWFS"
    Me.gridImprovementsBuildingsWFS.RowHeadersVisible = False
    Me.gridImprovementsBuildingsWFS.Size = New System.Drawing.Size(609, 342)
    Me.gridImprovementsBuildingsWFS.TabIndex = 1
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(17, 6)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(573, 45)
    Me.Label2.TabIndex = 142
    Me.Label2.Text = "To change values, select any yellow cell, then type the amount you want. Or, chan" & _
        "ge all values at once by using the buttons below."
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'gridControls
    '
    Me.gridControls.BackColor = System.Drawing.SystemColors.Control
    Me.gridControls.Location = New System.Drawing.Point(9, 60)
    Me.gridControls.Name = "gridControls"
    Me.gridControls.Size = New System.Drawing.Size(588, 60)
    Me.gridControls.TabIndex = 143
    '
    'ucImprovementsBuildingsWFS
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Controls.Add(Me.gridControls)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.gridImprovementsBuildingsWFS)
    Me.Name = "ucImprovementsBuildingsWFS"
    Me.Size = New System.Drawing.Size(607, 467)
    CType(Me.gridImprovementsBuildingsWFS, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents gridImprovementsBuildingsWFS As System.Windows.Forms.DataGridView
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents gridControls As TweakMB.ucGridControls

End Class
End Namespace
