Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucQuestsVillage
    Inherits System.Windows.Forms.UserControl

    'UserControl 重写 Dispose，以清理组件列表。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucQuestsVillage))
        Me.gridQuestsVillage = New System.Windows.Forms.DataGridView()
        Me.gridControls = New TweakMB.ucGridControls()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkEldersRepeat = New System.Windows.Forms.CheckBox()
        Me.chkAddMeetToMenu = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.gridQuestsVillage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridQuestsVillage
        '
        Me.gridQuestsVillage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gridQuestsVillage.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridQuestsVillage.Location = New System.Drawing.Point(-1, 219)
        Me.gridQuestsVillage.Name = "gridQuestsVillage"
        Me.gridQuestsVillage.Size = New System.Drawing.Size(609, 249)
        Me.gridQuestsVillage.TabIndex = 1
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
        'chkEldersRepeat
        '
        Me.chkEldersRepeat.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkEldersRepeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEldersRepeat.Location = New System.Drawing.Point(9, 102)
        Me.chkEldersRepeat.Name = "chkEldersRepeat"
        Me.chkEldersRepeat.Size = New System.Drawing.Size(588, 39)
        Me.chkEldersRepeat.TabIndex = 3
        Me.chkEldersRepeat.Text = "Village elders offer another quest after you decline one (Default: no other quest" & _
            " is offered after you decline)"
        Me.chkEldersRepeat.UseVisualStyleBackColor = True
        '
        'chkAddMeetToMenu
        '
        Me.chkAddMeetToMenu.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkAddMeetToMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddMeetToMenu.Location = New System.Drawing.Point(9, 144)
        Me.chkAddMeetToMenu.Name = "chkAddMeetToMenu"
        Me.chkAddMeetToMenu.Size = New System.Drawing.Size(588, 39)
        Me.chkAddMeetToMenu.TabIndex = 4
        Me.chkAddMeetToMenu.Text = "Add ""Meet with Village Elder"" to the village menu (talk to the elder without ente" & _
            "ring the village)"
        Me.chkAddMeetToMenu.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(9, 186)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(588, 30)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'ucQuestsVillage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.gridControls)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.chkEldersRepeat)
        Me.Controls.Add(Me.chkAddMeetToMenu)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.gridQuestsVillage)
        Me.Name = "ucQuestsVillage"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.gridQuestsVillage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridQuestsVillage As System.Windows.Forms.DataGridView
    Friend WithEvents gridControls As ucGridControls
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkEldersRepeat As System.Windows.Forms.CheckBox
    Friend WithEvents chkAddMeetToMenu As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
End Namespace
