Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMisc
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
        Me.numHoursToReadBook = New System.Windows.Forms.NumericUpDown()
        Me.lblHoursToReadBook = New System.Windows.Forms.Label()
        Me.numMercenariesAvailableMin = New System.Windows.Forms.NumericUpDown()
        Me.lblMercenariesAvailableMin = New System.Windows.Forms.Label()
        Me.numMercenariesAvailableMax = New System.Windows.Forms.NumericUpDown()
        Me.lblMercenariesAvailableMax = New System.Windows.Forms.Label()
        Me.numMercenaryContractLengthInitial = New System.Windows.Forms.NumericUpDown()
        Me.lblMercenaryContractLengthInitial = New System.Windows.Forms.Label()
        Me.numMercenaryContractLengthRenew = New System.Windows.Forms.NumericUpDown()
        Me.lblMercenaryContractLengthRenew = New System.Windows.Forms.Label()
        Me.numRunAwayTime = New System.Windows.Forms.NumericUpDown()
        Me.lblRunAwayTime = New System.Windows.Forms.Label()
        Me.chkDisableStatLoss = New System.Windows.Forms.CheckBox()
        CType(Me.numHoursToReadBook, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMercenariesAvailableMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMercenariesAvailableMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMercenaryContractLengthInitial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMercenaryContractLengthRenew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRunAwayTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numHoursToReadBook
        '
        Me.numHoursToReadBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numHoursToReadBook.Location = New System.Drawing.Point(20, 20)
        Me.numHoursToReadBook.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numHoursToReadBook.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numHoursToReadBook.Name = "numHoursToReadBook"
        Me.numHoursToReadBook.Size = New System.Drawing.Size(80, 23)
        Me.numHoursToReadBook.TabIndex = 0
        Me.numHoursToReadBook.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblHoursToReadBook
        '
        Me.lblHoursToReadBook.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHoursToReadBook.Location = New System.Drawing.Point(106, 22)
        Me.lblHoursToReadBook.Name = "lblHoursToReadBook"
        Me.lblHoursToReadBook.Size = New System.Drawing.Size(490, 20)
        Me.lblHoursToReadBook.TabIndex = 1
        Me.lblHoursToReadBook.Text = "Hours to read a book"
        '
        'numMercenariesAvailableMin
        '
        Me.numMercenariesAvailableMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMercenariesAvailableMin.Location = New System.Drawing.Point(20, 60)
        Me.numMercenariesAvailableMin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMercenariesAvailableMin.Name = "numMercenariesAvailableMin"
        Me.numMercenariesAvailableMin.Size = New System.Drawing.Size(80, 23)
        Me.numMercenariesAvailableMin.TabIndex = 2
        '
        'lblMercenariesAvailableMin
        '
        Me.lblMercenariesAvailableMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMercenariesAvailableMin.Location = New System.Drawing.Point(106, 62)
        Me.lblMercenariesAvailableMin.Name = "lblMercenariesAvailableMin"
        Me.lblMercenariesAvailableMin.Size = New System.Drawing.Size(490, 20)
        Me.lblMercenariesAvailableMin.TabIndex = 3
        Me.lblMercenariesAvailableMin.Text = "Mercenaries available (minimum)"
        '
        'numMercenariesAvailableMax
        '
        Me.numMercenariesAvailableMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMercenariesAvailableMax.Location = New System.Drawing.Point(20, 100)
        Me.numMercenariesAvailableMax.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMercenariesAvailableMax.Name = "numMercenariesAvailableMax"
        Me.numMercenariesAvailableMax.Size = New System.Drawing.Size(80, 23)
        Me.numMercenariesAvailableMax.TabIndex = 4
        '
        'lblMercenariesAvailableMax
        '
        Me.lblMercenariesAvailableMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMercenariesAvailableMax.Location = New System.Drawing.Point(106, 102)
        Me.lblMercenariesAvailableMax.Name = "lblMercenariesAvailableMax"
        Me.lblMercenariesAvailableMax.Size = New System.Drawing.Size(490, 20)
        Me.lblMercenariesAvailableMax.TabIndex = 5
        Me.lblMercenariesAvailableMax.Text = "Mercenaries available (maximum)"
        '
        'numMercenaryContractLengthInitial
        '
        Me.numMercenaryContractLengthInitial.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMercenaryContractLengthInitial.Location = New System.Drawing.Point(20, 140)
        Me.numMercenaryContractLengthInitial.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMercenaryContractLengthInitial.Name = "numMercenaryContractLengthInitial"
        Me.numMercenaryContractLengthInitial.Size = New System.Drawing.Size(80, 23)
        Me.numMercenaryContractLengthInitial.TabIndex = 6
        '
        'lblMercenaryContractLengthInitial
        '
        Me.lblMercenaryContractLengthInitial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMercenaryContractLengthInitial.Location = New System.Drawing.Point(106, 142)
        Me.lblMercenaryContractLengthInitial.Name = "lblMercenaryContractLengthInitial"
        Me.lblMercenaryContractLengthInitial.Size = New System.Drawing.Size(490, 20)
        Me.lblMercenaryContractLengthInitial.TabIndex = 7
        Me.lblMercenaryContractLengthInitial.Text = "Mercenary contract length (first contract)"
        '
        'numMercenaryContractLengthRenew
        '
        Me.numMercenaryContractLengthRenew.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numMercenaryContractLengthRenew.Location = New System.Drawing.Point(20, 180)
        Me.numMercenaryContractLengthRenew.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numMercenaryContractLengthRenew.Name = "numMercenaryContractLengthRenew"
        Me.numMercenaryContractLengthRenew.Size = New System.Drawing.Size(80, 23)
        Me.numMercenaryContractLengthRenew.TabIndex = 8
        '
        'lblMercenaryContractLengthRenew
        '
        Me.lblMercenaryContractLengthRenew.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMercenaryContractLengthRenew.Location = New System.Drawing.Point(106, 182)
        Me.lblMercenaryContractLengthRenew.Name = "lblMercenaryContractLengthRenew"
        Me.lblMercenaryContractLengthRenew.Size = New System.Drawing.Size(490, 20)
        Me.lblMercenaryContractLengthRenew.TabIndex = 9
        Me.lblMercenaryContractLengthRenew.Text = "Mercenary contract length (renewal)"
        '
        'numRunAwayTime
        '
        Me.numRunAwayTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRunAwayTime.Location = New System.Drawing.Point(20, 220)
        Me.numRunAwayTime.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.numRunAwayTime.Name = "numRunAwayTime"
        Me.numRunAwayTime.Size = New System.Drawing.Size(80, 23)
        Me.numRunAwayTime.TabIndex = 10
        '
        'lblRunAwayTime
        '
        Me.lblRunAwayTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRunAwayTime.Location = New System.Drawing.Point(106, 222)
        Me.lblRunAwayTime.Name = "lblRunAwayTime"
        Me.lblRunAwayTime.Size = New System.Drawing.Size(490, 20)
        Me.lblRunAwayTime.TabIndex = 11
        Me.lblRunAwayTime.Text = "Run away timer"
        '
        'chkDisableStatLoss
        '
        Me.chkDisableStatLoss.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkDisableStatLoss.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDisableStatLoss.Location = New System.Drawing.Point(20, 260)
        Me.chkDisableStatLoss.Name = "chkDisableStatLoss"
        Me.chkDisableStatLoss.Size = New System.Drawing.Size(570, 24)
        Me.chkDisableStatLoss.TabIndex = 12
        Me.chkDisableStatLoss.Text = "Disable stat loss"
        Me.chkDisableStatLoss.UseVisualStyleBackColor = True
        '
        'ucMisc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.numHoursToReadBook)
        Me.Controls.Add(Me.lblHoursToReadBook)
        Me.Controls.Add(Me.numMercenariesAvailableMin)
        Me.Controls.Add(Me.lblMercenariesAvailableMin)
        Me.Controls.Add(Me.numMercenariesAvailableMax)
        Me.Controls.Add(Me.lblMercenariesAvailableMax)
        Me.Controls.Add(Me.numMercenaryContractLengthInitial)
        Me.Controls.Add(Me.lblMercenaryContractLengthInitial)
        Me.Controls.Add(Me.numMercenaryContractLengthRenew)
        Me.Controls.Add(Me.lblMercenaryContractLengthRenew)
        Me.Controls.Add(Me.numRunAwayTime)
        Me.Controls.Add(Me.lblRunAwayTime)
        Me.Controls.Add(Me.chkDisableStatLoss)
        Me.Name = "ucMisc"
        Me.Size = New System.Drawing.Size(607, 467)
        CType(Me.numHoursToReadBook, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMercenariesAvailableMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMercenariesAvailableMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMercenaryContractLengthInitial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMercenaryContractLengthRenew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRunAwayTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents numHoursToReadBook As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblHoursToReadBook As System.Windows.Forms.Label
    Friend WithEvents numMercenariesAvailableMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMercenariesAvailableMin As System.Windows.Forms.Label
    Friend WithEvents numMercenariesAvailableMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMercenariesAvailableMax As System.Windows.Forms.Label
    Friend WithEvents numMercenaryContractLengthInitial As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMercenaryContractLengthInitial As System.Windows.Forms.Label
    Friend WithEvents numMercenaryContractLengthRenew As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMercenaryContractLengthRenew As System.Windows.Forms.Label
    Friend WithEvents numRunAwayTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblRunAwayTime As System.Windows.Forms.Label
    Friend WithEvents chkDisableStatLoss As System.Windows.Forms.CheckBox

End Class
End Namespace
