Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReputationVillage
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
        Me.numDeliverGrainAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numDeliverGrainSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numDeliverCattleSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numDeliverCattleAccept = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numTrainPeasantsAccept = New System.Windows.Forms.NumericUpDown()
        CType(Me.numDeliverGrainAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverGrainSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverCattleSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverCattleAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTrainPeasantsAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numDeliverGrainAccept
        '
        Me.numDeliverGrainAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverGrainAccept.Location = New System.Drawing.Point(24, 55)
        Me.numDeliverGrainAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverGrainAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverGrainAccept.Name = "numDeliverGrainAccept"
        Me.numDeliverGrainAccept.Size = New System.Drawing.Size(41, 23)
        Me.numDeliverGrainAccept.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(20, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 20)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "收集粮食"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(71, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "接受任务（默认：5）"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(71, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(277, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "完成任务（默认：5）"
        '
        'numDeliverGrainSuccess
        '
        Me.numDeliverGrainSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverGrainSuccess.Location = New System.Drawing.Point(24, 84)
        Me.numDeliverGrainSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverGrainSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverGrainSuccess.Name = "numDeliverGrainSuccess"
        Me.numDeliverGrainSuccess.Size = New System.Drawing.Size(41, 23)
        Me.numDeliverGrainSuccess.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(71, 197)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(277, 17)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "完成任务（默认：5）"
        '
        'numDeliverCattleSuccess
        '
        Me.numDeliverCattleSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverCattleSuccess.Location = New System.Drawing.Point(24, 195)
        Me.numDeliverCattleSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverCattleSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverCattleSuccess.Name = "numDeliverCattleSuccess"
        Me.numDeliverCattleSuccess.Size = New System.Drawing.Size(41, 23)
        Me.numDeliverCattleSuccess.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(71, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(202, 17)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "接受任务（默认：3）"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(20, 134)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 20)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "收集牛群"
        '
        'numDeliverCattleAccept
        '
        Me.numDeliverCattleAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverCattleAccept.Location = New System.Drawing.Point(24, 166)
        Me.numDeliverCattleAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverCattleAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverCattleAccept.Name = "numDeliverCattleAccept"
        Me.numDeliverCattleAccept.Size = New System.Drawing.Size(41, 23)
        Me.numDeliverCattleAccept.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(71, 279)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(202, 17)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "接受任务（默认：3）"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(20, 245)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 20)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "训练村民"
        '
        'numTrainPeasantsAccept
        '
        Me.numTrainPeasantsAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTrainPeasantsAccept.Location = New System.Drawing.Point(24, 277)
        Me.numTrainPeasantsAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numTrainPeasantsAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numTrainPeasantsAccept.Name = "numTrainPeasantsAccept"
        Me.numTrainPeasantsAccept.Size = New System.Drawing.Size(41, 23)
        Me.numTrainPeasantsAccept.TabIndex = 4
        '
        'ucReputationVillage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numTrainPeasantsAccept)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numDeliverCattleSuccess)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numDeliverCattleAccept)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numDeliverGrainSuccess)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numDeliverGrainAccept)
        Me.Name = "ucReputationVillage"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numDeliverGrainAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverGrainSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverCattleSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverCattleAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTrainPeasantsAccept, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numDeliverGrainAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numDeliverGrainSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numDeliverCattleSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numDeliverCattleAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numTrainPeasantsAccept As System.Windows.Forms.NumericUpDown

End Class
End Namespace
