Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DisabledTweaks2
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
        Me.gridDisabledTweaks = New System.Windows.Forms.DataGridView()
        Me.chkShowUnsupported = New System.Windows.Forms.CheckBox()
        CType(Me.gridDisabledTweaks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridDisabledTweaks
        '
        Me.gridDisabledTweaks.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.gridDisabledTweaks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridDisabledTweaks.Location = New System.Drawing.Point(-1, 50)
        Me.gridDisabledTweaks.Name = "gridDisabledTweaks"
        Me.gridDisabledTweaks.Size = New System.Drawing.Size(803, 372)
        Me.gridDisabledTweaks.TabIndex = 221
        '
        'chkShowUnsupported
        '
        Me.chkShowUnsupported.AutoSize = True
        Me.chkShowUnsupported.Location = New System.Drawing.Point(74, 20)
        Me.chkShowUnsupported.Name = "chkShowUnsupported"
        Me.chkShowUnsupported.Size = New System.Drawing.Size(152, 17)
        Me.chkShowUnsupported.TabIndex = 222
        Me.chkShowUnsupported.Text = "Show unsupported tweaks"
        Me.chkShowUnsupported.UseVisualStyleBackColor = True
        '
        'DisabledTweaks2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 422)
        Me.Controls.Add(Me.chkShowUnsupported)
        Me.Controls.Add(Me.gridDisabledTweaks)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "DisabledTweaks2"
        Me.Text = "DisabledTweaks2"
        CType(Me.gridDisabledTweaks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gridDisabledTweaks As System.Windows.Forms.DataGridView
    Friend WithEvents chkShowUnsupported As System.Windows.Forms.CheckBox
End Class
End Namespace
