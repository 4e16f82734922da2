Namespace MB_test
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
        Me.grpQuestRepeat = New System.Windows.Forms.GroupBox
        Me.lblIntervalDeliverCattle = New System.Windows.Forms.Label
        Me.numIntervalDeliverCattle = New System.Windows.Forms.NumericUpDown
        Me.lblIntervalTrainVillagers = New System.Windows.Forms.Label
        Me.numIntervalTrainVillagers = New System.Windows.Forms.NumericUpDown
        Me.lblIntervalDeliverGrain = New System.Windows.Forms.Label
        Me.numIntervalDeliverGrain = New System.Windows.Forms.NumericUpDown
        Me.chkEldersRepeat = New System.Windows.Forms.CheckBox
        Me.chkAddMeetToMenu = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.grpQuestRepeat.SuspendLayout()
        CType(Me.numIntervalDeliverCattle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntervalTrainVillagers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntervalDeliverGrain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpQuestRepeat
        '
        Me.grpQuestRepeat.Controls.Add(Me.lblIntervalDeliverCattle)
        Me.grpQuestRepeat.Controls.Add(Me.numIntervalDeliverCattle)
        Me.grpQuestRepeat.Controls.Add(Me.lblIntervalTrainVillagers)
        Me.grpQuestRepeat.Controls.Add(Me.numIntervalTrainVillagers)
        Me.grpQuestRepeat.Controls.Add(Me.lblIntervalDeliverGrain)
        Me.grpQuestRepeat.Controls.Add(Me.numIntervalDeliverGrain)
        Me.grpQuestRepeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpQuestRepeat.ForeColor = System.Drawing.Color.Black
        Me.grpQuestRepeat.Location = New System.Drawing.Point(20, 77)
        Me.grpQuestRepeat.Name = "grpQuestRepeat"
        Me.grpQuestRepeat.Size = New System.Drawing.Size(314, 132)
        Me.grpQuestRepeat.TabIndex = 0
        Me.grpQuestRepeat.TabStop = False
        Me.grpQuestRepeat.Text = "任务重置间隔（天）"
        '
        'lblIntervalDeliverCattle
        '
        Me.lblIntervalDeliverCattle.AutoSize = True
        Me.lblIntervalDeliverCattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntervalDeliverCattle.Location = New System.Drawing.Point(75, 65)
        Me.lblIntervalDeliverCattle.Name = "lblIntervalDeliverCattle"
        Me.lblIntervalDeliverCattle.Size = New System.Drawing.Size(199, 16)
        Me.lblIntervalDeliverCattle.TabIndex = 12
        Me.lblIntervalDeliverCattle.Text = "收集牛群（默认：20）"
        '
        'numIntervalDeliverCattle
        '
        Me.numIntervalDeliverCattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIntervalDeliverCattle.Location = New System.Drawing.Point(6, 63)
        Me.numIntervalDeliverCattle.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIntervalDeliverCattle.Name = "numIntervalDeliverCattle"
        Me.numIntervalDeliverCattle.Size = New System.Drawing.Size(63, 23)
        Me.numIntervalDeliverCattle.TabIndex = 1
        '
        'lblIntervalTrainVillagers
        '
        Me.lblIntervalTrainVillagers.AutoSize = True
        Me.lblIntervalTrainVillagers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntervalTrainVillagers.Location = New System.Drawing.Point(75, 94)
        Me.lblIntervalTrainVillagers.Name = "lblIntervalTrainVillagers"
        Me.lblIntervalTrainVillagers.Size = New System.Drawing.Size(207, 16)
        Me.lblIntervalTrainVillagers.TabIndex = 6
        Me.lblIntervalTrainVillagers.Text = "训练村民（默认：40）"
        '
        'numIntervalTrainVillagers
        '
        Me.numIntervalTrainVillagers.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIntervalTrainVillagers.Location = New System.Drawing.Point(6, 92)
        Me.numIntervalTrainVillagers.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIntervalTrainVillagers.Name = "numIntervalTrainVillagers"
        Me.numIntervalTrainVillagers.Size = New System.Drawing.Size(63, 23)
        Me.numIntervalTrainVillagers.TabIndex = 2
        '
        'lblIntervalDeliverGrain
        '
        Me.lblIntervalDeliverGrain.AutoSize = True
        Me.lblIntervalDeliverGrain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntervalDeliverGrain.Location = New System.Drawing.Point(75, 36)
        Me.lblIntervalDeliverGrain.Name = "lblIntervalDeliverGrain"
        Me.lblIntervalDeliverGrain.Size = New System.Drawing.Size(196, 16)
        Me.lblIntervalDeliverGrain.TabIndex = 4
        Me.lblIntervalDeliverGrain.Text = "收集粮食（默认：20）"
        '
        'numIntervalDeliverGrain
        '
        Me.numIntervalDeliverGrain.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numIntervalDeliverGrain.Location = New System.Drawing.Point(6, 34)
        Me.numIntervalDeliverGrain.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numIntervalDeliverGrain.Name = "numIntervalDeliverGrain"
        Me.numIntervalDeliverGrain.Size = New System.Drawing.Size(63, 23)
        Me.numIntervalDeliverGrain.TabIndex = 0
        '
        'chkEldersRepeat
        '
        Me.chkEldersRepeat.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkEldersRepeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEldersRepeat.Location = New System.Drawing.Point(26, 233)
        Me.chkEldersRepeat.Name = "chkEldersRepeat"
        Me.chkEldersRepeat.Size = New System.Drawing.Size(562, 39)
        Me.chkEldersRepeat.TabIndex = 1
        Me.chkEldersRepeat.Text = "一旦玩家放弃任务，村长将再次提供新的任务（默认：放弃将不再提供任务）"
        Me.chkEldersRepeat.UseVisualStyleBackColor = True
        '
        'chkAddMeetToMenu
        '
        Me.chkAddMeetToMenu.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkAddMeetToMenu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAddMeetToMenu.Location = New System.Drawing.Point(26, 287)
        Me.chkAddMeetToMenu.Name = "chkAddMeetToMenu"
        Me.chkAddMeetToMenu.Size = New System.Drawing.Size(562, 39)
        Me.chkAddMeetToMenu.TabIndex = 2
        Me.chkAddMeetToMenu.Text = "新增 ""Meet with Village Elder"" 到对话选单（不必进入村庄，即可与村长交谈）"
        Me.chkAddMeetToMenu.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(23, 329)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(544, 59)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(17, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(573, 61)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = resources.GetString("Label12.Text")
        '
        'ucQuestsVillage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkAddMeetToMenu)
        Me.Controls.Add(Me.chkEldersRepeat)
        Me.Controls.Add(Me.grpQuestRepeat)
        Me.Name = "ucQuestsVillage"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.grpQuestRepeat.ResumeLayout(False)
        Me.grpQuestRepeat.PerformLayout()
        CType(Me.numIntervalDeliverCattle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntervalTrainVillagers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntervalDeliverGrain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpQuestRepeat As System.Windows.Forms.GroupBox
    Friend WithEvents lblIntervalDeliverCattle As System.Windows.Forms.Label
    Friend WithEvents numIntervalDeliverCattle As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblIntervalTrainVillagers As System.Windows.Forms.Label
    Friend WithEvents numIntervalTrainVillagers As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblIntervalDeliverGrain As System.Windows.Forms.Label
    Friend WithEvents numIntervalDeliverGrain As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkEldersRepeat As System.Windows.Forms.CheckBox
    Friend WithEvents chkAddMeetToMenu As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
End Namespace
