Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPartySize
    Inherits System.Windows.Forms.UserControl

    'UserControl は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPartySize))
        Me.lblMoralePerLeadership = New System.Windows.Forms.Label()
        Me.numMoralePerLeadershipKing = New System.Windows.Forms.NumericUpDown()
        Me.lblMoraleLostPerHero = New System.Windows.Forms.Label()
        Me.numMoraleLostPerHero = New System.Windows.Forms.NumericUpDown()
        Me.lblPayTroopsTimer = New System.Windows.Forms.Label()
        Me.numPayTroopsTimer = New System.Windows.Forms.NumericUpDown()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.numBasePartySize = New System.Windows.Forms.NumericUpDown()
        Me.lblBasePartySize = New System.Windows.Forms.Label()
        Me.numRenownPerTroop = New System.Windows.Forms.NumericUpDown()
        Me.lblRenownPerTroop = New System.Windows.Forms.Label()
        Me.numSizePerLeadership = New System.Windows.Forms.NumericUpDown()
        Me.lblSizePerLeadership = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.numMoralePerLeadershipNotKing = New System.Windows.Forms.NumericUpDown()
        CType(Me.numMoralePerLeadershipKing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMoraleLostPerHero, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPayTroopsTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBasePartySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRenownPerTroop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSizePerLeadership, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMoralePerLeadershipNotKing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMoralePerLeadership
        '
        Me.lblMoralePerLeadership.AutoSize = True
        Me.lblMoralePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoralePerLeadership.Location = New System.Drawing.Point(95, 205)
        Me.lblMoralePerLeadership.Name = "lblMoralePerLeadership"
        Me.lblMoralePerLeadership.Size = New System.Drawing.Size(463, 13)
        Me.lblMoralePerLeadership.TabIndex = 12
        Me.lblMoralePerLeadership.Text = "当您是国王时，每点统御增加多少士气（默认：15）"
        '
        'numMoralePerLeadershipKing
        '
        Me.numMoralePerLeadershipKing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoralePerLeadershipKing.Location = New System.Drawing.Point(26, 203)
        Me.numMoralePerLeadershipKing.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMoralePerLeadershipKing.Name = "numMoralePerLeadershipKing"
        Me.numMoralePerLeadershipKing.Size = New System.Drawing.Size(63, 20)
        Me.numMoralePerLeadershipKing.TabIndex = 4
        '
        'lblMoraleLostPerHero
        '
        Me.lblMoraleLostPerHero.AutoSize = True
        Me.lblMoraleLostPerHero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoraleLostPerHero.Location = New System.Drawing.Point(95, 176)
        Me.lblMoraleLostPerHero.Name = "lblMoraleLostPerHero"
        Me.lblMoraleLostPerHero.Size = New System.Drawing.Size(300, 13)
        Me.lblMoraleLostPerHero.TabIndex = 4
        Me.lblMoraleLostPerHero.Text = "玩家部队里的英雄，损失多少士气（默认：1）"
        '
        'numMoraleLostPerHero
        '
        Me.numMoraleLostPerHero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoraleLostPerHero.Location = New System.Drawing.Point(26, 174)
        Me.numMoraleLostPerHero.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMoraleLostPerHero.Name = "numMoraleLostPerHero"
        Me.numMoraleLostPerHero.Size = New System.Drawing.Size(63, 20)
        Me.numMoraleLostPerHero.TabIndex = 3
        '
        'lblPayTroopsTimer
        '
        Me.lblPayTroopsTimer.AutoSize = True
        Me.lblPayTroopsTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayTroopsTimer.Location = New System.Drawing.Point(95, 354)
        Me.lblPayTroopsTimer.Name = "lblPayTroopsTimer"
        Me.lblPayTroopsTimer.Size = New System.Drawing.Size(322, 13)
        Me.lblPayTroopsTimer.TabIndex = 14
        Me.lblPayTroopsTimer.Text = "小时后，支付一次部队薪资（默认：168）"
        '
        'numPayTroopsTimer
        '
        Me.numPayTroopsTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numPayTroopsTimer.Location = New System.Drawing.Point(26, 352)
        Me.numPayTroopsTimer.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numPayTroopsTimer.Name = "numPayTroopsTimer"
        Me.numPayTroopsTimer.Size = New System.Drawing.Size(63, 20)
        Me.numPayTroopsTimer.TabIndex = 7
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 268)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(601, 75)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'numBasePartySize
        '
        Me.numBasePartySize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBasePartySize.Location = New System.Drawing.Point(26, 46)
        Me.numBasePartySize.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBasePartySize.Name = "numBasePartySize"
        Me.numBasePartySize.Size = New System.Drawing.Size(63, 20)
        Me.numBasePartySize.TabIndex = 0
        '
        'lblBasePartySize
        '
        Me.lblBasePartySize.AutoSize = True
        Me.lblBasePartySize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasePartySize.Location = New System.Drawing.Point(95, 48)
        Me.lblBasePartySize.Name = "lblBasePartySize"
        Me.lblBasePartySize.Size = New System.Drawing.Size(177, 13)
        Me.lblBasePartySize.TabIndex = 4
        Me.lblBasePartySize.Text = "基本部队规模（默认：30）"
        '
        'numRenownPerTroop
        '
        Me.numRenownPerTroop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRenownPerTroop.Location = New System.Drawing.Point(26, 104)
        Me.numRenownPerTroop.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRenownPerTroop.Name = "numRenownPerTroop"
        Me.numRenownPerTroop.Size = New System.Drawing.Size(63, 20)
        Me.numRenownPerTroop.TabIndex = 2
        '
        'lblRenownPerTroop
        '
        Me.lblRenownPerTroop.AutoSize = True
        Me.lblRenownPerTroop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRenownPerTroop.Location = New System.Drawing.Point(95, 106)
        Me.lblRenownPerTroop.Name = "lblRenownPerTroop"
        Me.lblRenownPerTroop.Size = New System.Drawing.Size(362, 13)
        Me.lblRenownPerTroop.TabIndex = 6
        Me.lblRenownPerTroop.Text = "每增加１规模上限，所需要的声望（默认：25）"
        '
        'numSizePerLeadership
        '
        Me.numSizePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSizePerLeadership.Location = New System.Drawing.Point(26, 75)
        Me.numSizePerLeadership.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numSizePerLeadership.Name = "numSizePerLeadership"
        Me.numSizePerLeadership.Size = New System.Drawing.Size(63, 20)
        Me.numSizePerLeadership.TabIndex = 1
        '
        'lblSizePerLeadership
        '
        Me.lblSizePerLeadership.AutoSize = True
        Me.lblSizePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSizePerLeadership.Location = New System.Drawing.Point(95, 77)
        Me.lblSizePerLeadership.Name = "lblSizePerLeadership"
        Me.lblSizePerLeadership.Size = New System.Drawing.Size(391, 13)
        Me.lblSizePerLeadership.TabIndex = 12
        Me.lblSizePerLeadership.Text = "每点统御增加的部队规模（默认：5）"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(520, 22)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "部队规模"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(16, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(520, 22)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "部队士气"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(95, 233)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(485, 13)
        Me.Label3.TabIndex = 67
        Me.Label3.Text = "当您是国王时，每点统御增加多少士气（默认：12）"
        '
        'numMoralePerLeadershipNotKing
        '
        Me.numMoralePerLeadershipNotKing.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMoralePerLeadershipNotKing.Location = New System.Drawing.Point(26, 231)
        Me.numMoralePerLeadershipNotKing.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMoralePerLeadershipNotKing.Name = "numMoralePerLeadershipNotKing"
        Me.numMoralePerLeadershipNotKing.Size = New System.Drawing.Size(63, 20)
        Me.numMoralePerLeadershipNotKing.TabIndex = 5
        '
        'ucPartySize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numMoralePerLeadershipNotKing)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSizePerLeadership)
        Me.Controls.Add(Me.lblMoralePerLeadership)
        Me.Controls.Add(Me.numSizePerLeadership)
        Me.Controls.Add(Me.lblRenownPerTroop)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.numRenownPerTroop)
        Me.Controls.Add(Me.numMoralePerLeadershipKing)
        Me.Controls.Add(Me.lblBasePartySize)
        Me.Controls.Add(Me.numBasePartySize)
        Me.Controls.Add(Me.lblMoraleLostPerHero)
        Me.Controls.Add(Me.lblPayTroopsTimer)
        Me.Controls.Add(Me.numMoraleLostPerHero)
        Me.Controls.Add(Me.numPayTroopsTimer)
        Me.Name = "ucPartySize"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numMoralePerLeadershipKing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMoraleLostPerHero, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPayTroopsTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBasePartySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRenownPerTroop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSizePerLeadership, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMoralePerLeadershipNotKing, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMoralePerLeadership As System.Windows.Forms.Label
    Friend WithEvents numMoralePerLeadershipKing As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMoraleLostPerHero As System.Windows.Forms.Label
    Friend WithEvents numMoraleLostPerHero As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPayTroopsTimer As System.Windows.Forms.Label
    Friend WithEvents numPayTroopsTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents numBasePartySize As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblBasePartySize As System.Windows.Forms.Label
    Friend WithEvents numRenownPerTroop As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRenownPerTroop As System.Windows.Forms.Label
    Friend WithEvents numSizePerLeadership As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSizePerLeadership As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numMoralePerLeadershipNotKing As System.Windows.Forms.NumericUpDown
End Class
End Namespace
