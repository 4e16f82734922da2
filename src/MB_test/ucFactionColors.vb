' Lets the user pick display colors for the player party, player kingdom, several kingdoms and
' outlaw groups, with two kinds of label pair per faction: a "current" box and text label, and
' "default" swatches. Clicking a current box opens the shared FactionColorDialog through
' SetCurrentColor and applies the chosen color only when the dialog returns OK. SetDefaultColors
' fills two rows of default swatches from packed RGB integers via ConvertIntToColor. Clicking a
' default swatch copies that swatch's BackColor into the matching current box and text.
' ConvertIntToColor and ConvertColorToInt translate between those integers and opaque Color
' values.
Namespace MB_test
''' <summary>
''' The current labels are the only state that changes after start-up. The default labels act as a
''' read-only palette once SetDefaultColors has filled them.
''' </summary>
Public Class ucFactionColors


    ''' <summary>
    ''' Runs when lblCurrentColorPlayerPartyBox is clicked, whatever the handler's own name
    ''' suggests. Each current-color handler follows the same steps: show the dialog, and on OK read
    ''' FactionColorDialog.Color right away, while it still holds the user's choice.
    ''' </summary>
    Private Sub lblCurrentColorPlayerFactionBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorPlayerPartyBox.Click
        Dim result As DialogResult = SetCurrentColor()
        ' Cancel, or any result other than OK, leaves both labels unchanged, so closing the dialog
        ' never resets a color.
        If result = DialogResult.OK Then
            ' The box shows the color as its background and the paired text label shows it as its
            ' text color, so the swatch and its caption always change together.
            Me.lblCurrentColorPlayerPartyBox.BackColor = FactionColorDialog.Color
            Me.lblCurrentColorPlayerPartyText.ForeColor = FactionColorDialog.Color
        End If
    End Sub
    ''' <summary>
    ''' Bound to the player-kingdom box. It writes to the PlayerKingdom labels even though the
    ''' method name mentions supporters.
    ''' </summary>
    Private Sub lblCurrentColorPlayerSupportersBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorPlayerKingdomBox.Click
        Dim result As DialogResult = SetCurrentColor()
        If result = DialogResult.OK Then
            Me.lblCurrentColorPlayerKingdomBox.BackColor = FactionColorDialog.Color
            Me.lblCurrentColorPlayerKingdomText.ForeColor = FactionColorDialog.Color
        End If
    End Sub
    Private Sub lblCurrentColorSwadiaBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorSwadiaBox.Click
        Dim result As DialogResult = SetCurrentColor()
        If result = DialogResult.OK Then
            Me.lblCurrentColorSwadiaBox.BackColor = FactionColorDialog.Color
            Me.lblCurrentColorSwadiaText.ForeColor = FactionColorDialog.Color
        End If
    End Sub
    Private Sub lblCurrentColorVaegirsBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorVaegirsBox.Click
        Dim result As DialogResult = SetCurrentColor()
        If result = DialogResult.OK Then
            Me.lblCurrentColorVaegirsBox.BackColor = FactionColorDialog.Color
            Me.lblCurrentColorVaegirsText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    ''' <summary>
    ''' Same dialog-then-apply steps as the handlers above. Only the target pair of labels differs
    ''' from one kingdom to the next.
    ''' </summary>
    Private Sub lblCurrentColorKhergitKhanateBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorKhergitKhanateBox.Click
        Dim result As DialogResult = SetCurrentColor()
        If result = DialogResult.OK Then
            Me.lblCurrentColorKhergitKhanateBox.BackColor = FactionColorDialog.Color
            Me.lblCurrentColorKhergitKhanateText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorNordsBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorNordsBox.Click
        Dim result As DialogResult = SetCurrentColor()
        If result = DialogResult.OK Then
            Me.lblCurrentColorNordsBox.BackColor = FactionColorDialog.Color
            Me.lblCurrentColorNordsText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorRhodoksBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorRhodoksBox.Click
        Dim result As DialogResult = SetCurrentColor()
        If result = DialogResult.OK Then
            Me.lblCurrentColorRhodoksBox.BackColor = FactionColorDialog.Color
            Me.lblCurrentColorRhodoksText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorSarranidSultanateBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorSarranidSultanateBox.Click
        Dim result As DialogResult = SetCurrentColor()
        If result = DialogResult.OK Then
            Me.lblCurrentColorSarranidSultanateBox.BackColor = FactionColorDialog.Color
            Me.lblCurrentColorSarranidSultanateText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    ''' <summary>
    ''' The outlaw-group handlers, for outlaws, deserters and manhunters, work exactly like the
    ''' kingdom ones. Each edits only its own Box and Text labels.
    ''' </summary>
    Private Sub lblCurrentColorOutlawsBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorOutlawsBox.Click
        Dim result As DialogResult = SetCurrentColor()
        If result = DialogResult.OK Then
            Me.lblCurrentColorOutlawsBox.BackColor = FactionColorDialog.Color
            Me.lblCurrentColorOutlawsText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorDesertersBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorDesertersBox.Click
        Dim result As DialogResult = SetCurrentColor()
        If result = DialogResult.OK Then
            Me.lblCurrentColorDesertersBox.BackColor = FactionColorDialog.Color
            Me.lblCurrentColorDesertersText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    Private Sub lblCurrentColorManhuntersBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurrentColorManhuntersBox.Click
        Dim result As DialogResult = SetCurrentColor()
        If result = DialogResult.OK Then
            Me.lblCurrentColorManhuntersBox.BackColor = FactionColorDialog.Color
            Me.lblCurrentColorManhuntersText.ForeColor = FactionColorDialog.Color
        End If
    End Sub

    ''' <summary>
    ''' Fills every default swatch from integer literals. The default-click handlers below copy from
    ''' these labels, so this has to run before those clicks mean anything. Until then a default
    ''' click copies whatever BackColor the label already had. Each literal is decoded by
    ''' ConvertIntToColor, so its top byte is ignored and the result is fully opaque.
    ''' </summary>
    Public Sub SetDefaultColors()
        'party colors
        Me.lblDefaultColorPlayerPartyBox.BackColor = ConvertIntToColor(11184810)
        ' The text label gets the same value as its box, so the caption shows the swatch color in
        ' its lettering.
        Me.lblDefaultColorPlayerPartyText.ForeColor = ConvertIntToColor(11184810)

        'kingdom colors
        Me.lblDefaultColorPlayerKingdomBox.BackColor = ConvertIntToColor(16729139)
        ' Each kingdom appears as a Box/Text pair, and both members of a pair always receive the
        ' same literal.
        Me.lblDefaultColorPlayerKingdomText.ForeColor = ConvertIntToColor(16729139)
        Me.lblDefaultColorSwadiaBox.BackColor = ConvertIntToColor(15628100)
        Me.lblDefaultColorSwadiaText.ForeColor = ConvertIntToColor(15628100)
        Me.lblDefaultColorVaegirsBox.BackColor = ConvertIntToColor(13417369)
        Me.lblDefaultColorVaegirsText.ForeColor = ConvertIntToColor(13417369)
        Me.lblDefaultColorKhergitKhanateBox.BackColor = ConvertIntToColor(13408767)
        Me.lblDefaultColorKhergitKhanateText.ForeColor = ConvertIntToColor(13408767)
        Me.lblDefaultColorNordsBox.BackColor = ConvertIntToColor(3399133)
        Me.lblDefaultColorNordsText.ForeColor = ConvertIntToColor(3399133)
        Me.lblDefaultColorRhodoksBox.BackColor = ConvertIntToColor(3398963)
        Me.lblDefaultColorRhodoksText.ForeColor = ConvertIntToColor(3398963)
        Me.lblDefaultColorSarranidSultanateBox.BackColor = ConvertIntToColor(14540083)
        Me.lblDefaultColorSarranidSultanateText.ForeColor = ConvertIntToColor(14540083)

        'other groups
        Me.lblDefaultColorOutlawsBox.BackColor = ConvertIntToColor(8947848)
        Me.lblDefaultColorOutlawsText.ForeColor = ConvertIntToColor(8947848)
        ' Outlaws and deserters receive the same value, so their default swatches are identical.
        ' Picking either one gives the same current color.
        Me.lblDefaultColorDesertersBox.BackColor = ConvertIntToColor(8947848)
        Me.lblDefaultColorDesertersText.ForeColor = ConvertIntToColor(8947848)
        Me.lblDefaultColorManhuntersBox.BackColor = ConvertIntToColor(11184810)
        Me.lblDefaultColorManhuntersText.ForeColor = ConvertIntToColor(11184810)

        'party colors
        Me.lblDefaultColorPlayerPartyBox2.BackColor = ConvertIntToColor(11184810)
        ' Second row of defaults. It is an independent table: a faction's value here need not
        ' match its first-row value, for example Swadia gets 15628100 above but 14518340 here.
        Me.lblDefaultColorPlayerPartyText2.ForeColor = ConvertIntToColor(11184810)

        'kingdom colors
        Me.lblDefaultColorPlayerKingdomBox2.BackColor = ConvertIntToColor(11184810)
        Me.lblDefaultColorPlayerKingdomText2.ForeColor = ConvertIntToColor(11184810)
        ' Several second-row values reappear under different factions in the first row, such as
        ' 3398963 and 3399133. Editing one literal therefore does not update the others.
        Me.lblDefaultColorSwadiaBox2.BackColor = ConvertIntToColor(14518340)
        Me.lblDefaultColorSwadiaText2.ForeColor = ConvertIntToColor(14518340)
        Me.lblDefaultColorVaegirsBox2.BackColor = ConvertIntToColor(3398963)
        Me.lblDefaultColorVaegirsText2.ForeColor = ConvertIntToColor(3398963)
        Me.lblDefaultColorKhergitKhanateBox2.BackColor = ConvertIntToColor(13408767)
        Me.lblDefaultColorKhergitKhanateText2.ForeColor = ConvertIntToColor(13408767)
        Me.lblDefaultColorNordsBox2.BackColor = ConvertIntToColor(14540083)
        Me.lblDefaultColorNordsText2.ForeColor = ConvertIntToColor(14540083)
        Me.lblDefaultColorRhodoksBox2.BackColor = ConvertIntToColor(3399133)
        Me.lblDefaultColorRhodoksText2.ForeColor = ConvertIntToColor(3399133)

        'other groups
        Me.lblDefaultColorOutlawsBox2.BackColor = ConvertIntToColor(8947848)
        Me.lblDefaultColorOutlawsText2.ForeColor = ConvertIntToColor(8947848)
        Me.lblDefaultColorDesertersBox2.BackColor = ConvertIntToColor(8947848)
        Me.lblDefaultColorDesertersText2.ForeColor = ConvertIntToColor(8947848)
        Me.lblDefaultColorManhuntersBox2.BackColor = ConvertIntToColor(11184810)
        Me.lblDefaultColorManhuntersText2.ForeColor = ConvertIntToColor(11184810)

    End Sub

    ''' <summary>
    ''' Copies the first-row player-party default into the current player-party labels. Both targets
    ''' take the default box's BackColor, never the default text label's ForeColor, so the default
    ''' Text labels are only read for display.
    ''' </summary>
    Private Sub lblDefaultColorPlayerFactionBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorPlayerPartyBox.Click
        Me.lblCurrentColorPlayerPartyBox.BackColor = Me.lblDefaultColorPlayerPartyBox.BackColor
        Me.lblCurrentColorPlayerPartyText.ForeColor = Me.lblDefaultColorPlayerPartyBox.BackColor
    End Sub

    ''' <summary>
    ''' Row-2 variant: the same target labels, but the source is the second default swatch.
    ''' Whichever default was clicked last wins.
    ''' </summary>
    Private Sub lblDefaultColorPlayerFactionBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorPlayerPartyBox2.Click
        Me.lblCurrentColorPlayerPartyBox.BackColor = Me.lblDefaultColorPlayerPartyBox2.BackColor
        Me.lblCurrentColorPlayerPartyText.ForeColor = Me.lblDefaultColorPlayerPartyBox2.BackColor
    End Sub

    ''' <summary>
    ''' Player-kingdom counterpart of the party handlers. It writes the PlayerKingdom current
    ''' labels, whatever the name says.
    ''' </summary>
    Private Sub lblDefaultColorPlayerSupportersBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorPlayerKingdomBox.Click
        Me.lblCurrentColorPlayerKingdomBox.BackColor = Me.lblDefaultColorPlayerKingdomBox.BackColor
        Me.lblCurrentColorPlayerKingdomText.ForeColor = Me.lblDefaultColorPlayerKingdomBox.BackColor
    End Sub

    Private Sub lblDefaultColorPlayerSupportersBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorPlayerKingdomBox2.Click
        Me.lblCurrentColorPlayerKingdomBox.BackColor = Me.lblDefaultColorPlayerKingdomBox2.BackColor
        Me.lblCurrentColorPlayerKingdomText.ForeColor = Me.lblDefaultColorPlayerKingdomBox2.BackColor
    End Sub

    ''' <summary>
    ''' Each kingdom follows the same pattern: one handler per default row, both writing to that
    ''' kingdom's single pair of current labels.
    ''' </summary>
    Private Sub lblDefaultColorSwadiaBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorSwadiaBox.Click
        Me.lblCurrentColorSwadiaBox.BackColor = Me.lblDefaultColorSwadiaBox.BackColor
        Me.lblCurrentColorSwadiaText.ForeColor = Me.lblDefaultColorSwadiaBox.BackColor
    End Sub

    Private Sub lblDefaultColorSwadiaBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorSwadiaBox2.Click
        Me.lblCurrentColorSwadiaBox.BackColor = Me.lblDefaultColorSwadiaBox2.BackColor
        Me.lblCurrentColorSwadiaText.ForeColor = Me.lblDefaultColorSwadiaBox2.BackColor
    End Sub

    Private Sub lblDefaultColorVaegirsBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorVaegirsBox.Click
        Me.lblCurrentColorVaegirsBox.BackColor = Me.lblDefaultColorVaegirsBox.BackColor
        Me.lblCurrentColorVaegirsText.ForeColor = Me.lblDefaultColorVaegirsBox.BackColor
    End Sub

    Private Sub lblDefaultColorVaegirsBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorVaegirsBox2.Click
        Me.lblCurrentColorVaegirsBox.BackColor = Me.lblDefaultColorVaegirsBox2.BackColor
        Me.lblCurrentColorVaegirsText.ForeColor = Me.lblDefaultColorVaegirsBox2.BackColor
    End Sub

    Private Sub lblDefaultColorKhergitKhanateBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorKhergitKhanateBox.Click
        Me.lblCurrentColorKhergitKhanateBox.BackColor = Me.lblDefaultColorKhergitKhanateBox.BackColor
        Me.lblCurrentColorKhergitKhanateText.ForeColor = Me.lblDefaultColorKhergitKhanateBox.BackColor
    End Sub

    Private Sub lblDefaultColorKhergitKhanateBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorKhergitKhanateBox2.Click
        Me.lblCurrentColorKhergitKhanateBox.BackColor = Me.lblDefaultColorKhergitKhanateBox2.BackColor
        Me.lblCurrentColorKhergitKhanateText.ForeColor = Me.lblDefaultColorKhergitKhanateBox2.BackColor
    End Sub

    Private Sub lblDefaultColorNordsBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorNordsBox.Click
        Me.lblCurrentColorNordsBox.BackColor = Me.lblDefaultColorNordsBox.BackColor
        Me.lblCurrentColorNordsText.ForeColor = Me.lblDefaultColorNordsBox.BackColor
    End Sub

    Private Sub lblDefaultColorNordsBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorNordsBox2.Click
        Me.lblCurrentColorNordsBox.BackColor = Me.lblDefaultColorNordsBox2.BackColor
        Me.lblCurrentColorNordsText.ForeColor = Me.lblDefaultColorNordsBox2.BackColor
    End Sub

    Private Sub lblDefaultColorRhodoksBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorRhodoksBox.Click
        Me.lblCurrentColorRhodoksBox.BackColor = Me.lblDefaultColorRhodoksBox.BackColor
        Me.lblCurrentColorRhodoksText.ForeColor = Me.lblDefaultColorRhodoksBox.BackColor
    End Sub

    Private Sub lblDefaultColorRhodoksBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorRhodoksBox2.Click
        Me.lblCurrentColorRhodoksBox.BackColor = Me.lblDefaultColorRhodoksBox2.BackColor
        Me.lblCurrentColorRhodoksText.ForeColor = Me.lblDefaultColorRhodoksBox2.BackColor
    End Sub

    ''' <summary>
    ''' The Sarranid Sultanate has a handler here only for the first-row default box.
    ''' </summary>
    Private Sub lblDefaultColorSarranidSultanateBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorSarranidSultanateBox.Click
        Me.lblCurrentColorSarranidSultanateBox.BackColor = Me.lblDefaultColorSarranidSultanateBox.BackColor
        Me.lblCurrentColorSarranidSultanateText.ForeColor = Me.lblDefaultColorSarranidSultanateBox.BackColor
    End Sub

    Private Sub lblDefaultColorOutlawsBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorOutlawsBox.Click
        Me.lblCurrentColorOutlawsBox.BackColor = Me.lblDefaultColorOutlawsBox.BackColor
        Me.lblCurrentColorOutlawsText.ForeColor = Me.lblDefaultColorOutlawsBox.BackColor
    End Sub

    Private Sub lblDefaultColorOutlawsBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorOutlawsBox2.Click
        Me.lblCurrentColorOutlawsBox.BackColor = Me.lblDefaultColorOutlawsBox2.BackColor
        Me.lblCurrentColorOutlawsText.ForeColor = Me.lblDefaultColorOutlawsBox2.BackColor
    End Sub

    Private Sub lblDefaultColorDesertersBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorDesertersBox.Click
        Me.lblCurrentColorDesertersBox.BackColor = Me.lblDefaultColorDesertersBox.BackColor
        Me.lblCurrentColorDesertersText.ForeColor = Me.lblDefaultColorDesertersBox.BackColor
    End Sub

    Private Sub lblDefaultColorDesertersBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorDesertersBox2.Click
        Me.lblCurrentColorDesertersBox.BackColor = Me.lblDefaultColorDesertersBox2.BackColor
        Me.lblCurrentColorDesertersText.ForeColor = Me.lblDefaultColorDesertersBox2.BackColor
    End Sub

    ''' <summary>
    ''' Manhunters' current labels can be reset from either row. In SetDefaultColors both rows hold
    ''' 11184810, so either click gives the same color.
    ''' </summary>
    Private Sub lblDefaultColorManhuntersBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorManhuntersBox.Click
        Me.lblCurrentColorManhuntersBox.BackColor = Me.lblDefaultColorManhuntersBox.BackColor
        Me.lblCurrentColorManhuntersText.ForeColor = Me.lblDefaultColorManhuntersBox.BackColor
    End Sub

    Private Sub lblDefaultColorManhuntersBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDefaultColorManhuntersBox2.Click
        Me.lblCurrentColorManhuntersBox.BackColor = Me.lblDefaultColorManhuntersBox2.BackColor
        Me.lblCurrentColorManhuntersText.ForeColor = Me.lblDefaultColorManhuntersBox2.BackColor
    End Sub

    ''' <summary>
    ''' Turns a packed integer into an opaque Color. Example: &amp;H00123456 gives A=0, R=&amp;H12,
    ''' G=&amp;H34, B=&amp;H56, which becomes A=255 with the same R, G and B. An input of
    ''' &amp;H7F123456 yields the same color, because the top byte is discarded.
    ''' </summary>
    Public Function ConvertIntToColor(ByVal intColor As Integer) As Color
        ' Color.FromArgb(Integer) reads the top byte as alpha. A plain 24-bit value such as the
        ' literals in SetDefaultColors would come out fully transparent without the next line.
        Dim tempColor As Color = Color.FromArgb(intColor)
        ' Forces alpha to 255 so labels always paint a solid color.
        Return Color.FromArgb(255, tempColor.R, tempColor.G, tempColor.B)
    End Function

    ''' <summary>
    ''' Inverse of ConvertIntToColor for opaque colors. A=255, R=&amp;H12, G=&amp;H34, B=&amp;H56
    ''' returns &amp;H00123456, which is 1193046. Thus ConvertColorToInt(ConvertIntToColor(x))
    ''' equals x And &amp;HFFFFFF.
    ''' </summary>
    Public Function ConvertColorToInt(ByVal vbColor As Color) As Integer
        ' Alpha is zeroed before ToArgb so the result stays between 0 and 16777215. Left at 255,
        ' the same color would give &HFF123456, a negative Integer, and would not match the
        ' literal form.
        vbColor = Color.FromArgb(0, vbColor.R, vbColor.G, vbColor.B)
        Return vbColor.ToArgb
    End Function

    ''' <summary>
    ''' Shows FactionColorDialog modally and hands back only its result. Callers must read
    ''' FactionColorDialog.Color themselves after an OK, because this function does not return the
    ''' color.
    ''' </summary>
    Public Function SetCurrentColor() As DialogResult
        Dim result As DialogResult = FactionColorDialog.ShowDialog()
        Return result
    End Function

    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click

    End Sub
End Class
End Namespace
