' Shows the module versions for the edition chosen in frmMain and records which one to load. When
' the form is shown, it fills the list for the Warband, WF&S or original edition and restores that
' edition's last selection. While the user picks, the notes box shows frmMain.Tweaks.ModNotes for
' that module. Load or a double-click sets okToLoad, stores the index and the prefixed name in
' modTypeTemp, then hides the form. Cancel clears okToLoad.
Namespace TweakMB
Public Class ModPreLoad

    ''' <summary>
    ''' Warband is tested before WF&amp;S, so if both flags are set, the Warband index and prefix
    ''' are used. The key is the prefix, two spaces, then the item, e.g. "WARBAND:  Native 1.143".
    ''' With no selection, -1 is stored and the key is the prefix alone.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoad.Click
        frmMain.panSettings.okToLoad = True
        If frmMain.warbandModule Then
            frmMain.panSettings.indexLastSelectedModWarband = ListBox1.SelectedIndex
            frmMain.modTypeTemp = "WARBAND:  " & ListBox1.SelectedItem
        ElseIf frmMain.wfasModule Then
            frmMain.panSettings.indexLastSelectedModWFAS = ListBox1.SelectedIndex
            frmMain.modTypeTemp = "WF&S:  " & ListBox1.SelectedItem
        Else
            frmMain.panSettings.indexLastSelectedModVanilla = ListBox1.SelectedIndex
            frmMain.modTypeTemp = "M&B:  " & ListBox1.SelectedItem
        End If

        Me.Hide()
    End Sub

    ''' <summary>
    ''' Runs the same steps as the Load button, so a double-click picks and confirms in one go.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        frmMain.panSettings.okToLoad = True
        If frmMain.warbandModule Then
            frmMain.panSettings.indexLastSelectedModWarband = ListBox1.SelectedIndex
            frmMain.modTypeTemp = "WARBAND:  " & ListBox1.SelectedItem
        ElseIf frmMain.wfasModule Then
            frmMain.panSettings.indexLastSelectedModWFAS = ListBox1.SelectedIndex
            frmMain.modTypeTemp = "WF&S:  " & ListBox1.SelectedItem
        Else
            frmMain.panSettings.indexLastSelectedModVanilla = ListBox1.SelectedIndex
            frmMain.modTypeTemp = "M&B:  " & ListBox1.SelectedItem
        End If

        Me.Hide()
    End Sub


    ''' <summary>
    ''' Builds the same prefixed key that Load stores in modTypeTemp, so the notes match the module
    ''' that would load.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If frmMain.warbandModule Then
            txtModNotes.Text = frmMain.Tweaks.ModNotes("WARBAND:  " & ListBox1.SelectedItem)
        ElseIf frmMain.wfasModule Then
            txtModNotes.Text = frmMain.Tweaks.ModNotes("WF&S:  " & ListBox1.SelectedItem)
        Else
            txtModNotes.Text = frmMain.Tweaks.ModNotes("M&B:  " & ListBox1.SelectedItem)
        End If
    End Sub

    ''' <summary>
    ''' Leaves the saved indices and modTypeTemp unchanged.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        frmMain.panSettings.okToLoad = False
        Me.Hide()
    End Sub

    Private Sub ModPreLoad_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Cleared first so the list holds only this edition's modules.
        ListBox1.Items.Clear()

        If frmMain.warbandModule Then
            ListBox1.Items.Add("Native 1.143")
            ListBox1.Items.Add("1257 AD SVN Rev 65")
            ListBox1.Items.Add("Diplomacy 4.1")
            ListBox1.Items.Add("Diplomacy 4.2")
            ListBox1.Items.Add("Floris Mod Pack 2.50")
            ListBox1.Items.Add("Floris Mod Pack 2.40")
            ListBox1.Items.Add("Brytenwalda 1.38")
            ListBox1.Items.Add("Brytenwalda 1.39")
            ListBox1.Items.Add("Native Expansion .586")
            ListBox1.Items.Add("Prophesy of Pendor 3.42")
            ListBox1.Items.Add("Sword of Damocles: Warlords 3.90")
            ' A saved index that no longer fits this edition's list is not used. Changing it fires
            ' SelectedIndexChanged, which fills the notes.
            If frmMain.panSettings.indexLastSelectedModWarband < ListBox1.Items.Count Then ListBox1.SelectedIndex = frmMain.panSettings.indexLastSelectedModWarband
        ElseIf frmMain.wfasModule Then
            ListBox1.Items.Add("Native 1.143")
            If frmMain.panSettings.indexLastSelectedModWFAS < ListBox1.Items.Count Then ListBox1.SelectedIndex = frmMain.panSettings.indexLastSelectedModWFAS

        Else
            ListBox1.Items.Add("Native 1.011")
            If frmMain.panSettings.indexLastSelectedModVanilla < ListBox1.Items.Count Then ListBox1.SelectedIndex = frmMain.panSettings.indexLastSelectedModVanilla
        End If

        ' Set last, so the dialog counts as cancelled until Load or a double-click sets it.
        frmMain.panSettings.okToLoad = False

    End Sub
End Class
End Namespace
