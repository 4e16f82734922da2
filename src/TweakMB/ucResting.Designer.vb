Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucResting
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
        Me.gridResting = New System.Windows.Forms.DataGridView()
        Me.gridControls = New TweakMB.ucGridControls()
        CType(Me.gridResting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridResting
        '
        Me.gridResting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gridResting.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridResting.Location = New System.Drawing.Point(-1, 69)
        Me.gridResting.Name = "gridResting"
        Me.gridResting.Size = New System.Drawing.Size(609, 399)
        Me.gridResting.TabIndex = 224
        '
        'gridControls
        '
        Me.gridControls.BackColor = System.Drawing.SystemColors.Control
        Me.gridControls.Location = New System.Drawing.Point(9, 3)
        Me.gridControls.Name = "gridControls"
        Me.gridControls.Size = New System.Drawing.Size(588, 60)
        Me.gridControls.TabIndex = 226
        '
        'ucResting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.gridControls)
        Me.Controls.Add(Me.gridResting)
        Me.Name = "ucResting"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.gridResting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gridResting As System.Windows.Forms.DataGridView
    Friend WithEvents gridControls As ucGridControls

End Class
End Namespace
