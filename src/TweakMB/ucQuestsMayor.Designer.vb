Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucQuestsMayor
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
        Me.gridQuestsGuildMaster = New System.Windows.Forms.DataGridView()
        Me.gridControls = New TweakMB.ucGridControls()
        Me.chkAddMeetToMenu = New System.Windows.Forms.CheckBox()
        CType(Me.gridQuestsGuildMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridQuestsGuildMaster
        '
        Me.gridQuestsGuildMaster.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gridQuestsGuildMaster.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridQuestsGuildMaster.Location = New System.Drawing.Point(-1, 111)
        Me.gridQuestsGuildMaster.Name = "gridQuestsGuildMaster"
        Me.gridQuestsGuildMaster.Size = New System.Drawing.Size(609, 357)
        Me.gridQuestsGuildMaster.TabIndex = 224
        '
        'gridControls
        '
        Me.gridControls.BackColor = System.Drawing.SystemColors.Control
        Me.gridControls.Location = New System.Drawing.Point(9, 3)
        Me.gridControls.Name = "gridControls"
        Me.gridControls.Size = New System.Drawing.Size(588, 60)
        Me.gridControls.TabIndex = 226
        '
        'chkAddMeetToMenu
        '
        Me.chkAddMeetToMenu.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkAddMeetToMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddMeetToMenu.Location = New System.Drawing.Point(9, 69)
        Me.chkAddMeetToMenu.Name = "chkAddMeetToMenu"
        Me.chkAddMeetToMenu.Size = New System.Drawing.Size(588, 36)
        Me.chkAddMeetToMenu.TabIndex = 227
        Me.chkAddMeetToMenu.Text = "Add ""Meet with the Guild Master"" to the town menu"
        Me.chkAddMeetToMenu.UseVisualStyleBackColor = True
        '
        'ucQuestsMayor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.chkAddMeetToMenu)
        Me.Controls.Add(Me.gridControls)
        Me.Controls.Add(Me.gridQuestsGuildMaster)
        Me.Name = "ucQuestsMayor"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.gridQuestsGuildMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridQuestsGuildMaster As System.Windows.Forms.DataGridView
    Friend WithEvents gridControls As ucGridControls
    Friend WithEvents chkAddMeetToMenu As System.Windows.Forms.CheckBox

End Class
End Namespace
