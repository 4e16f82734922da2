Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSettings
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
        Me.lblSelectModule = New System.Windows.Forms.Label
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.txtFolderPath = New System.Windows.Forms.TextBox
        Me.btnLoad = New System.Windows.Forms.Button
        Me.lblLoadStatus = New System.Windows.Forms.Label
        Me.btnCountFields = New System.Windows.Forms.Button
        Me.txtField = New System.Windows.Forms.TextBox
        Me.lblFieldCount = New System.Windows.Forms.Label
        Me.btnClear = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblSelectModule
        '
        Me.lblSelectModule.AutoSize = True
        Me.lblSelectModule.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectModule.Location = New System.Drawing.Point(3, 51)
        Me.lblSelectModule.Name = "lblSelectModule"
        Me.lblSelectModule.Size = New System.Drawing.Size(185, 17)
        Me.lblSelectModule.TabIndex = 0
        Me.lblSelectModule.Text = "Select module to tweak: "
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(523, 76)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnBrowse.TabIndex = 2
        Me.btnBrowse.Text = "Browse..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'txtFolderPath
        '
        Me.txtFolderPath.Location = New System.Drawing.Point(182, 51)
        Me.txtFolderPath.Name = "txtFolderPath"
        Me.txtFolderPath.Size = New System.Drawing.Size(416, 20)
        Me.txtFolderPath.TabIndex = 3
        Me.txtFolderPath.Text = "E:\Games\Steam\steamapps\common\mount and blade\Modules\Native"
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(182, 106)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(75, 23)
        Me.btnLoad.TabIndex = 4
        Me.btnLoad.Text = "Load"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'lblLoadStatus
        '
        Me.lblLoadStatus.AutoSize = True
        Me.lblLoadStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoadStatus.Location = New System.Drawing.Point(263, 112)
        Me.lblLoadStatus.Name = "lblLoadStatus"
        Me.lblLoadStatus.Size = New System.Drawing.Size(144, 17)
        Me.lblLoadStatus.TabIndex = 5
        Me.lblLoadStatus.Text = "No module loaded."
        '
        'btnCountFields
        '
        Me.btnCountFields.Location = New System.Drawing.Point(24, 91)
        Me.btnCountFields.Name = "btnCountFields"
        Me.btnCountFields.Size = New System.Drawing.Size(75, 25)
        Me.btnCountFields.TabIndex = 6
        Me.btnCountFields.Text = "Count Fields"
        Me.btnCountFields.UseVisualStyleBackColor = True
        '
        'txtField
        '
        Me.txtField.Location = New System.Drawing.Point(24, 224)
        Me.txtField.Multiline = True
        Me.txtField.Name = "txtField"
        Me.txtField.Size = New System.Drawing.Size(539, 231)
        Me.txtField.TabIndex = 7
        '
        'lblFieldCount
        '
        Me.lblFieldCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFieldCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 22.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldCount.Location = New System.Drawing.Point(64, 181)
        Me.lblFieldCount.Name = "lblFieldCount"
        Me.lblFieldCount.Size = New System.Drawing.Size(253, 37)
        Me.lblFieldCount.TabIndex = 8
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Location = New System.Drawing.Point(407, 160)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(156, 58)
        Me.btnClear.TabIndex = 9
        Me.btnClear.Text = "Clear/Paste"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'ucSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.lblFieldCount)
        Me.Controls.Add(Me.txtField)
        Me.Controls.Add(Me.btnCountFields)
        Me.Controls.Add(Me.lblLoadStatus)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.txtFolderPath)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.lblSelectModule)
        Me.Name = "ucSettings"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSelectModule As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtFolderPath As System.Windows.Forms.TextBox
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents lblLoadStatus As System.Windows.Forms.Label
    Friend WithEvents btnCountFields As System.Windows.Forms.Button
    Friend WithEvents txtField As System.Windows.Forms.TextBox
    Friend WithEvents lblFieldCount As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button

End Class
End Namespace
