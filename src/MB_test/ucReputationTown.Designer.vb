Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReputationTown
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numBringPeaceDeclineMoney = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numBringPeaceAcceptMoney = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.numDeliverWineSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.numBuyDrinks = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numLootersSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numNightBanditsSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numTroublesomeBanditsSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numMoveCattleSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.numKidnappedGirlSuccess = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numEscortCaravanSuccess = New System.Windows.Forms.NumericUpDown()
        CType(Me.numBringPeaceDeclineMoney, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBringPeaceAcceptMoney, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDeliverWineSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBuyDrinks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLootersSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNightBanditsSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTroublesomeBanditsSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMoveCattleSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numKidnappedGirlSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numEscortCaravanSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(67, 339)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(282, 17)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "成功后，减少酬劳（默认：8）"
        '
        'numBringPeaceDeclineMoney
        '
        Me.numBringPeaceDeclineMoney.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBringPeaceDeclineMoney.Location = New System.Drawing.Point(20, 337)
        Me.numBringPeaceDeclineMoney.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBringPeaceDeclineMoney.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBringPeaceDeclineMoney.Name = "numBringPeaceDeclineMoney"
        Me.numBringPeaceDeclineMoney.Size = New System.Drawing.Size(41, 23)
        Me.numBringPeaceDeclineMoney.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(67, 310)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(278, 17)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "成功后，接受酬劳（默认：5）"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(16, 275)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(310, 20)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "为双方阵营带来和平"
        '
        'numBringPeaceAcceptMoney
        '
        Me.numBringPeaceAcceptMoney.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBringPeaceAcceptMoney.Location = New System.Drawing.Point(20, 308)
        Me.numBringPeaceAcceptMoney.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBringPeaceAcceptMoney.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBringPeaceAcceptMoney.Name = "numBringPeaceAcceptMoney"
        Me.numBringPeaceAcceptMoney.Size = New System.Drawing.Size(41, 23)
        Me.numBringPeaceAcceptMoney.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(67, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(264, 17)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "成功运送酒品（默认：1）"
        '
        'numDeliverWineSuccess
        '
        Me.numDeliverWineSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numDeliverWineSuccess.Location = New System.Drawing.Point(20, 23)
        Me.numDeliverWineSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numDeliverWineSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numDeliverWineSuccess.Name = "numDeliverWineSuccess"
        Me.numDeliverWineSuccess.Size = New System.Drawing.Size(41, 23)
        Me.numDeliverWineSuccess.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(67, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(326, 17)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "请酒馆所有人喝酒（默认：1）"
        '
        'numBuyDrinks
        '
        Me.numBuyDrinks.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBuyDrinks.Location = New System.Drawing.Point(20, 226)
        Me.numBuyDrinks.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numBuyDrinks.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numBuyDrinks.Name = "numBuyDrinks"
        Me.numBuyDrinks.Size = New System.Drawing.Size(41, 23)
        Me.numBuyDrinks.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(67, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(297, 17)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "成功解决匪徒（默认：5）"
        '
        'numLootersSuccess
        '
        Me.numLootersSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLootersSuccess.Location = New System.Drawing.Point(20, 81)
        Me.numLootersSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numLootersSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numLootersSuccess.Name = "numLootersSuccess"
        Me.numLootersSuccess.Size = New System.Drawing.Size(41, 23)
        Me.numLootersSuccess.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(67, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(341, 17)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "成功解决暗夜强盗（默认：1）"
        '
        'numNightBanditsSuccess
        '
        Me.numNightBanditsSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numNightBanditsSuccess.Location = New System.Drawing.Point(20, 52)
        Me.numNightBanditsSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numNightBanditsSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numNightBanditsSuccess.Name = "numNightBanditsSuccess"
        Me.numNightBanditsSuccess.Size = New System.Drawing.Size(41, 23)
        Me.numNightBanditsSuccess.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(67, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(328, 17)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "成功解决难对付的强盗（默认：2）"
        '
        'numTroublesomeBanditsSuccess
        '
        Me.numTroublesomeBanditsSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTroublesomeBanditsSuccess.Location = New System.Drawing.Point(20, 110)
        Me.numTroublesomeBanditsSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numTroublesomeBanditsSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numTroublesomeBanditsSuccess.Name = "numTroublesomeBanditsSuccess"
        Me.numTroublesomeBanditsSuccess.Size = New System.Drawing.Size(41, 23)
        Me.numTroublesomeBanditsSuccess.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(67, 141)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(297, 17)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "成功运送牛群（默认：3）"
        '
        'numMoveCattleSuccess
        '
        Me.numMoveCattleSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoveCattleSuccess.Location = New System.Drawing.Point(20, 139)
        Me.numMoveCattleSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numMoveCattleSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numMoveCattleSuccess.Name = "numMoveCattleSuccess"
        Me.numMoveCattleSuccess.Size = New System.Drawing.Size(41, 23)
        Me.numMoveCattleSuccess.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(67, 170)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(333, 17)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "成功带回被绑架的女孩（默认：2）"
        '
        'numKidnappedGirlSuccess
        '
        Me.numKidnappedGirlSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numKidnappedGirlSuccess.Location = New System.Drawing.Point(20, 168)
        Me.numKidnappedGirlSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numKidnappedGirlSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numKidnappedGirlSuccess.Name = "numKidnappedGirlSuccess"
        Me.numKidnappedGirlSuccess.Size = New System.Drawing.Size(41, 23)
        Me.numKidnappedGirlSuccess.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(67, 199)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(285, 17)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "成功护送商队（默认：1）"
        '
        'numEscortCaravanSuccess
        '
        Me.numEscortCaravanSuccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numEscortCaravanSuccess.Location = New System.Drawing.Point(20, 197)
        Me.numEscortCaravanSuccess.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numEscortCaravanSuccess.Minimum = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.numEscortCaravanSuccess.Name = "numEscortCaravanSuccess"
        Me.numEscortCaravanSuccess.Size = New System.Drawing.Size(41, 23)
        Me.numEscortCaravanSuccess.TabIndex = 6
        '
        'ucReputationTown
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.numEscortCaravanSuccess)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.numKidnappedGirlSuccess)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numMoveCattleSuccess)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.numTroublesomeBanditsSuccess)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numLootersSuccess)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numNightBanditsSuccess)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numBuyDrinks)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numDeliverWineSuccess)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numBringPeaceDeclineMoney)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numBringPeaceAcceptMoney)
        Me.Name = "ucReputationTown"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numBringPeaceDeclineMoney, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBringPeaceAcceptMoney, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDeliverWineSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBuyDrinks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLootersSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNightBanditsSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTroublesomeBanditsSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMoveCattleSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numKidnappedGirlSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numEscortCaravanSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numBringPeaceDeclineMoney As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numBringPeaceAcceptMoney As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numDeliverWineSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numBuyDrinks As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numLootersSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numNightBanditsSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents numTroublesomeBanditsSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numMoveCattleSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents numKidnappedGirlSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents numEscortCaravanSuccess As System.Windows.Forms.NumericUpDown

End Class
End Namespace
