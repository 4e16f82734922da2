Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucQuestsLady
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucQuestsLady))
        Me.grpQuestRepeat = New System.Windows.Forms.GroupBox
        Me.lblIntervalDeliverCattle = New System.Windows.Forms.Label
        Me.numDeliverMessageToPrisonerLord = New System.Windows.Forms.NumericUpDown
        Me.lblIntervalTrainVillagers = New System.Windows.Forms.Label
        Me.numDuelForLady = New System.Windows.Forms.NumericUpDown
        Me.lblIntervalDeliverGrain = New System.Windows.Forms.Label
        Me.numRescueLord = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.grpQuestRepeat.SuspendLayout()
        CType(Me.numDeliverMessageToPrisonerLord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDuelForLady, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRescueLord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpQuestRepeat
        '
        Me.grpQuestRepeat.Controls.Add(Me.lblIntervalDeliverCattle)
        Me.grpQuestRepeat.Controls.Add(Me.numDeliverMessageToPrisonerLord)
        Me.grpQuestRepeat.Controls.Add(Me.lblIntervalTrainVillagers)
        Me.grpQuestRepeat.Controls.Add(Me.numDuelForLady)
        Me.grpQuestRepeat.Controls.Add(Me.lblIntervalDeliverGrain)
        Me.grpQuestRepeat.Controls.Add(Me.numRescueLord)
        Me.grpQuestRepeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpQuestRepeat.ForeColor = System.Drawing.Color.Black
        Me.grpQuestRepeat.Location = New System.Drawing.Point(17, 78)
        Me.grpQuestRepeat.Name = "grpQuestRepeat"
        Me.grpQuestRepeat.Size = New System.Drawing.Size(410, 132)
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
        Me.lblIntervalDeliverCattle.Size = New System.Drawing.Size(334, 16)
        Me.lblIntervalDeliverCattle.TabIndex = 12
        Me.lblIntervalDeliverCattle.Text = "送信给被俘领主（默认：30）"
        '
        'numDeliverMessageToPrisonerLord
        '
        Me.numDeliverMessageToPrisonerLord.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverMessageToPrisonerLord.Location = New System.Drawing.Point(6, 63)
        Me.numDeliverMessageToPrisonerLord.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDeliverMessageToPrisonerLord.Name = "numDeliverMessageToPrisonerLord"
        Me.numDeliverMessageToPrisonerLord.Size = New System.Drawing.Size(63, 23)
        Me.numDeliverMessageToPrisonerLord.TabIndex = 1
        '
        'lblIntervalTrainVillagers
        '
        Me.lblIntervalTrainVillagers.AutoSize = True
        Me.lblIntervalTrainVillagers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntervalTrainVillagers.Location = New System.Drawing.Point(75, 94)
        Me.lblIntervalTrainVillagers.Name = "lblIntervalTrainVillagers"
        Me.lblIntervalTrainVillagers.Size = New System.Drawing.Size(195, 16)
        Me.lblIntervalTrainVillagers.TabIndex = 6
        Me.lblIntervalTrainVillagers.Text = "为女士决斗（默认：50）"
        '
        'numDuelForLady
        '
        Me.numDuelForLady.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDuelForLady.Location = New System.Drawing.Point(6, 92)
        Me.numDuelForLady.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numDuelForLady.Name = "numDuelForLady"
        Me.numDuelForLady.Size = New System.Drawing.Size(63, 23)
        Me.numDuelForLady.TabIndex = 2
        '
        'lblIntervalDeliverGrain
        '
        Me.lblIntervalDeliverGrain.AutoSize = True
        Me.lblIntervalDeliverGrain.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIntervalDeliverGrain.Location = New System.Drawing.Point(75, 36)
        Me.lblIntervalDeliverGrain.Name = "lblIntervalDeliverGrain"
        Me.lblIntervalDeliverGrain.Size = New System.Drawing.Size(191, 16)
        Me.lblIntervalDeliverGrain.TabIndex = 4
        Me.lblIntervalDeliverGrain.Text = "营救领主（默认：73）"
        '
        'numRescueLord
        '
        Me.numRescueLord.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRescueLord.Location = New System.Drawing.Point(6, 34)
        Me.numRescueLord.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRescueLord.Name = "numRescueLord"
        Me.numRescueLord.Size = New System.Drawing.Size(63, 23)
        Me.numRescueLord.TabIndex = 0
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
        'ucQuestsLady
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.grpQuestRepeat)
        Me.Name = "ucQuestsLady"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.grpQuestRepeat.ResumeLayout(False)
        Me.grpQuestRepeat.PerformLayout()
        CType(Me.numDeliverMessageToPrisonerLord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDuelForLady, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRescueLord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpQuestRepeat As System.Windows.Forms.GroupBox
    Friend WithEvents lblIntervalDeliverCattle As System.Windows.Forms.Label
    Friend WithEvents numDeliverMessageToPrisonerLord As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblIntervalTrainVillagers As System.Windows.Forms.Label
    Friend WithEvents numDuelForLady As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblIntervalDeliverGrain As System.Windows.Forms.Label
    Friend WithEvents numRescueLord As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
End Namespace
