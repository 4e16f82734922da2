Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucItemTest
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
    Me.DataSet1 = New System.Data.DataSet
    Me.DataTable1 = New System.Data.DataTable
    Me.DataColumn1 = New System.Data.DataColumn
    Me.DataColumn2 = New System.Data.DataColumn
    Me.DataColumn3 = New System.Data.DataColumn
    Me.Label2 = New System.Windows.Forms.Label
    Me.gridAmmo = New System.Windows.Forms.DataGridView
    Me.gridControls = New TweakMB.ucGridControls
    CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.gridAmmo, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'DataSet1
    '
    Me.DataSet1.DataSetName = "NewDataSet"
    Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
    '
    'DataTable1
    '
    Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3})
    Me.DataTable1.TableName = "Table1"
    '
    'DataColumn1
    '
    Me.DataColumn1.ColumnName = "Item Name"
    '
    'DataColumn2
    '
    Me.DataColumn2.ColumnName = "Item ID"
    '
    'DataColumn3
    '
    Me.DataColumn3.ColumnName = "Max Ammo"
    '
    'Label2
    '
    Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(-1, -1)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(609, 41)
    Me.Label2.TabIndex = 56
    Me.Label2.Text = "To change values, select any yellow cell, then type the amount you want."
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'gridAmmo
    '
    Me.gridAmmo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.gridAmmo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.gridAmmo.Location = New System.Drawing.Point(-1, 110)
    Me.gridAmmo.Name = "gridAmmo"
    Me.gridAmmo.Size = New System.Drawing.Size(609, 358)
    Me.gridAmmo.TabIndex = 223
    '
    'gridControls
    '
    Me.gridControls.BackColor = System.Drawing.SystemColors.Control
    Me.gridControls.Location = New System.Drawing.Point(9, 44)
    Me.gridControls.Name = "gridControls"
    Me.gridControls.Size = New System.Drawing.Size(588, 60)
    Me.gridControls.TabIndex = 224
    '
    'ucItemTest
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Controls.Add(Me.gridControls)
    Me.Controls.Add(Me.gridAmmo)
    Me.Controls.Add(Me.Label2)
    Me.Name = "ucItemTest"
    Me.Size = New System.Drawing.Size(607, 467)
    CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.gridAmmo, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents DataSet1 As System.Data.DataSet
  Friend WithEvents DataTable1 As System.Data.DataTable
  Friend WithEvents DataColumn1 As System.Data.DataColumn
  Friend WithEvents DataColumn2 As System.Data.DataColumn
  Friend WithEvents DataColumn3 As System.Data.DataColumn
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents gridAmmo As System.Windows.Forms.DataGridView
  Friend WithEvents gridControls As TweakMB.ucGridControls

End Class
End Namespace
