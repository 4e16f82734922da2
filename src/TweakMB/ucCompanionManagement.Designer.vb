Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCompanionManagement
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCompanionManagement))
        Me.chkWeHangDeserters = New System.Windows.Forms.CheckBox
        Me.chkDisableCompanionInteraction = New System.Windows.Forms.CheckBox
        Me.chkPreventCompanionsFromLeaving = New System.Windows.Forms.CheckBox
        Me.chkDisablePostBattleComplaints = New System.Windows.Forms.CheckBox
        Me.chkDisableMoralityComplaints = New System.Windows.Forms.CheckBox
        Me.chkDisablePersonalityComplaints = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'chkWeHangDeserters
        '
        Me.chkWeHangDeserters.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkWeHangDeserters.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWeHangDeserters.Location = New System.Drawing.Point(22, 145)
        Me.chkWeHangDeserters.Name = "chkWeHangDeserters"
        Me.chkWeHangDeserters.Size = New System.Drawing.Size(571, 32)
        Me.chkWeHangDeserters.TabIndex = 1
        Me.chkWeHangDeserters.Text = "Add dialog option to prevent companions from leaving (""We hang deserters in this " & _
            "company"").  This dialog option becomes available any time a companion tries to l" & _
            "eave the party." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chkWeHangDeserters.UseVisualStyleBackColor = True
        '
        'chkDisableCompanionInteraction
        '
        Me.chkDisableCompanionInteraction.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkDisableCompanionInteraction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableCompanionInteraction.Location = New System.Drawing.Point(22, 367)
        Me.chkDisableCompanionInteraction.Name = "chkDisableCompanionInteraction"
        Me.chkDisableCompanionInteraction.Size = New System.Drawing.Size(571, 58)
        Me.chkDisableCompanionInteraction.TabIndex = 5
        Me.chkDisableCompanionInteraction.Text = resources.GetString("chkDisableCompanionInteraction.Text")
        Me.chkDisableCompanionInteraction.UseVisualStyleBackColor = True
        '
        'chkPreventCompanionsFromLeaving
        '
        Me.chkPreventCompanionsFromLeaving.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkPreventCompanionsFromLeaving.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPreventCompanionsFromLeaving.Location = New System.Drawing.Point(22, 107)
        Me.chkPreventCompanionsFromLeaving.Name = "chkPreventCompanionsFromLeaving"
        Me.chkPreventCompanionsFromLeaving.Size = New System.Drawing.Size(571, 32)
        Me.chkPreventCompanionsFromLeaving.TabIndex = 0
        Me.chkPreventCompanionsFromLeaving.Text = "Prevent companions from leaving, or even trying to leave.  Even if the companion i" & _
            "s at the point where they would normally try to leave, this tweak will prevent t" & _
            "hem from even mentioning it." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.chkPreventCompanionsFromLeaving.UseVisualStyleBackColor = True
        '
        'chkDisablePostBattleComplaints
        '
        Me.chkDisablePostBattleComplaints.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkDisablePostBattleComplaints.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisablePostBattleComplaints.Location = New System.Drawing.Point(22, 259)
        Me.chkDisablePostBattleComplaints.Name = "chkDisablePostBattleComplaints"
        Me.chkDisablePostBattleComplaints.Size = New System.Drawing.Size(571, 30)
        Me.chkDisablePostBattleComplaints.TabIndex = 2
        Me.chkDisablePostBattleComplaints.Text = "Disable post-battle complaints.  This will prevent companions from complaining abo" & _
            "ut each other immediately following a battle."
        Me.chkDisablePostBattleComplaints.UseVisualStyleBackColor = True
        '
        'chkDisableMoralityComplaints
        '
        Me.chkDisableMoralityComplaints.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkDisableMoralityComplaints.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableMoralityComplaints.Location = New System.Drawing.Point(22, 295)
        Me.chkDisableMoralityComplaints.Name = "chkDisableMoralityComplaints"
        Me.chkDisableMoralityComplaints.Size = New System.Drawing.Size(571, 30)
        Me.chkDisableMoralityComplaints.TabIndex = 3
        Me.chkDisableMoralityComplaints.Text = "Disable morality-based complaints.  This includes complaints stemming from looting" & _
            " a village, fleeing a battle, failing quests, etc."
        Me.chkDisableMoralityComplaints.UseVisualStyleBackColor = True
        '
        'chkDisablePersonalityComplaints
        '
        Me.chkDisablePersonalityComplaints.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkDisablePersonalityComplaints.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisablePersonalityComplaints.Location = New System.Drawing.Point(22, 331)
        Me.chkDisablePersonalityComplaints.Name = "chkDisablePersonalityComplaints"
        Me.chkDisablePersonalityComplaints.Size = New System.Drawing.Size(571, 30)
        Me.chkDisablePersonalityComplaints.TabIndex = 4
        Me.chkDisablePersonalityComplaints.Text = "Disable personality-based complaints.  These would be the general ""I don't like s" & _
            "o-and-so"" complaints."
        Me.chkDisablePersonalityComplaints.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(18, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(273, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Prevent companions from leaving"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(18, 222)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(207, 20)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Disable other complaints"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(17, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(573, 33)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "NOTE:  All tweaks below are savegame-compatible, which the exception of the ""Dis" & _
            "able Companion Interaction"" tweak."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucCompanionManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkDisablePersonalityComplaints)
        Me.Controls.Add(Me.chkDisableMoralityComplaints)
        Me.Controls.Add(Me.chkDisablePostBattleComplaints)
        Me.Controls.Add(Me.chkPreventCompanionsFromLeaving)
        Me.Controls.Add(Me.chkWeHangDeserters)
        Me.Controls.Add(Me.chkDisableCompanionInteraction)
        Me.Name = "ucCompanionManagement"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkWeHangDeserters As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisableCompanionInteraction As System.Windows.Forms.CheckBox
    Friend WithEvents chkPreventCompanionsFromLeaving As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisablePostBattleComplaints As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisableMoralityComplaints As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisablePersonalityComplaints As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
End Namespace
