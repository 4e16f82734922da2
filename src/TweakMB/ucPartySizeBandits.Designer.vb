Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPartySizeBandits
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
        Me.gridPartyTemplates = New System.Windows.Forms.DataGridView
        Me.gridControls = New TweakMB.ucGridControls
        Me.Label12 = New System.Windows.Forms.Label
        CType(Me.gridPartyTemplates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridPartyTemplates
        '
        Me.gridPartyTemplates.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridPartyTemplates.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridPartyTemplates.Location = New System.Drawing.Point(-1, 101)
        Me.gridPartyTemplates.Name = "gridPartyTemplates"
        Me.gridPartyTemplates.Size = New System.Drawing.Size(609, 367)
        Me.gridPartyTemplates.TabIndex = 223
        '
        'gridControls
        '
        Me.gridControls.BackColor = System.Drawing.SystemColors.Control
        Me.gridControls.Location = New System.Drawing.Point(9, 35)
        Me.gridControls.Name = "gridControls"
        Me.gridControls.Size = New System.Drawing.Size(588, 60)
        Me.gridControls.TabIndex = 225
        '
        'Label12
        '
        Me.Label12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(-1, -1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(609, 33)
        Me.Label12.TabIndex = 226
        Me.Label12.Text = "Note:  Changes to bandit party sizes will only go into effect for newly-spawned b" & _
            "andit parties.  Bandit parties that have already spawned will not be impacted"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucPartySizeBandits
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.gridControls)
        Me.Controls.Add(Me.gridPartyTemplates)
        Me.Name = "ucPartySizeBandits"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.gridPartyTemplates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridPartyTemplates As System.Windows.Forms.DataGridView
    Friend WithEvents gridControls As TweakMB.ucGridControls
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
End Namespace
