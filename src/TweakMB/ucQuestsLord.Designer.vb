Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucQuestsLord
    Inherits System.Windows.Forms.UserControl

    'UserControl重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucQuestsLord))
        Me.gridQuestsLord = New System.Windows.Forms.DataGridView()
        Me.gridControls = New TweakMB.ucGridControls()
        Me.Label12 = New System.Windows.Forms.Label()
        CType(Me.gridQuestsLord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridQuestsLord
        '
        Me.gridQuestsLord.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gridQuestsLord.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridQuestsLord.Location = New System.Drawing.Point(-1, 102)
        Me.gridQuestsLord.Name = "gridQuestsLord"
        Me.gridQuestsLord.Size = New System.Drawing.Size(609, 366)
        Me.gridQuestsLord.TabIndex = 1
        '
        'gridControls
        '
        Me.gridControls.BackColor = System.Drawing.SystemColors.Control
        Me.gridControls.Location = New System.Drawing.Point(9, 3)
        Me.gridControls.Name = "gridControls"
        Me.gridControls.Size = New System.Drawing.Size(588, 60)
        Me.gridControls.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(9, 66)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(588, 33)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucQuestsLord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.gridControls)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.gridQuestsLord)
        Me.Name = "ucQuestsLord"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.gridQuestsLord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridQuestsLord As System.Windows.Forms.DataGridView
    Friend WithEvents gridControls As ucGridControls
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
End Namespace
