Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFactionColors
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucFactionColors))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblCurrentColorPlayerPartyBox = New System.Windows.Forms.Label()
        Me.lblCurrentColorVaegirsBox = New System.Windows.Forms.Label()
        Me.lblCurrentColorSwadiaBox = New System.Windows.Forms.Label()
        Me.lblCurrentColorPlayerKingdomBox = New System.Windows.Forms.Label()
        Me.lblCurrentColorPlayerPartyText = New System.Windows.Forms.Label()
        Me.lblCurrentColorVaegirsText = New System.Windows.Forms.Label()
        Me.lblCurrentColorSwadiaText = New System.Windows.Forms.Label()
        Me.lblCurrentColorPlayerKingdomText = New System.Windows.Forms.Label()
        Me.lblDefaultColorPlayerKingdomText = New System.Windows.Forms.Label()
        Me.lblDefaultColorSwadiaText = New System.Windows.Forms.Label()
        Me.lblDefaultColorVaegirsText = New System.Windows.Forms.Label()
        Me.lblDefaultColorPlayerPartyText = New System.Windows.Forms.Label()
        Me.lblDefaultColorPlayerKingdomBox = New System.Windows.Forms.Label()
        Me.lblDefaultColorSwadiaBox = New System.Windows.Forms.Label()
        Me.lblDefaultColorVaegirsBox = New System.Windows.Forms.Label()
        Me.lblDefaultColorPlayerPartyBox = New System.Windows.Forms.Label()
        Me.lblDefaultColorNordsText = New System.Windows.Forms.Label()
        Me.lblDefaultColorRhodoksText = New System.Windows.Forms.Label()
        Me.lblDefaultColorSarranidSultanateText = New System.Windows.Forms.Label()
        Me.lblDefaultColorKhergitKhanateText = New System.Windows.Forms.Label()
        Me.lblDefaultColorNordsBox = New System.Windows.Forms.Label()
        Me.lblDefaultColorRhodoksBox = New System.Windows.Forms.Label()
        Me.lblDefaultColorSarranidSultanateBox = New System.Windows.Forms.Label()
        Me.lblDefaultColorKhergitKhanateBox = New System.Windows.Forms.Label()
        Me.lblCurrentColorNordsText = New System.Windows.Forms.Label()
        Me.lblCurrentColorRhodoksText = New System.Windows.Forms.Label()
        Me.lblCurrentColorSarranidSultanateText = New System.Windows.Forms.Label()
        Me.lblCurrentColorKhergitKhanateText = New System.Windows.Forms.Label()
        Me.lblCurrentColorNordsBox = New System.Windows.Forms.Label()
        Me.lblCurrentColorRhodoksBox = New System.Windows.Forms.Label()
        Me.lblCurrentColorSarranidSultanateBox = New System.Windows.Forms.Label()
        Me.lblCurrentColorKhergitKhanateBox = New System.Windows.Forms.Label()
        Me.lblDefaultColorOutlawsText = New System.Windows.Forms.Label()
        Me.lblDefaultColorDesertersText = New System.Windows.Forms.Label()
        Me.lblDefaultColorManhuntersText = New System.Windows.Forms.Label()
        Me.lblDefaultColorOutlawsBox = New System.Windows.Forms.Label()
        Me.lblDefaultColorDesertersBox = New System.Windows.Forms.Label()
        Me.lblDefaultColorManhuntersBox = New System.Windows.Forms.Label()
        Me.lblCurrentColorOutlawsText = New System.Windows.Forms.Label()
        Me.lblCurrentColorDesertersText = New System.Windows.Forms.Label()
        Me.lblCurrentColorManhuntersText = New System.Windows.Forms.Label()
        Me.lblCurrentColorOutlawsBox = New System.Windows.Forms.Label()
        Me.lblCurrentColorDesertersBox = New System.Windows.Forms.Label()
        Me.lblCurrentColorManhuntersBox = New System.Windows.Forms.Label()
        Me.FactionColorDialog = New System.Windows.Forms.ColorDialog()
        Me.lblDefaultColorOutlawsText2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorDesertersText2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorManhuntersText2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorOutlawsBox2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorDesertersBox2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorManhuntersBox2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorNordsText2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorRhodoksText2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorKhergitKhanateText2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorNordsBox2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorRhodoksBox2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorKhergitKhanateBox2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorPlayerKingdomText2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorSwadiaText2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorVaegirsText2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorPlayerPartyText2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorPlayerKingdomBox2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorSwadiaBox2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorVaegirsBox2 = New System.Windows.Forms.Label()
        Me.lblDefaultColorPlayerPartyBox2 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "阵营颜色"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 377)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "强盗匪徒"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 284)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 26)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "诺德王国" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(火与剑：瑞典王国)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 254)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(160, 26)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "库吉特汗国" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(火与剑：克里米亚汗国)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 224)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(167, 26)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "维吉亚王国" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(火与剑：沙皇俄国)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(31, 194)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(145, 26)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "斯瓦迪亚王国" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(火与剑：波兰共和国)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 167)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 18)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "玩家的王国"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(15, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 18)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "玩家的部队"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(31, 347)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 17)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "萨兰德苏丹国"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 314)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(170, 26)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "罗多克王国" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(火与剑：哥萨克酋长国)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 437)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 18)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "赏金猎人"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 407)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 18)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "乱军"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(178, 108)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 17)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "目前颜色"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(340, 89)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 36)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "默认（战团）"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblCurrentColorPlayerPartyBox
        '
        Me.lblCurrentColorPlayerPartyBox.BackColor = System.Drawing.Color.White
        Me.lblCurrentColorPlayerPartyBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentColorPlayerPartyBox.Location = New System.Drawing.Point(181, 139)
        Me.lblCurrentColorPlayerPartyBox.Name = "lblCurrentColorPlayerPartyBox"
        Me.lblCurrentColorPlayerPartyBox.Size = New System.Drawing.Size(48, 21)
        Me.lblCurrentColorPlayerPartyBox.TabIndex = 14
        '
        'lblCurrentColorVaegirsBox
        '
        Me.lblCurrentColorVaegirsBox.BackColor = System.Drawing.Color.DarkKhaki
        Me.lblCurrentColorVaegirsBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentColorVaegirsBox.Location = New System.Drawing.Point(181, 227)
        Me.lblCurrentColorVaegirsBox.Name = "lblCurrentColorVaegirsBox"
        Me.lblCurrentColorVaegirsBox.Size = New System.Drawing.Size(48, 21)
        Me.lblCurrentColorVaegirsBox.TabIndex = 15
        '
        'lblCurrentColorSwadiaBox
        '
        Me.lblCurrentColorSwadiaBox.BackColor = System.Drawing.Color.Orange
        Me.lblCurrentColorSwadiaBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentColorSwadiaBox.Location = New System.Drawing.Point(181, 197)
        Me.lblCurrentColorSwadiaBox.Name = "lblCurrentColorSwadiaBox"
        Me.lblCurrentColorSwadiaBox.Size = New System.Drawing.Size(48, 21)
        Me.lblCurrentColorSwadiaBox.TabIndex = 16
        '
        'lblCurrentColorPlayerKingdomBox
        '
        Me.lblCurrentColorPlayerKingdomBox.BackColor = System.Drawing.Color.Red
        Me.lblCurrentColorPlayerKingdomBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentColorPlayerKingdomBox.Location = New System.Drawing.Point(181, 167)
        Me.lblCurrentColorPlayerKingdomBox.Name = "lblCurrentColorPlayerKingdomBox"
        Me.lblCurrentColorPlayerKingdomBox.Size = New System.Drawing.Size(48, 21)
        Me.lblCurrentColorPlayerKingdomBox.TabIndex = 17
        '
        'lblCurrentColorPlayerPartyText
        '
        Me.lblCurrentColorPlayerPartyText.AutoSize = True
        Me.lblCurrentColorPlayerPartyText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentColorPlayerPartyText.ForeColor = System.Drawing.Color.White
        Me.lblCurrentColorPlayerPartyText.Location = New System.Drawing.Point(235, 139)
        Me.lblCurrentColorPlayerPartyText.Name = "lblCurrentColorPlayerPartyText"
        Me.lblCurrentColorPlayerPartyText.Size = New System.Drawing.Size(61, 17)
        Me.lblCurrentColorPlayerPartyText.TabIndex = 18
        Me.lblCurrentColorPlayerPartyText.Text = "图例"
        Me.lblCurrentColorPlayerPartyText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentColorVaegirsText
        '
        Me.lblCurrentColorVaegirsText.AutoSize = True
        Me.lblCurrentColorVaegirsText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentColorVaegirsText.ForeColor = System.Drawing.Color.DarkKhaki
        Me.lblCurrentColorVaegirsText.Location = New System.Drawing.Point(235, 227)
        Me.lblCurrentColorVaegirsText.Name = "lblCurrentColorVaegirsText"
        Me.lblCurrentColorVaegirsText.Size = New System.Drawing.Size(61, 17)
        Me.lblCurrentColorVaegirsText.TabIndex = 19
        Me.lblCurrentColorVaegirsText.Text = "图例"
        Me.lblCurrentColorVaegirsText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentColorSwadiaText
        '
        Me.lblCurrentColorSwadiaText.AutoSize = True
        Me.lblCurrentColorSwadiaText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentColorSwadiaText.ForeColor = System.Drawing.Color.Orange
        Me.lblCurrentColorSwadiaText.Location = New System.Drawing.Point(235, 197)
        Me.lblCurrentColorSwadiaText.Name = "lblCurrentColorSwadiaText"
        Me.lblCurrentColorSwadiaText.Size = New System.Drawing.Size(61, 17)
        Me.lblCurrentColorSwadiaText.TabIndex = 20
        Me.lblCurrentColorSwadiaText.Text = "图例"
        Me.lblCurrentColorSwadiaText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentColorPlayerKingdomText
        '
        Me.lblCurrentColorPlayerKingdomText.AutoSize = True
        Me.lblCurrentColorPlayerKingdomText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentColorPlayerKingdomText.ForeColor = System.Drawing.Color.Red
        Me.lblCurrentColorPlayerKingdomText.Location = New System.Drawing.Point(235, 167)
        Me.lblCurrentColorPlayerKingdomText.Name = "lblCurrentColorPlayerKingdomText"
        Me.lblCurrentColorPlayerKingdomText.Size = New System.Drawing.Size(61, 17)
        Me.lblCurrentColorPlayerKingdomText.TabIndex = 21
        Me.lblCurrentColorPlayerKingdomText.Text = "图例"
        Me.lblCurrentColorPlayerKingdomText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorPlayerKingdomText
        '
        Me.lblDefaultColorPlayerKingdomText.AutoSize = True
        Me.lblDefaultColorPlayerKingdomText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorPlayerKingdomText.Location = New System.Drawing.Point(397, 167)
        Me.lblDefaultColorPlayerKingdomText.Name = "lblDefaultColorPlayerKingdomText"
        Me.lblDefaultColorPlayerKingdomText.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorPlayerKingdomText.TabIndex = 29
        Me.lblDefaultColorPlayerKingdomText.Text = "图例"
        Me.lblDefaultColorPlayerKingdomText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorSwadiaText
        '
        Me.lblDefaultColorSwadiaText.AutoSize = True
        Me.lblDefaultColorSwadiaText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorSwadiaText.Location = New System.Drawing.Point(397, 197)
        Me.lblDefaultColorSwadiaText.Name = "lblDefaultColorSwadiaText"
        Me.lblDefaultColorSwadiaText.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorSwadiaText.TabIndex = 28
        Me.lblDefaultColorSwadiaText.Text = "图例"
        Me.lblDefaultColorSwadiaText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorVaegirsText
        '
        Me.lblDefaultColorVaegirsText.AutoSize = True
        Me.lblDefaultColorVaegirsText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorVaegirsText.Location = New System.Drawing.Point(397, 227)
        Me.lblDefaultColorVaegirsText.Name = "lblDefaultColorVaegirsText"
        Me.lblDefaultColorVaegirsText.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorVaegirsText.TabIndex = 27
        Me.lblDefaultColorVaegirsText.Text = "图例"
        Me.lblDefaultColorVaegirsText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorPlayerPartyText
        '
        Me.lblDefaultColorPlayerPartyText.AutoSize = True
        Me.lblDefaultColorPlayerPartyText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorPlayerPartyText.Location = New System.Drawing.Point(397, 139)
        Me.lblDefaultColorPlayerPartyText.Name = "lblDefaultColorPlayerPartyText"
        Me.lblDefaultColorPlayerPartyText.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorPlayerPartyText.TabIndex = 26
        Me.lblDefaultColorPlayerPartyText.Text = "图例"
        Me.lblDefaultColorPlayerPartyText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorPlayerKingdomBox
        '
        Me.lblDefaultColorPlayerKingdomBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorPlayerKingdomBox.Location = New System.Drawing.Point(343, 167)
        Me.lblDefaultColorPlayerKingdomBox.Name = "lblDefaultColorPlayerKingdomBox"
        Me.lblDefaultColorPlayerKingdomBox.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorPlayerKingdomBox.TabIndex = 25
        '
        'lblDefaultColorSwadiaBox
        '
        Me.lblDefaultColorSwadiaBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorSwadiaBox.Location = New System.Drawing.Point(343, 197)
        Me.lblDefaultColorSwadiaBox.Name = "lblDefaultColorSwadiaBox"
        Me.lblDefaultColorSwadiaBox.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorSwadiaBox.TabIndex = 24
        '
        'lblDefaultColorVaegirsBox
        '
        Me.lblDefaultColorVaegirsBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorVaegirsBox.Location = New System.Drawing.Point(343, 227)
        Me.lblDefaultColorVaegirsBox.Name = "lblDefaultColorVaegirsBox"
        Me.lblDefaultColorVaegirsBox.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorVaegirsBox.TabIndex = 23
        '
        'lblDefaultColorPlayerPartyBox
        '
        Me.lblDefaultColorPlayerPartyBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorPlayerPartyBox.Location = New System.Drawing.Point(343, 139)
        Me.lblDefaultColorPlayerPartyBox.Name = "lblDefaultColorPlayerPartyBox"
        Me.lblDefaultColorPlayerPartyBox.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorPlayerPartyBox.TabIndex = 22
        '
        'lblDefaultColorNordsText
        '
        Me.lblDefaultColorNordsText.AutoSize = True
        Me.lblDefaultColorNordsText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorNordsText.Location = New System.Drawing.Point(397, 287)
        Me.lblDefaultColorNordsText.Name = "lblDefaultColorNordsText"
        Me.lblDefaultColorNordsText.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorNordsText.TabIndex = 45
        Me.lblDefaultColorNordsText.Text = "图例"
        Me.lblDefaultColorNordsText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorRhodoksText
        '
        Me.lblDefaultColorRhodoksText.AutoSize = True
        Me.lblDefaultColorRhodoksText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorRhodoksText.Location = New System.Drawing.Point(397, 317)
        Me.lblDefaultColorRhodoksText.Name = "lblDefaultColorRhodoksText"
        Me.lblDefaultColorRhodoksText.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorRhodoksText.TabIndex = 44
        Me.lblDefaultColorRhodoksText.Text = "图例"
        Me.lblDefaultColorRhodoksText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorSarranidSultanateText
        '
        Me.lblDefaultColorSarranidSultanateText.AutoSize = True
        Me.lblDefaultColorSarranidSultanateText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorSarranidSultanateText.Location = New System.Drawing.Point(397, 347)
        Me.lblDefaultColorSarranidSultanateText.Name = "lblDefaultColorSarranidSultanateText"
        Me.lblDefaultColorSarranidSultanateText.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorSarranidSultanateText.TabIndex = 43
        Me.lblDefaultColorSarranidSultanateText.Text = "图例"
        Me.lblDefaultColorSarranidSultanateText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorKhergitKhanateText
        '
        Me.lblDefaultColorKhergitKhanateText.AutoSize = True
        Me.lblDefaultColorKhergitKhanateText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorKhergitKhanateText.Location = New System.Drawing.Point(397, 257)
        Me.lblDefaultColorKhergitKhanateText.Name = "lblDefaultColorKhergitKhanateText"
        Me.lblDefaultColorKhergitKhanateText.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorKhergitKhanateText.TabIndex = 42
        Me.lblDefaultColorKhergitKhanateText.Text = "图例"
        Me.lblDefaultColorKhergitKhanateText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorNordsBox
        '
        Me.lblDefaultColorNordsBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorNordsBox.Location = New System.Drawing.Point(343, 287)
        Me.lblDefaultColorNordsBox.Name = "lblDefaultColorNordsBox"
        Me.lblDefaultColorNordsBox.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorNordsBox.TabIndex = 41
        '
        'lblDefaultColorRhodoksBox
        '
        Me.lblDefaultColorRhodoksBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorRhodoksBox.Location = New System.Drawing.Point(343, 317)
        Me.lblDefaultColorRhodoksBox.Name = "lblDefaultColorRhodoksBox"
        Me.lblDefaultColorRhodoksBox.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorRhodoksBox.TabIndex = 40
        '
        'lblDefaultColorSarranidSultanateBox
        '
        Me.lblDefaultColorSarranidSultanateBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorSarranidSultanateBox.Location = New System.Drawing.Point(343, 347)
        Me.lblDefaultColorSarranidSultanateBox.Name = "lblDefaultColorSarranidSultanateBox"
        Me.lblDefaultColorSarranidSultanateBox.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorSarranidSultanateBox.TabIndex = 39
        '
        'lblDefaultColorKhergitKhanateBox
        '
        Me.lblDefaultColorKhergitKhanateBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorKhergitKhanateBox.Location = New System.Drawing.Point(343, 257)
        Me.lblDefaultColorKhergitKhanateBox.Name = "lblDefaultColorKhergitKhanateBox"
        Me.lblDefaultColorKhergitKhanateBox.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorKhergitKhanateBox.TabIndex = 38
        '
        'lblCurrentColorNordsText
        '
        Me.lblCurrentColorNordsText.AutoSize = True
        Me.lblCurrentColorNordsText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentColorNordsText.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.lblCurrentColorNordsText.Location = New System.Drawing.Point(235, 287)
        Me.lblCurrentColorNordsText.Name = "lblCurrentColorNordsText"
        Me.lblCurrentColorNordsText.Size = New System.Drawing.Size(61, 17)
        Me.lblCurrentColorNordsText.TabIndex = 37
        Me.lblCurrentColorNordsText.Text = "图例"
        Me.lblCurrentColorNordsText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentColorRhodoksText
        '
        Me.lblCurrentColorRhodoksText.AutoSize = True
        Me.lblCurrentColorRhodoksText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentColorRhodoksText.ForeColor = System.Drawing.Color.Lime
        Me.lblCurrentColorRhodoksText.Location = New System.Drawing.Point(235, 317)
        Me.lblCurrentColorRhodoksText.Name = "lblCurrentColorRhodoksText"
        Me.lblCurrentColorRhodoksText.Size = New System.Drawing.Size(61, 17)
        Me.lblCurrentColorRhodoksText.TabIndex = 36
        Me.lblCurrentColorRhodoksText.Text = "图例"
        Me.lblCurrentColorRhodoksText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentColorSarranidSultanateText
        '
        Me.lblCurrentColorSarranidSultanateText.AutoSize = True
        Me.lblCurrentColorSarranidSultanateText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentColorSarranidSultanateText.ForeColor = System.Drawing.Color.Yellow
        Me.lblCurrentColorSarranidSultanateText.Location = New System.Drawing.Point(235, 347)
        Me.lblCurrentColorSarranidSultanateText.Name = "lblCurrentColorSarranidSultanateText"
        Me.lblCurrentColorSarranidSultanateText.Size = New System.Drawing.Size(61, 17)
        Me.lblCurrentColorSarranidSultanateText.TabIndex = 35
        Me.lblCurrentColorSarranidSultanateText.Text = "图例"
        Me.lblCurrentColorSarranidSultanateText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentColorKhergitKhanateText
        '
        Me.lblCurrentColorKhergitKhanateText.AutoSize = True
        Me.lblCurrentColorKhergitKhanateText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentColorKhergitKhanateText.ForeColor = System.Drawing.Color.Purple
        Me.lblCurrentColorKhergitKhanateText.Location = New System.Drawing.Point(235, 257)
        Me.lblCurrentColorKhergitKhanateText.Name = "lblCurrentColorKhergitKhanateText"
        Me.lblCurrentColorKhergitKhanateText.Size = New System.Drawing.Size(61, 17)
        Me.lblCurrentColorKhergitKhanateText.TabIndex = 34
        Me.lblCurrentColorKhergitKhanateText.Text = "图例"
        Me.lblCurrentColorKhergitKhanateText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentColorNordsBox
        '
        Me.lblCurrentColorNordsBox.BackColor = System.Drawing.Color.LightSkyBlue
        Me.lblCurrentColorNordsBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentColorNordsBox.Location = New System.Drawing.Point(181, 287)
        Me.lblCurrentColorNordsBox.Name = "lblCurrentColorNordsBox"
        Me.lblCurrentColorNordsBox.Size = New System.Drawing.Size(48, 21)
        Me.lblCurrentColorNordsBox.TabIndex = 33
        '
        'lblCurrentColorRhodoksBox
        '
        Me.lblCurrentColorRhodoksBox.BackColor = System.Drawing.Color.Lime
        Me.lblCurrentColorRhodoksBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentColorRhodoksBox.Location = New System.Drawing.Point(181, 317)
        Me.lblCurrentColorRhodoksBox.Name = "lblCurrentColorRhodoksBox"
        Me.lblCurrentColorRhodoksBox.Size = New System.Drawing.Size(48, 21)
        Me.lblCurrentColorRhodoksBox.TabIndex = 32
        '
        'lblCurrentColorSarranidSultanateBox
        '
        Me.lblCurrentColorSarranidSultanateBox.BackColor = System.Drawing.Color.Yellow
        Me.lblCurrentColorSarranidSultanateBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentColorSarranidSultanateBox.Location = New System.Drawing.Point(181, 347)
        Me.lblCurrentColorSarranidSultanateBox.Name = "lblCurrentColorSarranidSultanateBox"
        Me.lblCurrentColorSarranidSultanateBox.Size = New System.Drawing.Size(48, 21)
        Me.lblCurrentColorSarranidSultanateBox.TabIndex = 31
        '
        'lblCurrentColorKhergitKhanateBox
        '
        Me.lblCurrentColorKhergitKhanateBox.BackColor = System.Drawing.Color.Purple
        Me.lblCurrentColorKhergitKhanateBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentColorKhergitKhanateBox.Location = New System.Drawing.Point(181, 257)
        Me.lblCurrentColorKhergitKhanateBox.Name = "lblCurrentColorKhergitKhanateBox"
        Me.lblCurrentColorKhergitKhanateBox.Size = New System.Drawing.Size(48, 21)
        Me.lblCurrentColorKhergitKhanateBox.TabIndex = 30
        '
        'lblDefaultColorOutlawsText
        '
        Me.lblDefaultColorOutlawsText.AutoSize = True
        Me.lblDefaultColorOutlawsText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorOutlawsText.Location = New System.Drawing.Point(397, 377)
        Me.lblDefaultColorOutlawsText.Name = "lblDefaultColorOutlawsText"
        Me.lblDefaultColorOutlawsText.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorOutlawsText.TabIndex = 57
        Me.lblDefaultColorOutlawsText.Text = "图例"
        Me.lblDefaultColorOutlawsText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorDesertersText
        '
        Me.lblDefaultColorDesertersText.AutoSize = True
        Me.lblDefaultColorDesertersText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorDesertersText.Location = New System.Drawing.Point(397, 407)
        Me.lblDefaultColorDesertersText.Name = "lblDefaultColorDesertersText"
        Me.lblDefaultColorDesertersText.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorDesertersText.TabIndex = 56
        Me.lblDefaultColorDesertersText.Text = "图例"
        Me.lblDefaultColorDesertersText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorManhuntersText
        '
        Me.lblDefaultColorManhuntersText.AutoSize = True
        Me.lblDefaultColorManhuntersText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorManhuntersText.Location = New System.Drawing.Point(397, 437)
        Me.lblDefaultColorManhuntersText.Name = "lblDefaultColorManhuntersText"
        Me.lblDefaultColorManhuntersText.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorManhuntersText.TabIndex = 55
        Me.lblDefaultColorManhuntersText.Text = "图例"
        Me.lblDefaultColorManhuntersText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorOutlawsBox
        '
        Me.lblDefaultColorOutlawsBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorOutlawsBox.Location = New System.Drawing.Point(343, 377)
        Me.lblDefaultColorOutlawsBox.Name = "lblDefaultColorOutlawsBox"
        Me.lblDefaultColorOutlawsBox.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorOutlawsBox.TabIndex = 54
        '
        'lblDefaultColorDesertersBox
        '
        Me.lblDefaultColorDesertersBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorDesertersBox.Location = New System.Drawing.Point(343, 407)
        Me.lblDefaultColorDesertersBox.Name = "lblDefaultColorDesertersBox"
        Me.lblDefaultColorDesertersBox.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorDesertersBox.TabIndex = 53
        '
        'lblDefaultColorManhuntersBox
        '
        Me.lblDefaultColorManhuntersBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorManhuntersBox.Location = New System.Drawing.Point(343, 437)
        Me.lblDefaultColorManhuntersBox.Name = "lblDefaultColorManhuntersBox"
        Me.lblDefaultColorManhuntersBox.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorManhuntersBox.TabIndex = 52
        '
        'lblCurrentColorOutlawsText
        '
        Me.lblCurrentColorOutlawsText.AutoSize = True
        Me.lblCurrentColorOutlawsText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentColorOutlawsText.ForeColor = System.Drawing.Color.Gray
        Me.lblCurrentColorOutlawsText.Location = New System.Drawing.Point(235, 377)
        Me.lblCurrentColorOutlawsText.Name = "lblCurrentColorOutlawsText"
        Me.lblCurrentColorOutlawsText.Size = New System.Drawing.Size(61, 17)
        Me.lblCurrentColorOutlawsText.TabIndex = 51
        Me.lblCurrentColorOutlawsText.Text = "图例"
        Me.lblCurrentColorOutlawsText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentColorDesertersText
        '
        Me.lblCurrentColorDesertersText.AutoSize = True
        Me.lblCurrentColorDesertersText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentColorDesertersText.ForeColor = System.Drawing.Color.Gray
        Me.lblCurrentColorDesertersText.Location = New System.Drawing.Point(235, 407)
        Me.lblCurrentColorDesertersText.Name = "lblCurrentColorDesertersText"
        Me.lblCurrentColorDesertersText.Size = New System.Drawing.Size(61, 17)
        Me.lblCurrentColorDesertersText.TabIndex = 50
        Me.lblCurrentColorDesertersText.Text = "图例"
        Me.lblCurrentColorDesertersText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentColorManhuntersText
        '
        Me.lblCurrentColorManhuntersText.AutoSize = True
        Me.lblCurrentColorManhuntersText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentColorManhuntersText.ForeColor = System.Drawing.Color.Gray
        Me.lblCurrentColorManhuntersText.Location = New System.Drawing.Point(235, 437)
        Me.lblCurrentColorManhuntersText.Name = "lblCurrentColorManhuntersText"
        Me.lblCurrentColorManhuntersText.Size = New System.Drawing.Size(61, 17)
        Me.lblCurrentColorManhuntersText.TabIndex = 49
        Me.lblCurrentColorManhuntersText.Text = "图例"
        Me.lblCurrentColorManhuntersText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCurrentColorOutlawsBox
        '
        Me.lblCurrentColorOutlawsBox.BackColor = System.Drawing.Color.Gray
        Me.lblCurrentColorOutlawsBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentColorOutlawsBox.Location = New System.Drawing.Point(181, 377)
        Me.lblCurrentColorOutlawsBox.Name = "lblCurrentColorOutlawsBox"
        Me.lblCurrentColorOutlawsBox.Size = New System.Drawing.Size(48, 21)
        Me.lblCurrentColorOutlawsBox.TabIndex = 48
        '
        'lblCurrentColorDesertersBox
        '
        Me.lblCurrentColorDesertersBox.BackColor = System.Drawing.Color.Gray
        Me.lblCurrentColorDesertersBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentColorDesertersBox.Location = New System.Drawing.Point(181, 407)
        Me.lblCurrentColorDesertersBox.Name = "lblCurrentColorDesertersBox"
        Me.lblCurrentColorDesertersBox.Size = New System.Drawing.Size(48, 21)
        Me.lblCurrentColorDesertersBox.TabIndex = 47
        '
        'lblCurrentColorManhuntersBox
        '
        Me.lblCurrentColorManhuntersBox.BackColor = System.Drawing.Color.Gray
        Me.lblCurrentColorManhuntersBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCurrentColorManhuntersBox.Location = New System.Drawing.Point(181, 437)
        Me.lblCurrentColorManhuntersBox.Name = "lblCurrentColorManhuntersBox"
        Me.lblCurrentColorManhuntersBox.Size = New System.Drawing.Size(48, 21)
        Me.lblCurrentColorManhuntersBox.TabIndex = 46
        '
        'lblDefaultColorOutlawsText2
        '
        Me.lblDefaultColorOutlawsText2.AutoSize = True
        Me.lblDefaultColorOutlawsText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorOutlawsText2.Location = New System.Drawing.Point(531, 377)
        Me.lblDefaultColorOutlawsText2.Name = "lblDefaultColorOutlawsText2"
        Me.lblDefaultColorOutlawsText2.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorOutlawsText2.TabIndex = 80
        Me.lblDefaultColorOutlawsText2.Text = "图例"
        Me.lblDefaultColorOutlawsText2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorDesertersText2
        '
        Me.lblDefaultColorDesertersText2.AutoSize = True
        Me.lblDefaultColorDesertersText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorDesertersText2.Location = New System.Drawing.Point(531, 407)
        Me.lblDefaultColorDesertersText2.Name = "lblDefaultColorDesertersText2"
        Me.lblDefaultColorDesertersText2.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorDesertersText2.TabIndex = 79
        Me.lblDefaultColorDesertersText2.Text = "图例"
        Me.lblDefaultColorDesertersText2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorManhuntersText2
        '
        Me.lblDefaultColorManhuntersText2.AutoSize = True
        Me.lblDefaultColorManhuntersText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorManhuntersText2.Location = New System.Drawing.Point(531, 437)
        Me.lblDefaultColorManhuntersText2.Name = "lblDefaultColorManhuntersText2"
        Me.lblDefaultColorManhuntersText2.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorManhuntersText2.TabIndex = 78
        Me.lblDefaultColorManhuntersText2.Text = "图例"
        Me.lblDefaultColorManhuntersText2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorOutlawsBox2
        '
        Me.lblDefaultColorOutlawsBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorOutlawsBox2.Location = New System.Drawing.Point(477, 377)
        Me.lblDefaultColorOutlawsBox2.Name = "lblDefaultColorOutlawsBox2"
        Me.lblDefaultColorOutlawsBox2.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorOutlawsBox2.TabIndex = 77
        '
        'lblDefaultColorDesertersBox2
        '
        Me.lblDefaultColorDesertersBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorDesertersBox2.Location = New System.Drawing.Point(477, 407)
        Me.lblDefaultColorDesertersBox2.Name = "lblDefaultColorDesertersBox2"
        Me.lblDefaultColorDesertersBox2.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorDesertersBox2.TabIndex = 76
        '
        'lblDefaultColorManhuntersBox2
        '
        Me.lblDefaultColorManhuntersBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorManhuntersBox2.Location = New System.Drawing.Point(477, 437)
        Me.lblDefaultColorManhuntersBox2.Name = "lblDefaultColorManhuntersBox2"
        Me.lblDefaultColorManhuntersBox2.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorManhuntersBox2.TabIndex = 75
        '
        'lblDefaultColorNordsText2
        '
        Me.lblDefaultColorNordsText2.AutoSize = True
        Me.lblDefaultColorNordsText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorNordsText2.Location = New System.Drawing.Point(531, 287)
        Me.lblDefaultColorNordsText2.Name = "lblDefaultColorNordsText2"
        Me.lblDefaultColorNordsText2.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorNordsText2.TabIndex = 74
        Me.lblDefaultColorNordsText2.Text = "图例"
        Me.lblDefaultColorNordsText2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorRhodoksText2
        '
        Me.lblDefaultColorRhodoksText2.AutoSize = True
        Me.lblDefaultColorRhodoksText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorRhodoksText2.Location = New System.Drawing.Point(531, 317)
        Me.lblDefaultColorRhodoksText2.Name = "lblDefaultColorRhodoksText2"
        Me.lblDefaultColorRhodoksText2.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorRhodoksText2.TabIndex = 73
        Me.lblDefaultColorRhodoksText2.Text = "图例"
        Me.lblDefaultColorRhodoksText2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorKhergitKhanateText2
        '
        Me.lblDefaultColorKhergitKhanateText2.AutoSize = True
        Me.lblDefaultColorKhergitKhanateText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorKhergitKhanateText2.Location = New System.Drawing.Point(531, 257)
        Me.lblDefaultColorKhergitKhanateText2.Name = "lblDefaultColorKhergitKhanateText2"
        Me.lblDefaultColorKhergitKhanateText2.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorKhergitKhanateText2.TabIndex = 71
        Me.lblDefaultColorKhergitKhanateText2.Text = "图例"
        Me.lblDefaultColorKhergitKhanateText2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorNordsBox2
        '
        Me.lblDefaultColorNordsBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorNordsBox2.Location = New System.Drawing.Point(477, 287)
        Me.lblDefaultColorNordsBox2.Name = "lblDefaultColorNordsBox2"
        Me.lblDefaultColorNordsBox2.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorNordsBox2.TabIndex = 70
        '
        'lblDefaultColorRhodoksBox2
        '
        Me.lblDefaultColorRhodoksBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorRhodoksBox2.Location = New System.Drawing.Point(477, 317)
        Me.lblDefaultColorRhodoksBox2.Name = "lblDefaultColorRhodoksBox2"
        Me.lblDefaultColorRhodoksBox2.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorRhodoksBox2.TabIndex = 69
        '
        'lblDefaultColorKhergitKhanateBox2
        '
        Me.lblDefaultColorKhergitKhanateBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorKhergitKhanateBox2.Location = New System.Drawing.Point(477, 257)
        Me.lblDefaultColorKhergitKhanateBox2.Name = "lblDefaultColorKhergitKhanateBox2"
        Me.lblDefaultColorKhergitKhanateBox2.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorKhergitKhanateBox2.TabIndex = 67
        '
        'lblDefaultColorPlayerKingdomText2
        '
        Me.lblDefaultColorPlayerKingdomText2.AutoSize = True
        Me.lblDefaultColorPlayerKingdomText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorPlayerKingdomText2.Location = New System.Drawing.Point(531, 167)
        Me.lblDefaultColorPlayerKingdomText2.Name = "lblDefaultColorPlayerKingdomText2"
        Me.lblDefaultColorPlayerKingdomText2.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorPlayerKingdomText2.TabIndex = 66
        Me.lblDefaultColorPlayerKingdomText2.Text = "图例"
        Me.lblDefaultColorPlayerKingdomText2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorSwadiaText2
        '
        Me.lblDefaultColorSwadiaText2.AutoSize = True
        Me.lblDefaultColorSwadiaText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorSwadiaText2.Location = New System.Drawing.Point(531, 197)
        Me.lblDefaultColorSwadiaText2.Name = "lblDefaultColorSwadiaText2"
        Me.lblDefaultColorSwadiaText2.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorSwadiaText2.TabIndex = 65
        Me.lblDefaultColorSwadiaText2.Text = "图例"
        Me.lblDefaultColorSwadiaText2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorVaegirsText2
        '
        Me.lblDefaultColorVaegirsText2.AutoSize = True
        Me.lblDefaultColorVaegirsText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorVaegirsText2.Location = New System.Drawing.Point(531, 227)
        Me.lblDefaultColorVaegirsText2.Name = "lblDefaultColorVaegirsText2"
        Me.lblDefaultColorVaegirsText2.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorVaegirsText2.TabIndex = 64
        Me.lblDefaultColorVaegirsText2.Text = "图例"
        Me.lblDefaultColorVaegirsText2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorPlayerPartyText2
        '
        Me.lblDefaultColorPlayerPartyText2.AutoSize = True
        Me.lblDefaultColorPlayerPartyText2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDefaultColorPlayerPartyText2.Location = New System.Drawing.Point(531, 139)
        Me.lblDefaultColorPlayerPartyText2.Name = "lblDefaultColorPlayerPartyText2"
        Me.lblDefaultColorPlayerPartyText2.Size = New System.Drawing.Size(61, 17)
        Me.lblDefaultColorPlayerPartyText2.TabIndex = 63
        Me.lblDefaultColorPlayerPartyText2.Text = "图例"
        Me.lblDefaultColorPlayerPartyText2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDefaultColorPlayerKingdomBox2
        '
        Me.lblDefaultColorPlayerKingdomBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorPlayerKingdomBox2.Location = New System.Drawing.Point(477, 167)
        Me.lblDefaultColorPlayerKingdomBox2.Name = "lblDefaultColorPlayerKingdomBox2"
        Me.lblDefaultColorPlayerKingdomBox2.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorPlayerKingdomBox2.TabIndex = 62
        '
        'lblDefaultColorSwadiaBox2
        '
        Me.lblDefaultColorSwadiaBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorSwadiaBox2.Location = New System.Drawing.Point(477, 197)
        Me.lblDefaultColorSwadiaBox2.Name = "lblDefaultColorSwadiaBox2"
        Me.lblDefaultColorSwadiaBox2.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorSwadiaBox2.TabIndex = 61
        '
        'lblDefaultColorVaegirsBox2
        '
        Me.lblDefaultColorVaegirsBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorVaegirsBox2.Location = New System.Drawing.Point(477, 227)
        Me.lblDefaultColorVaegirsBox2.Name = "lblDefaultColorVaegirsBox2"
        Me.lblDefaultColorVaegirsBox2.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorVaegirsBox2.TabIndex = 60
        '
        'lblDefaultColorPlayerPartyBox2
        '
        Me.lblDefaultColorPlayerPartyBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDefaultColorPlayerPartyBox2.Location = New System.Drawing.Point(477, 139)
        Me.lblDefaultColorPlayerPartyBox2.Name = "lblDefaultColorPlayerPartyBox2"
        Me.lblDefaultColorPlayerPartyBox2.Size = New System.Drawing.Size(48, 21)
        Me.lblDefaultColorPlayerPartyBox2.TabIndex = 59
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(474, 89)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(108, 36)
        Me.Label37.TabIndex = 58
        Me.Label37.Text = "默认（原版）"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Blue
        Me.Label15.Location = New System.Drawing.Point(145, 15)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(453, 74)
        Me.Label15.TabIndex = 81
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'ucFactionColors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblDefaultColorOutlawsText2)
        Me.Controls.Add(Me.lblDefaultColorDesertersText2)
        Me.Controls.Add(Me.lblDefaultColorManhuntersText2)
        Me.Controls.Add(Me.lblDefaultColorOutlawsBox2)
        Me.Controls.Add(Me.lblDefaultColorDesertersBox2)
        Me.Controls.Add(Me.lblDefaultColorManhuntersBox2)
        Me.Controls.Add(Me.lblDefaultColorNordsText2)
        Me.Controls.Add(Me.lblDefaultColorRhodoksText2)
        Me.Controls.Add(Me.lblDefaultColorKhergitKhanateText2)
        Me.Controls.Add(Me.lblDefaultColorNordsBox2)
        Me.Controls.Add(Me.lblDefaultColorRhodoksBox2)
        Me.Controls.Add(Me.lblDefaultColorKhergitKhanateBox2)
        Me.Controls.Add(Me.lblDefaultColorPlayerKingdomText2)
        Me.Controls.Add(Me.lblDefaultColorSwadiaText2)
        Me.Controls.Add(Me.lblDefaultColorVaegirsText2)
        Me.Controls.Add(Me.lblDefaultColorPlayerPartyText2)
        Me.Controls.Add(Me.lblDefaultColorPlayerKingdomBox2)
        Me.Controls.Add(Me.lblDefaultColorSwadiaBox2)
        Me.Controls.Add(Me.lblDefaultColorVaegirsBox2)
        Me.Controls.Add(Me.lblDefaultColorPlayerPartyBox2)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.lblDefaultColorOutlawsText)
        Me.Controls.Add(Me.lblDefaultColorDesertersText)
        Me.Controls.Add(Me.lblDefaultColorManhuntersText)
        Me.Controls.Add(Me.lblDefaultColorOutlawsBox)
        Me.Controls.Add(Me.lblDefaultColorDesertersBox)
        Me.Controls.Add(Me.lblDefaultColorManhuntersBox)
        Me.Controls.Add(Me.lblCurrentColorOutlawsText)
        Me.Controls.Add(Me.lblCurrentColorDesertersText)
        Me.Controls.Add(Me.lblCurrentColorManhuntersText)
        Me.Controls.Add(Me.lblCurrentColorOutlawsBox)
        Me.Controls.Add(Me.lblCurrentColorDesertersBox)
        Me.Controls.Add(Me.lblCurrentColorManhuntersBox)
        Me.Controls.Add(Me.lblDefaultColorNordsText)
        Me.Controls.Add(Me.lblDefaultColorRhodoksText)
        Me.Controls.Add(Me.lblDefaultColorSarranidSultanateText)
        Me.Controls.Add(Me.lblDefaultColorKhergitKhanateText)
        Me.Controls.Add(Me.lblDefaultColorNordsBox)
        Me.Controls.Add(Me.lblDefaultColorRhodoksBox)
        Me.Controls.Add(Me.lblDefaultColorSarranidSultanateBox)
        Me.Controls.Add(Me.lblDefaultColorKhergitKhanateBox)
        Me.Controls.Add(Me.lblCurrentColorNordsText)
        Me.Controls.Add(Me.lblCurrentColorRhodoksText)
        Me.Controls.Add(Me.lblCurrentColorSarranidSultanateText)
        Me.Controls.Add(Me.lblCurrentColorKhergitKhanateText)
        Me.Controls.Add(Me.lblCurrentColorNordsBox)
        Me.Controls.Add(Me.lblCurrentColorRhodoksBox)
        Me.Controls.Add(Me.lblCurrentColorSarranidSultanateBox)
        Me.Controls.Add(Me.lblCurrentColorKhergitKhanateBox)
        Me.Controls.Add(Me.lblDefaultColorPlayerKingdomText)
        Me.Controls.Add(Me.lblDefaultColorSwadiaText)
        Me.Controls.Add(Me.lblDefaultColorVaegirsText)
        Me.Controls.Add(Me.lblDefaultColorPlayerPartyText)
        Me.Controls.Add(Me.lblDefaultColorPlayerKingdomBox)
        Me.Controls.Add(Me.lblDefaultColorSwadiaBox)
        Me.Controls.Add(Me.lblDefaultColorVaegirsBox)
        Me.Controls.Add(Me.lblDefaultColorPlayerPartyBox)
        Me.Controls.Add(Me.lblCurrentColorPlayerKingdomText)
        Me.Controls.Add(Me.lblCurrentColorSwadiaText)
        Me.Controls.Add(Me.lblCurrentColorVaegirsText)
        Me.Controls.Add(Me.lblCurrentColorPlayerPartyText)
        Me.Controls.Add(Me.lblCurrentColorPlayerKingdomBox)
        Me.Controls.Add(Me.lblCurrentColorSwadiaBox)
        Me.Controls.Add(Me.lblCurrentColorVaegirsBox)
        Me.Controls.Add(Me.lblCurrentColorPlayerPartyBox)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucFactionColors"
        Me.Size = New System.Drawing.Size(607, 467)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorPlayerPartyBox As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorVaegirsBox As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorSwadiaBox As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorPlayerKingdomBox As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorPlayerPartyText As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorVaegirsText As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorSwadiaText As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorPlayerKingdomText As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorPlayerKingdomText As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorSwadiaText As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorVaegirsText As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorPlayerPartyText As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorPlayerKingdomBox As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorSwadiaBox As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorVaegirsBox As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorPlayerPartyBox As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorNordsText As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorRhodoksText As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorSarranidSultanateText As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorKhergitKhanateText As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorNordsBox As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorRhodoksBox As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorSarranidSultanateBox As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorKhergitKhanateBox As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorNordsText As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorRhodoksText As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorSarranidSultanateText As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorKhergitKhanateText As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorNordsBox As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorRhodoksBox As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorSarranidSultanateBox As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorKhergitKhanateBox As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorOutlawsText As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorDesertersText As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorManhuntersText As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorOutlawsBox As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorDesertersBox As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorManhuntersBox As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorOutlawsText As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorDesertersText As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorManhuntersText As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorOutlawsBox As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorDesertersBox As System.Windows.Forms.Label
    Friend WithEvents lblCurrentColorManhuntersBox As System.Windows.Forms.Label
    Friend WithEvents FactionColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents lblDefaultColorOutlawsText2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorDesertersText2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorManhuntersText2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorOutlawsBox2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorDesertersBox2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorManhuntersBox2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorNordsText2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorRhodoksText2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorKhergitKhanateText2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorNordsBox2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorRhodoksBox2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorKhergitKhanateBox2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorPlayerKingdomText2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorSwadiaText2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorVaegirsText2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorPlayerPartyText2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorPlayerKingdomBox2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorSwadiaBox2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorVaegirsBox2 As System.Windows.Forms.Label
    Friend WithEvents lblDefaultColorPlayerPartyBox2 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label

End Class
End Namespace
