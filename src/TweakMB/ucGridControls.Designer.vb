Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGridControls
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
        Me.btnRestoreOriginalValues = New System.Windows.Forms.Button()
        Me.lblRestoreOriginalValues = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnRestoreOriginalValues
        '
        Me.btnRestoreOriginalValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRestoreOriginalValues.Location = New System.Drawing.Point(3, 15)
        Me.btnRestoreOriginalValues.Name = "btnRestoreOriginalValues"
        Me.btnRestoreOriginalValues.Size = New System.Drawing.Size(170, 30)
        Me.btnRestoreOriginalValues.TabIndex = 0
        Me.btnRestoreOriginalValues.Text = "Restore original values"
        Me.btnRestoreOriginalValues.UseVisualStyleBackColor = True
        '
        'lblRestoreOriginalValues
        '
        Me.lblRestoreOriginalValues.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRestoreOriginalValues.Location = New System.Drawing.Point(179, 15)
        Me.lblRestoreOriginalValues.Name = "lblRestoreOriginalValues"
        Me.lblRestoreOriginalValues.Size = New System.Drawing.Size(406, 30)
        Me.lblRestoreOriginalValues.TabIndex = 1
        Me.lblRestoreOriginalValues.Text = "Puts the values read from the module back into the grid."
        Me.lblRestoreOriginalValues.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucGridControls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnRestoreOriginalValues)
        Me.Controls.Add(Me.lblRestoreOriginalValues)
        Me.Name = "ucGridControls"
        Me.Size = New System.Drawing.Size(588, 60)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRestoreOriginalValues As System.Windows.Forms.Button
    Friend WithEvents lblRestoreOriginalValues As System.Windows.Forms.Label

End Class
End Namespace
