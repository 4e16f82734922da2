Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorDisplay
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
        Me.txtErrorDetail = New System.Windows.Forms.TextBox()
        Me.txtErrorMessage = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtErrorDetail
        '
        Me.txtErrorDetail.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.txtErrorDetail.Location = New System.Drawing.Point(17, 98)
        Me.txtErrorDetail.Multiline = True
        Me.txtErrorDetail.Name = "txtErrorDetail"
        Me.txtErrorDetail.ReadOnly = True
        Me.txtErrorDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtErrorDetail.Size = New System.Drawing.Size(596, 136)
        Me.txtErrorDetail.TabIndex = 1
        '
        'txtErrorMessage
        '
        Me.txtErrorMessage.BackColor = System.Drawing.Color.White
        Me.txtErrorMessage.Location = New System.Drawing.Point(17, 12)
        Me.txtErrorMessage.Multiline = True
        Me.txtErrorMessage.Name = "txtErrorMessage"
        Me.txtErrorMessage.ReadOnly = True
        Me.txtErrorMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtErrorMessage.Size = New System.Drawing.Size(596, 69)
        Me.txtErrorMessage.TabIndex = 2
        '
        'ErrorDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 246)
        Me.Controls.Add(Me.txtErrorMessage)
        Me.Controls.Add(Me.txtErrorDetail)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ErrorDisplay"
        Me.Text = "ErrorDisplay"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtErrorDetail As System.Windows.Forms.TextBox
    Friend WithEvents txtErrorMessage As System.Windows.Forms.TextBox
End Class
End Namespace
