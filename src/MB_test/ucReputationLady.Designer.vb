Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReputationLady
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.numDuelReject = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.numDuelAccept = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.numRescueLordSuccess = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.numEscortLadySuccess = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.numDuelFailed = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.numDuelSuccess = New System.Windows.Forms.NumericUpDown
        CType(Me.numDuelReject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDuelAccept, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRescueLordSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEscortLadySuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDuelFailed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDuelSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(67, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(205, 17)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "拒绝任务（默认：-1）"
        '
        'numDuelReject
        '
        Me.numDuelReject.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDuelReject.Location = New System.Drawing.Point(20, 170)
        Me.numDuelReject.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDuelReject.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDuelReject.Name = "numDuelReject"
        Me.numDuelReject.Size = New System.Drawing.Size(41, 23)
        Me.numDuelReject.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(67, 143)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 17)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "接受任务（默认：3）"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(16, 106)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "为女士决斗"
        '
        'numDuelAccept
        '
        Me.numDuelAccept.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDuelAccept.Location = New System.Drawing.Point(20, 141)
        Me.numDuelAccept.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDuelAccept.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDuelAccept.Name = "numDuelAccept"
        Me.numDuelAccept.Size = New System.Drawing.Size(41, 23)
        Me.numDuelAccept.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(67, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(263, 17)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "成功营救领主（默认：8）"
        '
        'numRescueLordSuccess
        '
        Me.numRescueLordSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRescueLordSuccess.Location = New System.Drawing.Point(20, 52)
        Me.numRescueLordSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numRescueLordSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numRescueLordSuccess.Name = "numRescueLordSuccess"
        Me.numRescueLordSuccess.Size = New System.Drawing.Size(41, 23)
        Me.numRescueLordSuccess.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(67, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(257, 17)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "成功护送女士（默认：2）"
        '
        'numEscortLadySuccess
        '
        Me.numEscortLadySuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numEscortLadySuccess.Location = New System.Drawing.Point(20, 23)
        Me.numEscortLadySuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numEscortLadySuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numEscortLadySuccess.Name = "numEscortLadySuccess"
        Me.numEscortLadySuccess.Size = New System.Drawing.Size(41, 23)
        Me.numEscortLadySuccess.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(67, 230)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 17)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "任务失败（默认：6）"
        '
        'numDuelFailed
        '
        Me.numDuelFailed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDuelFailed.Location = New System.Drawing.Point(20, 228)
        Me.numDuelFailed.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDuelFailed.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDuelFailed.Name = "numDuelFailed"
        Me.numDuelFailed.Size = New System.Drawing.Size(41, 23)
        Me.numDuelFailed.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(67, 201)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(286, 17)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "完成任务（默认：10）"
        '
        'numDuelSuccess
        '
        Me.numDuelSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDuelSuccess.Location = New System.Drawing.Point(20, 199)
        Me.numDuelSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDuelSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDuelSuccess.Name = "numDuelSuccess"
        Me.numDuelSuccess.Size = New System.Drawing.Size(41, 23)
        Me.numDuelSuccess.TabIndex = 4
        '
        'ucReputationLady
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numDuelFailed)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numDuelSuccess)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numRescueLordSuccess)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numEscortLadySuccess)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numDuelReject)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numDuelAccept)
        Me.Name = "ucReputationLady"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numDuelReject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDuelAccept, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRescueLordSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEscortLadySuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDuelFailed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDuelSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numDuelReject As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numDuelAccept As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numRescueLordSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numEscortLadySuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numDuelFailed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numDuelSuccess As System.Windows.Forms.NumericUpDown

End Class
End Namespace
