Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBanditMaxParties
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
        Me.gridBanditMaxParties = New System.Windows.Forms.DataGridView()
        Me.numSpawnTime = New System.Windows.Forms.NumericUpDown()
        Me.lblSpawnTime = New System.Windows.Forms.Label()
        Me.gridControls = New TweakMB.ucGridControls()
        CType(Me.gridBanditMaxParties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpawnTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridBanditMaxParties
        '
        Me.gridBanditMaxParties.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridBanditMaxParties.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridBanditMaxParties.Location = New System.Drawing.Point(-1, 69)
        Me.gridBanditMaxParties.Name = "gridBanditMaxParties"
        Me.gridBanditMaxParties.Size = New System.Drawing.Size(609, 300)
        Me.gridBanditMaxParties.TabIndex = 224
        '
        'numSpawnTime
        '
        Me.numSpawnTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSpawnTime.Location = New System.Drawing.Point(15, 392)
        Me.numSpawnTime.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSpawnTime.Name = "numSpawnTime"
        Me.numSpawnTime.Size = New System.Drawing.Size(63, 23)
        Me.numSpawnTime.TabIndex = 225
        '
        'lblSpawnTime
        '
        Me.lblSpawnTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpawnTime.Location = New System.Drawing.Point(84, 392)
        Me.lblSpawnTime.Name = "lblSpawnTime"
        Me.lblSpawnTime.Size = New System.Drawing.Size(499, 53)
        Me.lblSpawnTime.TabIndex = 226
        Me.lblSpawnTime.Text = "Number of hours for a bandit party to respawn (Default is 36). Bandit parties wil" & _
    "l only spawn once the number of active parties falls below the ""Max # of parties" & _
    " on map""."
        '
        'gridControls
        '
        Me.gridControls.BackColor = System.Drawing.SystemColors.Control
        Me.gridControls.Location = New System.Drawing.Point(9, 3)
        Me.gridControls.Name = "gridControls"
        Me.gridControls.Size = New System.Drawing.Size(588, 60)
        Me.gridControls.TabIndex = 227
        '
        'ucBanditMaxParties
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.gridControls)
        Me.Controls.Add(Me.numSpawnTime)
        Me.Controls.Add(Me.lblSpawnTime)
        Me.Controls.Add(Me.gridBanditMaxParties)
        Me.Name = "ucBanditMaxParties"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.gridBanditMaxParties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpawnTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridBanditMaxParties As System.Windows.Forms.DataGridView
    Friend WithEvents numSpawnTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSpawnTime As System.Windows.Forms.Label
    Friend WithEvents gridControls As ucGridControls

End Class
End Namespace
