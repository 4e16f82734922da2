Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFoodConsumption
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
        Me.grpFoodConsumption = New System.Windows.Forms.GroupBox
        Me.lblTroopsFed = New System.Windows.Forms.Label
        Me.numTroopsFed = New System.Windows.Forms.NumericUpDown
        Me.lblFoodInterval = New System.Windows.Forms.Label
        Me.numFoodInterval = New System.Windows.Forms.NumericUpDown
        Me.grpFoodConsumption.SuspendLayout()
        CType(Me.numTroopsFed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFoodInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpFoodConsumption
        '
        Me.grpFoodConsumption.Controls.Add(Me.lblTroopsFed)
        Me.grpFoodConsumption.Controls.Add(Me.numTroopsFed)
        Me.grpFoodConsumption.Controls.Add(Me.lblFoodInterval)
        Me.grpFoodConsumption.Controls.Add(Me.numFoodInterval)
        Me.grpFoodConsumption.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFoodConsumption.ForeColor = System.Drawing.Color.Black
        Me.grpFoodConsumption.Location = New System.Drawing.Point(20, 23)
        Me.grpFoodConsumption.Name = "grpFoodConsumption"
        Me.grpFoodConsumption.Size = New System.Drawing.Size(551, 101)
        Me.grpFoodConsumption.TabIndex = 0
        Me.grpFoodConsumption.TabStop = False
        Me.grpFoodConsumption.Text = "食物消耗"
        '
        'lblTroopsFed
        '
        Me.lblTroopsFed.AutoSize = True
        Me.lblTroopsFed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTroopsFed.Location = New System.Drawing.Point(75, 65)
        Me.lblTroopsFed.Name = "lblTroopsFed"
        Me.lblTroopsFed.Size = New System.Drawing.Size(357, 16)
        Me.lblTroopsFed.TabIndex = 12
        Me.lblTroopsFed.Text = "个人，消耗１单位食物 （默认：3）"
        '
        'numTroopsFed
        '
        Me.numTroopsFed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTroopsFed.Location = New System.Drawing.Point(6, 63)
        Me.numTroopsFed.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numTroopsFed.Name = "numTroopsFed"
        Me.numTroopsFed.Size = New System.Drawing.Size(63, 23)
        Me.numTroopsFed.TabIndex = 1
        '
        'lblFoodInterval
        '
        Me.lblFoodInterval.AutoSize = True
        Me.lblFoodInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoodInterval.Location = New System.Drawing.Point(75, 36)
        Me.lblFoodInterval.Name = "lblFoodInterval"
        Me.lblFoodInterval.Size = New System.Drawing.Size(344, 16)
        Me.lblFoodInterval.TabIndex = 4
        Me.lblFoodInterval.Text = "小时后，部队吃１次食物（默认：14）"
        '
        'numFoodInterval
        '
        Me.numFoodInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFoodInterval.Location = New System.Drawing.Point(6, 34)
        Me.numFoodInterval.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numFoodInterval.Name = "numFoodInterval"
        Me.numFoodInterval.Size = New System.Drawing.Size(63, 23)
        Me.numFoodInterval.TabIndex = 0
        '
        'ucFoodConsumption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.grpFoodConsumption)
        Me.Name = "ucFoodConsumption"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.grpFoodConsumption.ResumeLayout(False)
        Me.grpFoodConsumption.PerformLayout()
        CType(Me.numTroopsFed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFoodInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpFoodConsumption As System.Windows.Forms.GroupBox
    Friend WithEvents lblTroopsFed As System.Windows.Forms.Label
    Friend WithEvents numTroopsFed As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblFoodInterval As System.Windows.Forms.Label
    Friend WithEvents numFoodInterval As System.Windows.Forms.NumericUpDown

End Class
End Namespace
