Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucLog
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
    Me.txtLog = New System.Windows.Forms.TextBox
    Me.SuspendLayout()
    '
    'txtLog
    '
    Me.txtLog.BackColor = System.Drawing.Color.White
    Me.txtLog.Location = New System.Drawing.Point(21, 21)
    Me.txtLog.Multiline = True
    Me.txtLog.Name = "txtLog"
    Me.txtLog.ReadOnly = True
    Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Both
    Me.txtLog.Size = New System.Drawing.Size(563, 426)
    Me.txtLog.TabIndex = 0
    Me.txtLog.WordWrap = False
    '
    'ucLog
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.AutoScroll = True
    Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Controls.Add(Me.txtLog)
    Me.Name = "ucLog"
    Me.Size = New System.Drawing.Size(607, 467)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents txtLog As System.Windows.Forms.TextBox

End Class
End Namespace
