Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEnemyLordEscapeCaptureRates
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
        Me.grpEscapeRate = New System.Windows.Forms.GroupBox
        Me.lblLordEscapeTownWithTowerRate = New System.Windows.Forms.Label
        Me.numLordEscapeTownWithTowerRate = New System.Windows.Forms.NumericUpDown
        Me.lblLordEscapeTownNoTowerRate = New System.Windows.Forms.Label
        Me.numLordEscapeTownNoTowerRate = New System.Windows.Forms.NumericUpDown
        Me.lblLordEscapePartyRate = New System.Windows.Forms.Label
        Me.numLordEscapePartyRate = New System.Windows.Forms.NumericUpDown
        Me.lblCheckInterval = New System.Windows.Forms.Label
        Me.numCheckInterval = New System.Windows.Forms.NumericUpDown
        Me.grpCaptureRate = New System.Windows.Forms.GroupBox
        Me.lblLordEscapeRateAfterBattle = New System.Windows.Forms.Label
        Me.numLordEscapeRateAfterBattle = New System.Windows.Forms.NumericUpDown
        Me.grpEscapeRate.SuspendLayout()
        CType(Me.numLordEscapeTownWithTowerRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLordEscapeTownNoTowerRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLordEscapePartyRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCheckInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCaptureRate.SuspendLayout()
        CType(Me.numLordEscapeRateAfterBattle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpEscapeRate
        '
        Me.grpEscapeRate.Controls.Add(Me.lblLordEscapeTownWithTowerRate)
        Me.grpEscapeRate.Controls.Add(Me.numLordEscapeTownWithTowerRate)
        Me.grpEscapeRate.Controls.Add(Me.lblLordEscapeTownNoTowerRate)
        Me.grpEscapeRate.Controls.Add(Me.numLordEscapeTownNoTowerRate)
        Me.grpEscapeRate.Controls.Add(Me.lblLordEscapePartyRate)
        Me.grpEscapeRate.Controls.Add(Me.numLordEscapePartyRate)
        Me.grpEscapeRate.Controls.Add(Me.lblCheckInterval)
        Me.grpEscapeRate.Controls.Add(Me.numCheckInterval)
        Me.grpEscapeRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpEscapeRate.ForeColor = System.Drawing.Color.Black
        Me.grpEscapeRate.Location = New System.Drawing.Point(20, 125)
        Me.grpEscapeRate.Name = "grpEscapeRate"
        Me.grpEscapeRate.Size = New System.Drawing.Size(561, 180)
        Me.grpEscapeRate.TabIndex = 1
        Me.grpEscapeRate.TabStop = False
        Me.grpEscapeRate.Text = "Enemy Lord Escape Rates"
        '
        'lblLordEscapeTownWithTowerRate
        '
        Me.lblLordEscapeTownWithTowerRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLordEscapeTownWithTowerRate.Location = New System.Drawing.Point(75, 136)
        Me.lblLordEscapeTownWithTowerRate.Name = "lblLordEscapeTownWithTowerRate"
        Me.lblLordEscapeTownWithTowerRate.Size = New System.Drawing.Size(484, 34)
        Me.lblLordEscapeTownWithTowerRate.TabIndex = 16
        Me.lblLordEscapeTownWithTowerRate.Text = "Percent chance of a lord escaping from a town or castle with a prison tower (Defa" & _
            "ult is 5%)"
        '
        'numLordEscapeTownWithTowerRate
        '
        Me.numLordEscapeTownWithTowerRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLordEscapeTownWithTowerRate.Location = New System.Drawing.Point(6, 134)
        Me.numLordEscapeTownWithTowerRate.Name = "numLordEscapeTownWithTowerRate"
        Me.numLordEscapeTownWithTowerRate.Size = New System.Drawing.Size(63, 23)
        Me.numLordEscapeTownWithTowerRate.TabIndex = 3
        '
        'lblLordEscapeTownNoTowerRate
        '
        Me.lblLordEscapeTownNoTowerRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLordEscapeTownNoTowerRate.Location = New System.Drawing.Point(75, 93)
        Me.lblLordEscapeTownNoTowerRate.Name = "lblLordEscapeTownNoTowerRate"
        Me.lblLordEscapeTownNoTowerRate.Size = New System.Drawing.Size(484, 34)
        Me.lblLordEscapeTownNoTowerRate.TabIndex = 14
        Me.lblLordEscapeTownNoTowerRate.Text = "Percent chance of a lord escaping from a town or castle with no prison tower (Def" & _
            "ault is 30%)"
        '
        'numLordEscapeTownNoTowerRate
        '
        Me.numLordEscapeTownNoTowerRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLordEscapeTownNoTowerRate.Location = New System.Drawing.Point(6, 93)
        Me.numLordEscapeTownNoTowerRate.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.numLordEscapeTownNoTowerRate.Name = "numLordEscapeTownNoTowerRate"
        Me.numLordEscapeTownNoTowerRate.Size = New System.Drawing.Size(63, 23)
        Me.numLordEscapeTownNoTowerRate.TabIndex = 2
        '
        'lblLordEscapePartyRate
        '
        Me.lblLordEscapePartyRate.AutoSize = True
        Me.lblLordEscapePartyRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLordEscapePartyRate.Location = New System.Drawing.Point(75, 65)
        Me.lblLordEscapePartyRate.Name = "lblLordEscapePartyRate"
        Me.lblLordEscapePartyRate.Size = New System.Drawing.Size(484, 16)
        Me.lblLordEscapePartyRate.TabIndex = 12
        Me.lblLordEscapePartyRate.Text = "Percent chance of a lord escaping while in your party (Default is 50%)"
        '
        'numLordEscapePartyRate
        '
        Me.numLordEscapePartyRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLordEscapePartyRate.Location = New System.Drawing.Point(6, 63)
        Me.numLordEscapePartyRate.Name = "numLordEscapePartyRate"
        Me.numLordEscapePartyRate.Size = New System.Drawing.Size(63, 23)
        Me.numLordEscapePartyRate.TabIndex = 1
        '
        'lblCheckInterval
        '
        Me.lblCheckInterval.AutoSize = True
        Me.lblCheckInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheckInterval.Location = New System.Drawing.Point(75, 36)
        Me.lblCheckInterval.Name = "lblCheckInterval"
        Me.lblCheckInterval.Size = New System.Drawing.Size(435, 16)
        Me.lblCheckInterval.TabIndex = 4
        Me.lblCheckInterval.Text = "How often a lord will attempt to escape, in hours (Default is 48)"
        '
        'numCheckInterval
        '
        Me.numCheckInterval.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCheckInterval.Location = New System.Drawing.Point(6, 34)
        Me.numCheckInterval.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numCheckInterval.Name = "numCheckInterval"
        Me.numCheckInterval.Size = New System.Drawing.Size(63, 23)
        Me.numCheckInterval.TabIndex = 0
        '
        'grpCaptureRate
        '
        Me.grpCaptureRate.Controls.Add(Me.lblLordEscapeRateAfterBattle)
        Me.grpCaptureRate.Controls.Add(Me.numLordEscapeRateAfterBattle)
        Me.grpCaptureRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCaptureRate.ForeColor = System.Drawing.Color.Black
        Me.grpCaptureRate.Location = New System.Drawing.Point(20, 23)
        Me.grpCaptureRate.Name = "grpCaptureRate"
        Me.grpCaptureRate.Size = New System.Drawing.Size(561, 74)
        Me.grpCaptureRate.TabIndex = 0
        Me.grpCaptureRate.TabStop = False
        Me.grpCaptureRate.Text = "Enemy Lord Capture Rates"
        '
        'lblLordEscapeRateAfterBattle
        '
        Me.lblLordEscapeRateAfterBattle.AutoSize = True
        Me.lblLordEscapeRateAfterBattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLordEscapeRateAfterBattle.Location = New System.Drawing.Point(75, 36)
        Me.lblLordEscapeRateAfterBattle.Name = "lblLordEscapeRateAfterBattle"
        Me.lblLordEscapeRateAfterBattle.Size = New System.Drawing.Size(447, 16)
        Me.lblLordEscapeRateAfterBattle.TabIndex = 4
        Me.lblLordEscapeRateAfterBattle.Text = "Percent chance of a lord escaping after a battle (Default is 70%)"
        '
        'numLordEscapeRateAfterBattle
        '
        Me.numLordEscapeRateAfterBattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLordEscapeRateAfterBattle.Location = New System.Drawing.Point(6, 34)
        Me.numLordEscapeRateAfterBattle.Name = "numLordEscapeRateAfterBattle"
        Me.numLordEscapeRateAfterBattle.Size = New System.Drawing.Size(63, 23)
        Me.numLordEscapeRateAfterBattle.TabIndex = 0
        '
        'ucEnemyLordEscapeCaptureRates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.grpEscapeRate)
        Me.Controls.Add(Me.grpCaptureRate)
        Me.Name = "ucEnemyLordEscapeCaptureRates"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.grpEscapeRate.ResumeLayout(False)
        Me.grpEscapeRate.PerformLayout()
        CType(Me.numLordEscapeTownWithTowerRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLordEscapeTownNoTowerRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLordEscapePartyRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCheckInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCaptureRate.ResumeLayout(False)
        Me.grpCaptureRate.PerformLayout()
        CType(Me.numLordEscapeRateAfterBattle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpEscapeRate As System.Windows.Forms.GroupBox
    Friend WithEvents lblLordEscapePartyRate As System.Windows.Forms.Label
    Friend WithEvents numLordEscapePartyRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblCheckInterval As System.Windows.Forms.Label
    Friend WithEvents numCheckInterval As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpCaptureRate As System.Windows.Forms.GroupBox
    Friend WithEvents lblLordEscapeRateAfterBattle As System.Windows.Forms.Label
    Friend WithEvents numLordEscapeRateAfterBattle As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLordEscapeTownWithTowerRate As System.Windows.Forms.Label
    Friend WithEvents numLordEscapeTownWithTowerRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblLordEscapeTownNoTowerRate As System.Windows.Forms.Label
    Friend WithEvents numLordEscapeTownNoTowerRate As System.Windows.Forms.NumericUpDown

End Class
End Namespace
