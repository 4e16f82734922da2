Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEnterprisePrices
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
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.numOutputX = New System.Windows.Forms.NumericUpDown()
        Me.lblOutputX = New System.Windows.Forms.Label()
        Me.numInputX = New System.Windows.Forms.NumericUpDown()
        Me.lblInputX = New System.Windows.Forms.Label()
        Me.numInput2X = New System.Windows.Forms.NumericUpDown()
        Me.lblInput2X = New System.Windows.Forms.Label()
        CType(Me.numOutputX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInputX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numInput2X, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Location = New System.Drawing.Point(17, 20)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(570, 20)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "Enterprise prices, in percent"
        '
        'numOutputX
        '
        Me.numOutputX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numOutputX.Location = New System.Drawing.Point(20, 55)
        Me.numOutputX.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numOutputX.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numOutputX.Name = "numOutputX"
        Me.numOutputX.Size = New System.Drawing.Size(80, 23)
        Me.numOutputX.TabIndex = 1
        Me.numOutputX.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblOutputX
        '
        Me.lblOutputX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutputX.Location = New System.Drawing.Point(106, 57)
        Me.lblOutputX.Name = "lblOutputX"
        Me.lblOutputX.Size = New System.Drawing.Size(490, 20)
        Me.lblOutputX.TabIndex = 2
        Me.lblOutputX.Text = "Output price (%)"
        '
        'numInputX
        '
        Me.numInputX.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numInputX.Location = New System.Drawing.Point(20, 95)
        Me.numInputX.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numInputX.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numInputX.Name = "numInputX"
        Me.numInputX.Size = New System.Drawing.Size(80, 23)
        Me.numInputX.TabIndex = 3
        Me.numInputX.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblInputX
        '
        Me.lblInputX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInputX.Location = New System.Drawing.Point(106, 97)
        Me.lblInputX.Name = "lblInputX"
        Me.lblInputX.Size = New System.Drawing.Size(490, 20)
        Me.lblInputX.TabIndex = 4
        Me.lblInputX.Text = "Input price (%)"
        '
        'numInput2X
        '
        Me.numInput2X.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numInput2X.Location = New System.Drawing.Point(20, 135)
        Me.numInput2X.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numInput2X.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numInput2X.Name = "numInput2X"
        Me.numInput2X.Size = New System.Drawing.Size(80, 23)
        Me.numInput2X.TabIndex = 5
        Me.numInput2X.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblInput2X
        '
        Me.lblInput2X.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInput2X.Location = New System.Drawing.Point(106, 137)
        Me.lblInput2X.Name = "lblInput2X"
        Me.lblInput2X.Size = New System.Drawing.Size(490, 20)
        Me.lblInput2X.TabIndex = 6
        Me.lblInput2X.Text = "Second input price (%)"
        '
        'ucEnterprisePrices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.numOutputX)
        Me.Controls.Add(Me.lblOutputX)
        Me.Controls.Add(Me.numInputX)
        Me.Controls.Add(Me.lblInputX)
        Me.Controls.Add(Me.numInput2X)
        Me.Controls.Add(Me.lblInput2X)
        Me.Name = "ucEnterprisePrices"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numOutputX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInputX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numInput2X, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHeader As System.Windows.Forms.Label
    Friend WithEvents numOutputX As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblOutputX As System.Windows.Forms.Label
    Friend WithEvents numInputX As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblInputX As System.Windows.Forms.Label
    Friend WithEvents numInput2X As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblInput2X As System.Windows.Forms.Label

End Class
End Namespace
