Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCattle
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

    '注意：以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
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
        Me.grpCattle.Text = "牛的行为"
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
        Me.Label2.Text = "注：牛的移动速度修改， 目前不适用于战团。"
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
        Me.chkCattleMoveSpeed.Text = "让牛达到 ""骑乘般"" 的速度（默认：缓慢步行）"
        Me.chkCattleMoveSpeed.UseVisualStyleBackColor = True
        '
        'chkCattleMoveType
        '
        Me.chkCattleMoveType.AutoSize = True
        Me.chkCattleMoveType.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCattleMoveType.ForeColor = System.Drawing.Color.Black
        Me.chkCattleMoveType.Location = New System.Drawing.Point(6, 34)
        Me.chkCattleMoveType.Name = "chkCattleMoveType"
        Me.chkCattleMoveType.Size = New System.Drawing.Size(543, 21)
        Me.chkCattleMoveType.TabIndex = 0
        Me.chkCattleMoveType.Text = "让牛跟随您（默认：必须在牛身后驱赶它）"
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
