Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGettingStarted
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucGettingStarted))
        Me.lblGettingStartedHeader = New System.Windows.Forms.Label()
        Me.lblGettingStartedBody = New System.Windows.Forms.Label()
        Me.lblToStartTweakingHeader = New System.Windows.Forms.Label()
        Me.lblToStartTweakingBody = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblGettingStartedHeader
        '
        Me.lblGettingStartedHeader.AutoSize = True
        Me.lblGettingStartedHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGettingStartedHeader.Location = New System.Drawing.Point(18, 9)
        Me.lblGettingStartedHeader.Name = "lblGettingStartedHeader"
        Me.lblGettingStartedHeader.Size = New System.Drawing.Size(287, 24)
        Me.lblGettingStartedHeader.TabIndex = 0
        Me.lblGettingStartedHeader.Text = "Getting Started with TweakMB"
        '
        'lblGettingStartedBody
        '
        Me.lblGettingStartedBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGettingStartedBody.Location = New System.Drawing.Point(19, 42)
        Me.lblGettingStartedBody.Name = "lblGettingStartedBody"
        Me.lblGettingStartedBody.Size = New System.Drawing.Size(564, 92)
        Me.lblGettingStartedBody.TabIndex = 1
        Me.lblGettingStartedBody.Text = resources.GetString("lblGettingStartedBody.Text")
        '
        'lblToStartTweakingHeader
        '
        Me.lblToStartTweakingHeader.AutoSize = True
        Me.lblToStartTweakingHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToStartTweakingHeader.ForeColor = System.Drawing.Color.Red
        Me.lblToStartTweakingHeader.Location = New System.Drawing.Point(19, 148)
        Me.lblToStartTweakingHeader.Name = "lblToStartTweakingHeader"
        Me.lblToStartTweakingHeader.Size = New System.Drawing.Size(140, 17)
        Me.lblToStartTweakingHeader.TabIndex = 2
        Me.lblToStartTweakingHeader.Text = "To Start Tweaking"
        '
        'lblToStartTweakingBody
        '
        Me.lblToStartTweakingBody.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToStartTweakingBody.Location = New System.Drawing.Point(79, 174)
        Me.lblToStartTweakingBody.Name = "lblToStartTweakingBody"
        Me.lblToStartTweakingBody.Size = New System.Drawing.Size(501, 57)
        Me.lblToStartTweakingBody.TabIndex = 3
        Me.lblToStartTweakingBody.Text = resources.GetString("lblToStartTweakingBody.Text")
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(79, 245)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(498, 57)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 174)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 17)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Step 1:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 245)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 17)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Step 2:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 312)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 17)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Step 3:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(79, 312)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(498, 141)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'ucGettingStarted
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblToStartTweakingBody)
        Me.Controls.Add(Me.lblToStartTweakingHeader)
        Me.Controls.Add(Me.lblGettingStartedBody)
        Me.Controls.Add(Me.lblGettingStartedHeader)
        Me.Name = "ucGettingStarted"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblGettingStartedHeader As System.Windows.Forms.Label
    Friend WithEvents lblGettingStartedBody As System.Windows.Forms.Label
    Friend WithEvents lblToStartTweakingHeader As System.Windows.Forms.Label
    Friend WithEvents lblToStartTweakingBody As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
End Namespace
