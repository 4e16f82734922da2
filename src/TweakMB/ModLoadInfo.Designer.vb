Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModLoadInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblModName = New System.Windows.Forms.Label()
        Me.lblTweakDBName = New System.Windows.Forms.Label()
        Me.txtModNotes = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(148, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(275, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Module loaded successfully!"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(27, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Module name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Tweak database:"
        '
        'lblModName
        '
        Me.lblModName.AutoSize = True
        Me.lblModName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModName.ForeColor = System.Drawing.Color.Blue
        Me.lblModName.Location = New System.Drawing.Point(136, 56)
        Me.lblModName.Name = "lblModName"
        Me.lblModName.Size = New System.Drawing.Size(77, 17)
        Me.lblModName.TabIndex = 3
        Me.lblModName.Text = "modname"
        '
        'lblTweakDBName
        '
        Me.lblTweakDBName.AutoSize = True
        Me.lblTweakDBName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTweakDBName.ForeColor = System.Drawing.Color.Blue
        Me.lblTweakDBName.Location = New System.Drawing.Point(136, 82)
        Me.lblTweakDBName.Name = "lblTweakDBName"
        Me.lblTweakDBName.Size = New System.Drawing.Size(65, 17)
        Me.lblTweakDBName.TabIndex = 4
        Me.lblTweakDBName.Text = "dbname"
        '
        'txtModNotes
        '
        Me.txtModNotes.BackColor = System.Drawing.Color.White
        Me.txtModNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModNotes.Location = New System.Drawing.Point(12, 112)
        Me.txtModNotes.Multiline = True
        Me.txtModNotes.Name = "txtModNotes"
        Me.txtModNotes.ReadOnly = True
        Me.txtModNotes.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtModNotes.Size = New System.Drawing.Size(532, 147)
        Me.txtModNotes.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(469, 268)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ModLoadInfo
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 303)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtModNotes)
        Me.Controls.Add(Me.lblTweakDBName)
        Me.Controls.Add(Me.lblModName)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ModLoadInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Load status"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblModName As System.Windows.Forms.Label
    Friend WithEvents lblTweakDBName As System.Windows.Forms.Label
    Friend WithEvents txtModNotes As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
End Namespace
