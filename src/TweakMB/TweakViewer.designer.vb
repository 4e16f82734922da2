Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TweakViewer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            If disposing Then tweakFont.Dispose()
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
        Me.lstTweaks = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblLinesToSkip = New System.Windows.Forms.Label
        Me.txtTweakID = New System.Windows.Forms.TextBox
        Me.txtModuleFile = New System.Windows.Forms.TextBox
        Me.txtUniqueLineID = New System.Windows.Forms.TextBox
        Me.txtLocationWithinLine = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtModuleCode = New System.Windows.Forms.RichTextBox
        Me.txtLineNumber = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnOpenModuleFile = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.numFieldsBeforeTweakValue = New System.Windows.Forms.NumericUpDown
        Me.numFieldsAfterTweakValue = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnDebug = New System.Windows.Forms.Button
        CType(Me.numFieldsBeforeTweakValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFieldsAfterTweakValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstTweaks
        '
        Me.lstTweaks.FormattingEnabled = True
        Me.lstTweaks.Location = New System.Drawing.Point(12, 12)
        Me.lstTweaks.Name = "lstTweaks"
        Me.lstTweaks.Size = New System.Drawing.Size(322, 186)
        Me.lstTweaks.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(381, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Tweak ID:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(364, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Module File:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(340, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 17)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Unique Line ID:"
        '
        'lblLinesToSkip
        '
        Me.lblLinesToSkip.AutoSize = True
        Me.lblLinesToSkip.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLinesToSkip.Location = New System.Drawing.Point(340, 141)
        Me.lblLinesToSkip.Name = "lblLinesToSkip"
        Me.lblLinesToSkip.Size = New System.Drawing.Size(352, 17)
        Me.lblLinesToSkip.TabIndex = 6
        Me.lblLinesToSkip.Text = "Tweak is located XXX lines after unique line ID."
        '
        'txtTweakID
        '
        Me.txtTweakID.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTweakID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTweakID.Location = New System.Drawing.Point(466, 13)
        Me.txtTweakID.Name = "txtTweakID"
        Me.txtTweakID.ReadOnly = True
        Me.txtTweakID.Size = New System.Drawing.Size(375, 20)
        Me.txtTweakID.TabIndex = 8
        '
        'txtModuleFile
        '
        Me.txtModuleFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtModuleFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModuleFile.Location = New System.Drawing.Point(466, 40)
        Me.txtModuleFile.Name = "txtModuleFile"
        Me.txtModuleFile.ReadOnly = True
        Me.txtModuleFile.Size = New System.Drawing.Size(139, 20)
        Me.txtModuleFile.TabIndex = 9
        '
        'txtUniqueLineID
        '
        Me.txtUniqueLineID.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtUniqueLineID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUniqueLineID.Location = New System.Drawing.Point(343, 118)
        Me.txtUniqueLineID.Name = "txtUniqueLineID"
        Me.txtUniqueLineID.ReadOnly = True
        Me.txtUniqueLineID.Size = New System.Drawing.Size(498, 20)
        Me.txtUniqueLineID.TabIndex = 10
        '
        'txtLocationWithinLine
        '
        Me.txtLocationWithinLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLocationWithinLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocationWithinLine.Location = New System.Drawing.Point(544, 175)
        Me.txtLocationWithinLine.Name = "txtLocationWithinLine"
        Me.txtLocationWithinLine.ReadOnly = True
        Me.txtLocationWithinLine.Size = New System.Drawing.Size(107, 20)
        Me.txtLocationWithinLine.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(340, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(198, 17)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Tweak location within line:"
        '
        'txtModuleCode
        '
        Me.txtModuleCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtModuleCode.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModuleCode.Location = New System.Drawing.Point(12, 270)
        Me.txtModuleCode.Name = "txtModuleCode"
        Me.txtModuleCode.ReadOnly = True
        Me.txtModuleCode.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.txtModuleCode.Size = New System.Drawing.Size(829, 156)
        Me.txtModuleCode.TabIndex = 13
        Me.txtModuleCode.Text = ""
        '
        'txtLineNumber
        '
        Me.txtLineNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLineNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLineNumber.Location = New System.Drawing.Point(466, 67)
        Me.txtLineNumber.Name = "txtLineNumber"
        Me.txtLineNumber.ReadOnly = True
        Me.txtLineNumber.Size = New System.Drawing.Size(72, 20)
        Me.txtLineNumber.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(402, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 17)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Line #:"
        '
        'btnOpenModuleFile
        '
        Me.btnOpenModuleFile.Location = New System.Drawing.Point(623, 39)
        Me.btnOpenModuleFile.Name = "btnOpenModuleFile"
        Me.btnOpenModuleFile.Size = New System.Drawing.Size(101, 23)
        Me.btnOpenModuleFile.TabIndex = 16
        Me.btnOpenModuleFile.Text = "Open Module File"
        Me.btnOpenModuleFile.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 250)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(413, 17)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Tweak module code (tweak value is emphasized in red):"
        '
        'numFieldsBeforeTweakValue
        '
        Me.numFieldsBeforeTweakValue.Location = New System.Drawing.Point(801, 224)
        Me.numFieldsBeforeTweakValue.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numFieldsBeforeTweakValue.Name = "numFieldsBeforeTweakValue"
        Me.numFieldsBeforeTweakValue.Size = New System.Drawing.Size(40, 20)
        Me.numFieldsBeforeTweakValue.TabIndex = 18
        Me.numFieldsBeforeTweakValue.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'numFieldsAfterTweakValue
        '
        Me.numFieldsAfterTweakValue.Location = New System.Drawing.Point(801, 247)
        Me.numFieldsAfterTweakValue.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numFieldsAfterTweakValue.Name = "numFieldsAfterTweakValue"
        Me.numFieldsAfterTweakValue.Size = New System.Drawing.Size(40, 20)
        Me.numFieldsAfterTweakValue.TabIndex = 19
        Me.numFieldsAfterTweakValue.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(522, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(273, 17)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Fields to display before tweak value:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(535, 247)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(260, 17)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Fields to display after tweak value:"
        '
        'btnDebug
        '
        Me.btnDebug.Location = New System.Drawing.Point(766, 40)
        Me.btnDebug.Name = "btnDebug"
        Me.btnDebug.Size = New System.Drawing.Size(75, 23)
        Me.btnDebug.TabIndex = 22
        Me.btnDebug.Text = "Debug"
        Me.btnDebug.UseVisualStyleBackColor = True
        Me.btnDebug.Visible = False
        '
        'TweakViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(853, 438)
        Me.Controls.Add(Me.btnDebug)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.numFieldsAfterTweakValue)
        Me.Controls.Add(Me.numFieldsBeforeTweakValue)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnOpenModuleFile)
        Me.Controls.Add(Me.txtLineNumber)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtModuleCode)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtLocationWithinLine)
        Me.Controls.Add(Me.txtUniqueLineID)
        Me.Controls.Add(Me.txtModuleFile)
        Me.Controls.Add(Me.txtTweakID)
        Me.Controls.Add(Me.lblLinesToSkip)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstTweaks)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TweakViewer"
        Me.Text = "TweakViewer"
        CType(Me.numFieldsBeforeTweakValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFieldsAfterTweakValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lstTweaks As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblLinesToSkip As System.Windows.Forms.Label
    Friend WithEvents txtTweakID As System.Windows.Forms.TextBox
    Friend WithEvents txtModuleFile As System.Windows.Forms.TextBox
    Friend WithEvents txtUniqueLineID As System.Windows.Forms.TextBox
    Friend WithEvents txtLocationWithinLine As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtModuleCode As System.Windows.Forms.RichTextBox
    Friend WithEvents txtLineNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnOpenModuleFile As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numFieldsBeforeTweakValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents numFieldsAfterTweakValue As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnDebug As System.Windows.Forms.Button
End Class
End Namespace
