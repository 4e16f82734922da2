Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAssigningFiefs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAssigningFiefs))
        Me.numRelationGained = New System.Windows.Forms.NumericUpDown()
        Me.lblRenown = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.numMinChange = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numMaxChange = New System.Windows.Forms.NumericUpDown()
        CType(Me.numRelationGained, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMinChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMaxChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numRelationGained
        '
        Me.numRelationGained.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRelationGained.Location = New System.Drawing.Point(17, 23)
        Me.numRelationGained.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numRelationGained.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.numRelationGained.Name = "numRelationGained"
        Me.numRelationGained.Size = New System.Drawing.Size(63, 23)
        Me.numRelationGained.TabIndex = 0
        '
        'lblRenown
        '
        Me.lblRenown.AutoSize = True
        Me.lblRenown.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRenown.Location = New System.Drawing.Point(86, 25)
        Me.lblRenown.Name = "lblRenown"
        Me.lblRenown.Size = New System.Drawing.Size(442, 16)
        Me.lblRenown.TabIndex = 3
        Me.lblRenown.Text = "Relation gained with lord you assigned the fief to (Default is 10)"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(17, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(573, 216)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(17, 289)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(573, 39)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "To completely ELIMINATE the relation reduction when assigning a fief, simply set " & _
            "the minimum change in relation to a value of 0 or greater."
        '
        'numMinChange
        '
        Me.numMinChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMinChange.Location = New System.Drawing.Point(17, 346)
        Me.numMinChange.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numMinChange.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.numMinChange.Name = "numMinChange"
        Me.numMinChange.Size = New System.Drawing.Size(38, 23)
        Me.numMinChange.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(105, 346)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(485, 70)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'numMaxChange
        '
        Me.numMaxChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMaxChange.Location = New System.Drawing.Point(61, 346)
        Me.numMaxChange.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numMaxChange.Minimum = New Decimal(New Integer() {9999, 0, 0, -2147483648})
        Me.numMaxChange.Name = "numMaxChange"
        Me.numMaxChange.Size = New System.Drawing.Size(38, 23)
        Me.numMaxChange.TabIndex = 2
        '
        'ucAssigningFiefs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numMaxChange)
        Me.Controls.Add(Me.numMinChange)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numRelationGained)
        Me.Controls.Add(Me.lblRenown)
        Me.Name = "ucAssigningFiefs"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numRelationGained, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMinChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMaxChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numRelationGained As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRenown As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents numMinChange As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numMaxChange As System.Windows.Forms.NumericUpDown

End Class
End Namespace
