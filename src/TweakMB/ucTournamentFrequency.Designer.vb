Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTournamentFrequency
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucTournamentFrequency))
        Me.lblMoralePerLeadership = New System.Windows.Forms.Label
        Me.numChanceOfGettingTournament = New System.Windows.Forms.NumericUpDown
        Me.lblMoraleLostPerHero = New System.Windows.Forms.Label
        Me.numThresholdForAddingTournament = New System.Windows.Forms.NumericUpDown
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.numMinDays = New System.Windows.Forms.NumericUpDown
        Me.numMaxDays = New System.Windows.Forms.NumericUpDown
        CType(Me.numChanceOfGettingTournament, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numThresholdForAddingTournament, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMinDays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMaxDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblMoralePerLeadership
        '
        Me.lblMoralePerLeadership.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoralePerLeadership.Location = New System.Drawing.Point(83, 190)
        Me.lblMoralePerLeadership.Name = "lblMoralePerLeadership"
        Me.lblMoralePerLeadership.Size = New System.Drawing.Size(521, 37)
        Me.lblMoralePerLeadership.TabIndex = 16
        Me.lblMoralePerLeadership.Text = "Chance of each town getting a tournament when tournaments are being added (Defaul" & _
            "t is 30%)"
        '
        'numChanceOfGettingTournament
        '
        Me.numChanceOfGettingTournament.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numChanceOfGettingTournament.Location = New System.Drawing.Point(14, 190)
        Me.numChanceOfGettingTournament.Name = "numChanceOfGettingTournament"
        Me.numChanceOfGettingTournament.Size = New System.Drawing.Size(63, 23)
        Me.numChanceOfGettingTournament.TabIndex = 2
        '
        'lblMoraleLostPerHero
        '
        Me.lblMoraleLostPerHero.AutoSize = True
        Me.lblMoraleLostPerHero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMoraleLostPerHero.Location = New System.Drawing.Point(83, 153)
        Me.lblMoraleLostPerHero.Name = "lblMoraleLostPerHero"
        Me.lblMoraleLostPerHero.Size = New System.Drawing.Size(362, 16)
        Me.lblMoraleLostPerHero.TabIndex = 14
        Me.lblMoraleLostPerHero.Text = "Threshold for adding new tournaments (Default is 3)"
        '
        'numThresholdForAddingTournament
        '
        Me.numThresholdForAddingTournament.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numThresholdForAddingTournament.Location = New System.Drawing.Point(14, 151)
        Me.numThresholdForAddingTournament.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numThresholdForAddingTournament.Name = "numThresholdForAddingTournament"
        Me.numThresholdForAddingTournament.Size = New System.Drawing.Size(63, 23)
        Me.numThresholdForAddingTournament.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(3, 8)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(601, 126)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(155, 235)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(449, 51)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Minimum/Maximum number of days tournaments will be held (Default is 12-14).  Chan" & _
            "ges will only take effect for new tournaments."
        '
        'numMinDays
        '
        Me.numMinDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMinDays.Location = New System.Drawing.Point(14, 235)
        Me.numMinDays.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMinDays.Name = "numMinDays"
        Me.numMinDays.Size = New System.Drawing.Size(63, 23)
        Me.numMinDays.TabIndex = 3
        '
        'numMaxDays
        '
        Me.numMaxDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMaxDays.Location = New System.Drawing.Point(86, 235)
        Me.numMaxDays.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMaxDays.Name = "numMaxDays"
        Me.numMaxDays.Size = New System.Drawing.Size(63, 23)
        Me.numMaxDays.TabIndex = 4
        '
        'ucTournamentFrequency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numMaxDays)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numMinDays)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lblMoralePerLeadership)
        Me.Controls.Add(Me.numChanceOfGettingTournament)
        Me.Controls.Add(Me.lblMoraleLostPerHero)
        Me.Controls.Add(Me.numThresholdForAddingTournament)
        Me.Name = "ucTournamentFrequency"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numChanceOfGettingTournament, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numThresholdForAddingTournament, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMinDays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMaxDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblMoralePerLeadership As System.Windows.Forms.Label
    Friend WithEvents numChanceOfGettingTournament As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMoraleLostPerHero As System.Windows.Forms.Label
    Friend WithEvents numThresholdForAddingTournament As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numMinDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMaxDays As System.Windows.Forms.NumericUpDown

End Class
End Namespace
