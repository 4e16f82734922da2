Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCattle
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
        Me.grpCattle = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkCattleMoveSpeed = New System.Windows.Forms.CheckBox()
        Me.chkCattleMoveType = New System.Windows.Forms.CheckBox()
        Me.grpCattle.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpCattle
        '
        Me.grpCattle.BackColor = System.Drawing.SystemColors.Control
        Me.grpCattle.Controls.Add(Me.Label2)
        Me.grpCattle.Controls.Add(Me.chkCattleMoveSpeed)
        Me.grpCattle.Controls.Add(Me.chkCattleMoveType)
        Me.grpCattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCattle.ForeColor = System.Drawing.Color.Black
        Me.grpCattle.Location = New System.Drawing.Point(20, 23)
        Me.grpCattle.Name = "grpCattle"
        Me.grpCattle.Size = New System.Drawing.Size(552, 113)
        Me.grpCattle.TabIndex = 0
        Me.grpCattle.TabStop = False
        Me.grpCattle.Text = "Cattle Behavior"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(6, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(439, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "NOTE: The cattle movement speed tweak is currently disabled for Warband."
        '
        'chkCattleMoveSpeed
        '
        Me.chkCattleMoveSpeed.AutoSize = True
        Me.chkCattleMoveSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCattleMoveSpeed.ForeColor = System.Drawing.Color.Black
        Me.chkCattleMoveSpeed.Location = New System.Drawing.Point(6, 61)
        Me.chkCattleMoveSpeed.Name = "chkCattleMoveSpeed"
        Me.chkCattleMoveSpeed.Size = New System.Drawing.Size(531, 21)
        Me.chkCattleMoveSpeed.TabIndex = 1
        Me.chkCattleMoveSpeed.Text = "Cattle move at ""mounted"" speed (Default is the slower walking speed)"
        Me.chkCattleMoveSpeed.UseVisualStyleBackColor = True
        '
        'chkCattleMoveType
        '
        Me.chkCattleMoveType.AutoSize = True
        Me.chkCattleMoveType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCattleMoveType.ForeColor = System.Drawing.Color.Black
        Me.chkCattleMoveType.Location = New System.Drawing.Point(6, 34)
        Me.chkCattleMoveType.Name = "chkCattleMoveType"
        Me.chkCattleMoveType.Size = New System.Drawing.Size(474, 21)
        Me.chkCattleMoveType.TabIndex = 0
        Me.chkCattleMoveType.Text = "Cattle follow you (Defaults - WB: unchecked, WF&&S: checked)"
        Me.chkCattleMoveType.UseVisualStyleBackColor = True
        '
        'ucCattle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.grpCattle)
        Me.Name = "ucCattle"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.grpCattle.ResumeLayout(False)
        Me.grpCattle.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grpCattle As System.Windows.Forms.GroupBox
    Friend WithEvents chkCattleMoveSpeed As System.Windows.Forms.CheckBox
    Friend WithEvents chkCattleMoveType As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
End Namespace
