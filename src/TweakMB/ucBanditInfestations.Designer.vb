Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBanditInfestations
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucBanditInfestations))
        Me.lblLordEscapeRateAfterBattle = New System.Windows.Forms.Label()
        Me.numChanceForInfestation = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numBanditsMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.numFarmersMin = New System.Windows.Forms.NumericUpDown()
        Me.numFarmersMax = New System.Windows.Forms.NumericUpDown()
        CType(Me.numChanceForInfestation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBanditsMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFarmersMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFarmersMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLordEscapeRateAfterBattle
        '
        Me.lblLordEscapeRateAfterBattle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLordEscapeRateAfterBattle.Location = New System.Drawing.Point(75, 23)
        Me.lblLordEscapeRateAfterBattle.Name = "lblLordEscapeRateAfterBattle"
        Me.lblLordEscapeRateAfterBattle.Size = New System.Drawing.Size(516, 35)
        Me.lblLordEscapeRateAfterBattle.TabIndex = 8
        Me.lblLordEscapeRateAfterBattle.Text = "Percent chance of a village becoming infested with bandits (Default is 3%).  Band" & _
            "it infestations are refreshed every 72 hours."
        '
        'numChanceForInfestation
        '
        Me.numChanceForInfestation.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numChanceForInfestation.Location = New System.Drawing.Point(17, 23)
        Me.numChanceForInfestation.Name = "numChanceForInfestation"
        Me.numChanceForInfestation.Size = New System.Drawing.Size(52, 23)
        Me.numChanceForInfestation.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(75, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(516, 65)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'numBanditsMultiplier
        '
        Me.numBanditsMultiplier.DecimalPlaces = 2
        Me.numBanditsMultiplier.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numBanditsMultiplier.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.numBanditsMultiplier.Location = New System.Drawing.Point(17, 72)
        Me.numBanditsMultiplier.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numBanditsMultiplier.Name = "numBanditsMultiplier"
        Me.numBanditsMultiplier.Size = New System.Drawing.Size(52, 23)
        Me.numBanditsMultiplier.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(136, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(455, 37)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Minimum/Maximum farmers spawned during a bandit infestation battle (Default is 25" & _
            " / 29)."
        '
        'numFarmersMin
        '
        Me.numFarmersMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFarmersMin.Location = New System.Drawing.Point(17, 152)
        Me.numFarmersMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numFarmersMin.Name = "numFarmersMin"
        Me.numFarmersMin.Size = New System.Drawing.Size(52, 23)
        Me.numFarmersMin.TabIndex = 2
        '
        'numFarmersMax
        '
        Me.numFarmersMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numFarmersMax.Location = New System.Drawing.Point(78, 152)
        Me.numFarmersMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numFarmersMax.Name = "numFarmersMax"
        Me.numFarmersMax.Size = New System.Drawing.Size(52, 23)
        Me.numFarmersMax.TabIndex = 3
        '
        'ucBanditInfestations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numFarmersMax)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.numFarmersMin)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numBanditsMultiplier)
        Me.Controls.Add(Me.lblLordEscapeRateAfterBattle)
        Me.Controls.Add(Me.numChanceForInfestation)
        Me.Name = "ucBanditInfestations"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numChanceForInfestation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBanditsMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFarmersMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFarmersMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblLordEscapeRateAfterBattle As System.Windows.Forms.Label
    Friend WithEvents numChanceForInfestation As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numBanditsMultiplier As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents numFarmersMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents numFarmersMax As System.Windows.Forms.NumericUpDown

End Class
End Namespace
