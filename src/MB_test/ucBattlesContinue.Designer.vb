Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBattlesContinue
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucBattlesContinue))
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmdBatCont1113 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdBatCont1134 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnBatCont1138 = New System.Windows.Forms.Button()
        Me.cmdBatCont1143 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(17, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(573, 97)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'cmdBatCont1113
        '
        Me.cmdBatCont1113.AutoSize = True
        Me.cmdBatCont1113.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBatCont1113.Location = New System.Drawing.Point(8, 282)
        Me.cmdBatCont1113.Name = "cmdBatCont1113"
        Me.cmdBatCont1113.Size = New System.Drawing.Size(389, 33)
        Me.cmdBatCont1113.TabIndex = 1
        Me.cmdBatCont1113.Text = "战团 Native 1.113 - 启用战场延续"
        Me.cmdBatCont1113.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(14, 329)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(576, 124)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'cmdBatCont1134
        '
        Me.cmdBatCont1134.AutoSize = True
        Me.cmdBatCont1134.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBatCont1134.Location = New System.Drawing.Point(8, 232)
        Me.cmdBatCont1134.Name = "cmdBatCont1134"
        Me.cmdBatCont1134.Size = New System.Drawing.Size(389, 33)
        Me.cmdBatCont1134.TabIndex = 0
        Me.cmdBatCont1134.Text = "战团 Native 1.134 - 启用战场延续"
        Me.cmdBatCont1134.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(401, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(203, 107)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'btnBatCont1138
        '
        Me.btnBatCont1138.AutoSize = True
        Me.btnBatCont1138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBatCont1138.Location = New System.Drawing.Point(8, 123)
        Me.btnBatCont1138.Name = "btnBatCont1138"
        Me.btnBatCont1138.Size = New System.Drawing.Size(389, 33)
        Me.btnBatCont1138.TabIndex = 22
        Me.btnBatCont1138.Text = "火与剑 Native 1.138 - 1.139 - 启用战场延续"
        Me.btnBatCont1138.UseVisualStyleBackColor = True
        '
        'cmdBatCont1143
        '
        Me.cmdBatCont1143.AutoSize = True
        Me.cmdBatCont1143.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBatCont1143.Location = New System.Drawing.Point(8, 182)
        Me.cmdBatCont1143.Name = "cmdBatCont1143"
        Me.cmdBatCont1143.Size = New System.Drawing.Size(389, 33)
        Me.cmdBatCont1143.TabIndex = 23
        Me.cmdBatCont1143.Text = "战团 Native 1.143 - 启用战场延续"
        Me.cmdBatCont1143.UseVisualStyleBackColor = True
        '
        'ucBattlesContinue
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.cmdBatCont1143)
        Me.Controls.Add(Me.btnBatCont1138)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdBatCont1134)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdBatCont1113)
        Me.Controls.Add(Me.Label7)
        Me.Name = "ucBattlesContinue"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdBatCont1113 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdBatCont1134 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnBatCont1138 As System.Windows.Forms.Button
    Friend WithEvents cmdBatCont1143 As System.Windows.Forms.Button

End Class
End Namespace
