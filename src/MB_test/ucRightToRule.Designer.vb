Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRightToRule
    Inherits System.Windows.Forms.UserControl

    'Das UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label3 = New System.Windows.Forms.Label
        Me.numCompanionReturnsWithLetter = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.numCompanionReturnsSpreadWord = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.numRecruitLord = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.numMakePeace = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.numResolveDisputeAborted = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.numGetMarried = New System.Windows.Forms.NumericUpDown
        CType(Me.numCompanionReturnsWithLetter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCompanionReturnsSpreadWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRecruitLord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMakePeace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numResolveDisputeAborted, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGetMarried, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(64, 110)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(526, 57)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "同伴带回的信中表示，各国领袖承认您的君主身分（默认：10）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "与首席大臣交谈＞派遣使者＞ ""以君主身份向各国表达善意"""
        '
        'numCompanionReturnsWithLetter
        '
        Me.numCompanionReturnsWithLetter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCompanionReturnsWithLetter.Location = New System.Drawing.Point(17, 110)
        Me.numCompanionReturnsWithLetter.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numCompanionReturnsWithLetter.Name = "numCompanionReturnsWithLetter"
        Me.numCompanionReturnsWithLetter.Size = New System.Drawing.Size(41, 23)
        Me.numCompanionReturnsWithLetter.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(64, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(496, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "同伴宣传您的主张并返回（默认：3）"
        '
        'numCompanionReturnsSpreadWord
        '
        Me.numCompanionReturnsSpreadWord.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCompanionReturnsSpreadWord.Location = New System.Drawing.Point(17, 72)
        Me.numCompanionReturnsSpreadWord.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numCompanionReturnsSpreadWord.Name = "numCompanionReturnsSpreadWord"
        Me.numCompanionReturnsSpreadWord.Size = New System.Drawing.Size(41, 23)
        Me.numCompanionReturnsSpreadWord.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(17, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(573, 33)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "在不同的事件中，这些数值表示，您（获得／失去）的统治权。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "最低统治权可以为 0。最大值为 99。"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(64, 175)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(446, 17)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "成功从他国招募领主（默认：5）"
        '
        'numRecruitLord
        '
        Me.numRecruitLord.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRecruitLord.Location = New System.Drawing.Point(17, 173)
        Me.numRecruitLord.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numRecruitLord.Name = "numRecruitLord"
        Me.numRecruitLord.Size = New System.Drawing.Size(41, 23)
        Me.numRecruitLord.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(64, 213)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(354, 17)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "与他国达成和平协议（默认：3）"
        '
        'numMakePeace
        '
        Me.numMakePeace.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMakePeace.Location = New System.Drawing.Point(17, 211)
        Me.numMakePeace.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numMakePeace.Name = "numMakePeace"
        Me.numMakePeace.Size = New System.Drawing.Size(41, 23)
        Me.numMakePeace.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(64, 249)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(526, 37)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = """解决争端"" 的任务，使之中止或期满 （默认：-2）"
        '
        'numResolveDisputeAborted
        '
        Me.numResolveDisputeAborted.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numResolveDisputeAborted.Location = New System.Drawing.Point(17, 249)
        Me.numResolveDisputeAborted.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numResolveDisputeAborted.Name = "numResolveDisputeAborted"
        Me.numResolveDisputeAborted.Size = New System.Drawing.Size(41, 23)
        Me.numResolveDisputeAborted.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(64, 300)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(203, 17)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "结婚（默认：15）"
        '
        'numGetMarried
        '
        Me.numGetMarried.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numGetMarried.Location = New System.Drawing.Point(17, 298)
        Me.numGetMarried.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.numGetMarried.Name = "numGetMarried"
        Me.numGetMarried.Size = New System.Drawing.Size(41, 23)
        Me.numGetMarried.TabIndex = 5
        '
        'ucRightToRule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numGetMarried)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numResolveDisputeAborted)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.numMakePeace)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.numRecruitLord)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.numCompanionReturnsWithLetter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numCompanionReturnsSpreadWord)
        Me.Name = "ucRightToRule"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numCompanionReturnsWithLetter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCompanionReturnsSpreadWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRecruitLord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMakePeace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numResolveDisputeAborted, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGetMarried, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents numCompanionReturnsWithLetter As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numCompanionReturnsSpreadWord As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numRecruitLord As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents numMakePeace As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numResolveDisputeAborted As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numGetMarried As System.Windows.Forms.NumericUpDown

End Class
End Namespace
