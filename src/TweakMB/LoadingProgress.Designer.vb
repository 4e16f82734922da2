Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoadingProgress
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
        Me.txtLoadingProgress = New System.Windows.Forms.TextBox()
        Me.gridDisabledTweaks = New System.Windows.Forms.DataGridView()
        Me.btnClose = New System.Windows.Forms.Button()
        CType(Me.gridDisabledTweaks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtLoadingProgress
        '
        Me.txtLoadingProgress.BackColor = System.Drawing.Color.White
        Me.txtLoadingProgress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLoadingProgress.Location = New System.Drawing.Point(12, 12)
        Me.txtLoadingProgress.Multiline = True
        Me.txtLoadingProgress.Name = "txtLoadingProgress"
        Me.txtLoadingProgress.ReadOnly = True
        Me.txtLoadingProgress.Size = New System.Drawing.Size(315, 151)
        Me.txtLoadingProgress.TabIndex = 0
        Me.txtLoadingProgress.WordWrap = False
        '
        'gridDisabledTweaks
        '
        Me.gridDisabledTweaks.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gridDisabledTweaks.AllowUserToAddRows = False
        Me.gridDisabledTweaks.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.gridDisabledTweaks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridDisabledTweaks.Location = New System.Drawing.Point(12, 169)
        Me.gridDisabledTweaks.Name = "gridDisabledTweaks"
        Me.gridDisabledTweaks.RowHeadersVisible = False
        Me.gridDisabledTweaks.Size = New System.Drawing.Size(699, 232)
        Me.gridDisabledTweaks.TabIndex = 222
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(636, 140)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 223
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'LoadingProgress
        '
        Me.AcceptButton = Me.btnClose
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(723, 413)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gridDisabledTweaks)
        Me.Controls.Add(Me.txtLoadingProgress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoadingProgress"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "LoadingProgress"
        CType(Me.gridDisabledTweaks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtLoadingProgress As System.Windows.Forms.TextBox
    Friend WithEvents gridDisabledTweaks As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
End Namespace
