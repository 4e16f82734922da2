' Keeps the checkbox tweaks in step with the game's module files in both directions.
' CheckboxTweaks reads: for each named tweak it finds its row in the tweak table, then compares
' the stored value with a fixed "checked" value or searches the module text for a menu or dialog
' id, and sets the matching control. CheckboxTweaksWriter runs the same tweaks in the same order
' the other way and queues edits on one shared TweakWriter, only for enabled controls. The two
' classes repeat the same value pairs, so any change must be made in both. The writer compares
' controls with the OriginalValueControl markers, and the reader sets the tavern one directly, so
' reading has to happen before writing.
Namespace TweakMB
''' <summary>
''' Turns values already in the module data into checkbox states, one pass per kind of tweak.
''' </summary>
Public Class CheckboxTweaks
    ''' <summary>
    ''' Both fields are only set by MasterCheckboxTweaks, so every private routine below depends on
    ''' it being called first.
    ''' </summary>
    Private TweakData As TweakLibrary
    Private ModuleData As ModuleFileHolder
    ''' <summary>
    ''' Stores the table and module data, then runs the four read passes; the tweaks they touch do
    ''' not overlap, so the order among them does not matter.
    ''' </summary>
    Public Sub MasterCheckboxTweaks(ByRef TweakTable As TweakLibrary, ByRef ModData As ModuleFileHolder)
        TweakData = TweakTable
        ModuleData = ModData
        MasterStandardCheckboxTweaks()
        MasterContainsStringTweaks()
        MasterTavernKeepersBuyPrisoners()
        MasterCattleSpeed()
    End Sub

    ''' <summary>
    ''' Each call passes the value that means unchecked, then the value that means checked; the
    ''' CheckboxTweaksWriter copy must keep the same pairs.
    ''' </summary>
    Private Sub MasterStandardCheckboxTweaks()
        ProcessStandardCheckboxTweaks("Companions_DisableCompanionInteraction", "0", "1") 'checkbox tweak version 1.218b
        ProcessStandardCheckboxTweaks("Companions_DisableMoralityComplaints", "1025", "31")
        ProcessStandardCheckboxTweaks("Companions_DisablePersonalityComplaints", "1025", "31")
        ProcessStandardCheckboxTweaks("Companions_DisablePostBattleComplaints", "1025", "31")
        ProcessStandardCheckboxTweaks("Companions_PreventCompanionsFromLeaving", "1025", "31")
        ProcessStandardCheckboxTweaks("Companions_WeHangDesertersDialog", "0", "1")
        ProcessStandardCheckboxTweaks("QuestsVillage_ElderOffersAnotherQuestAfterDecline", "1", "2")
        ProcessStandardCheckboxTweaks("Misc_DisableStatLoss", "-1", "0")
        ProcessStandardCheckboxTweaks("Cattle_MoveType", "11", "10")
    End Sub

    ''' <summary>
    ''' Rows.Find searches by the table's primary key, so the tweak name must be that key; a missing
    ''' row is recorded as disabled and the control is left alone.
    ''' </summary>
    Private Sub ProcessStandardCheckboxTweaks(ByVal tweakName As String, ByVal uncheckedValue As String, ByVal checkedValue As String)
        Dim tweakRow As DataRow = TweakData.TweakTable.Rows.Find(tweakName)
        Dim isValid As Boolean
        Dim currentTweak As SingleTweak = Nothing
        If tweakRow IsNot Nothing Then
            currentTweak = New SingleTweak(tweakRow, TweakData)
        Else
            RecordDisabledTweak(tweakName, "Checkbox tweak not found", tweakName)
            Exit Sub
        End If
        ' An empty OriginalValue means the value was not found in the module, so the control is
        ' not touched at all.
        isValid = (currentTweak.OriginalValue <> "")
        If isValid Then
            If currentTweak IsNot Nothing Then
                ' Only an exact match with checkedValue counts as checked, and uncheckedValue is
                ' not used here. For example, Companions_DisableMoralityComplaints with "31" shows
                ' checked, while "1025" or any other value shows unchecked.
                If currentTweak.OriginalValue = checkedValue Then
                    UpdateTweakControl(currentTweak, "True")
                Else
                    UpdateTweakControl(currentTweak, "False")
                End If
            Else
                RecordDisabledTweak(tweakName, "Checkbox tweak not found", "")
            End If
        End If
    End Sub

    Private Sub MasterContainsStringTweaks()
        ProcessAddMeetToMenuTweaks("QuestsVillage_AddMeetToMenu", "mno_village_elder_meeting") 'checkbox tweak version 1.218b
        ProcessAddMeetToMenuTweaks("QuestsGuildMaster_AddMeetToMenu", "mno_guild_master_meeting") 'checkbox tweak version 1.218b
    End Sub

    ''' <summary>
    ''' Checked means the menu id already appears on the line after the tweak's own line; the writer
    ''' reads that same following line.
    ''' </summary>
    Private Sub ProcessAddMeetToMenuTweaks(ByVal tweakName As String, ByVal stringToLookFor As String)
        Dim lineText() As String
        Dim ln As Integer
        Dim isValid As Boolean
        Dim tweakRow As DataRow = TweakData.TweakTable.Rows.Find(tweakName)
        Dim currentTweak As SingleTweak = Nothing
        If tweakRow IsNot Nothing Then
            currentTweak = New SingleTweak(tweakRow, TweakData)
        Else
            RecordDisabledTweak(tweakName, "Checkbox tweak not found", tweakName)
            Exit Sub
        End If
        isValid = (currentTweak.OriginalValue <> "")
        If isValid Then
            If currentTweak IsNot Nothing Then
                lineText = ModuleData.GetModuleFile(currentTweak.ModuleFileName).AllLines
                ln = currentTweak.LineIndex
                ' InStr matches a substring, so any longer id that contains stringToLookFor also
                ' counts as present.
                If InStr(lineText(ln + 1), stringToLookFor) > 0 Then UpdateTweakControl(currentTweak, "True") Else UpdateTweakControl(currentTweak, "False")
            Else
                RecordDisabledTweak(tweakName, "Checkbox tweak not found", "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The checkbox has no value of its own; it is checked when a particular dialog line exists
    ''' anywhere in the Conversation file.
    ''' </summary>
    Private Sub MasterTavernKeepersBuyPrisoners() 'checkbox tweak version 1.218b
        Dim tweakTavernKeepersBuyEndRange As SingleTweak = FindTweakByName("Prisoners_TavernKeepersBuyEndRange")
        If tweakTavernKeepersBuyEndRange IsNot Nothing Then
            If tweakTavernKeepersBuyEndRange.OriginalValue <> "" Then
                ' The control is only enabled when the end-range value was found; otherwise the
                ' routine stops and leaves both the control and the row unchanged.
                frmMain.panPrisoners.chkTavernKeepersBuyPrisoners.Enabled = True
            Else
                Exit Sub
            End If
            Dim lineText() As String = ModuleData.GetModuleFile("Conversation").AllLines
            Dim tweakvalue As Boolean = False
            For i As Integer = 0 To UBound(lineText)
                ' The trailing space in the search text keeps longer dialog ids that begin with
                ' the same text from counting as a match.
                tweakvalue = InStr(lineText(i), "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners ") > 0
                If tweakvalue Then Exit For
            Next
            Dim rowspecial As DataRow = TweakData.TweakTable.Rows.Find("Prisoners_TavernKeepersBuyEndRange")
            If tweakvalue Then
                frmMain.panPrisoners.chkTavernKeepersBuyPrisoners.Checked = True
                ' This marker is what the writer compares with to decide whether an unchecked box
                ' means the dialog must be removed.
                rowspecial(TweakData.OriginalValueControlColumn) = "Checked"
            Else
                frmMain.panPrisoners.chkTavernKeepersBuyPrisoners.Checked = False
                rowspecial(TweakData.OriginalValueControlColumn) = "Unchecked"
            End If

        End If
    End Sub

    ''' <summary>
    ''' All three cattle tweaks must exist and have values; the checkbox belongs to Cattle_MoveSpeed
    ''' alone.
    ''' </summary>
    Private Sub MasterCattleSpeed() 'checkbox tweak version 1.218b
        Dim tweakAnimalSpeed As SingleTweak = FindTweakByName("Cattle_MoveSpeed")
        Dim tweakPathFindingSkill As SingleTweak = FindTweakByName("Cattle_PathFindingSkill")
        Dim tweakRidingSkill As SingleTweak = FindTweakByName("Cattle_RidingSkill")
        If tweakAnimalSpeed IsNot Nothing And tweakPathFindingSkill IsNot Nothing And tweakRidingSkill IsNot Nothing Then
            If tweakAnimalSpeed.OriginalValue <> "" And tweakPathFindingSkill.OriginalValue <> "" And tweakRidingSkill.OriginalValue <> "" Then
                ' Checked only when all three values match the set the writer puts back when the
                ' box is ticked; any one different value shows unchecked.
                If tweakAnimalSpeed.OriginalValue = "1024" And tweakPathFindingSkill.OriginalValue = "10" And tweakRidingSkill.OriginalValue = "167772160" Then
                    UpdateTweakControl(tweakAnimalSpeed, "True")
                Else
                    UpdateTweakControl(tweakAnimalSpeed, "False")
                End If
            End If
        End If
    End Sub
End Class

''' <summary>
''' Turns checkbox states back into module edits, collected on the TweakWriter given to the
''' constructor.
''' </summary>
Public Class CheckboxTweaksWriter
    Private _writer As TweakWriter
    Private _tweakDataSpecial As TweakLibrarySpecial
    Private _moduleData As ModuleFileHolder


    Public Sub New(ByVal writer As TweakWriter, ByVal tweakDataSpecial As TweakLibrarySpecial, moduleData As ModuleFileHolder)
        _writer = writer
        _tweakDataSpecial = tweakDataSpecial
        _moduleData = moduleData
    End Sub

    ''' <summary>
    ''' Returns the same writer instance it was given, now holding the queued edits from all four
    ''' passes.
    ''' </summary>
    Public Function MasterCheckboxTweaksWriter() As TweakWriter
        MasterStandardCheckboxTweaks()
        MasterAddMeetToMenuTweaks()
        MasterTavernKeepersBuyPrisoners()
        MasterCattleSpeed()
        Return _writer
    End Function

    Private Sub MasterStandardCheckboxTweaks()
        ProcessStandardCheckboxTweaks("Companions_DisableCompanionInteraction", "0", "1") 'checkbox tweak version 1.218b
        ProcessStandardCheckboxTweaks("Companions_DisableMoralityComplaints", "1025", "31")
        ProcessStandardCheckboxTweaks("Companions_DisablePersonalityComplaints", "1025", "31")
        ProcessStandardCheckboxTweaks("Companions_DisablePostBattleComplaints", "1025", "31")
        ProcessStandardCheckboxTweaks("Companions_PreventCompanionsFromLeaving", "1025", "31")
        ProcessStandardCheckboxTweaks("Companions_WeHangDesertersDialog", "0", "1")
        ProcessStandardCheckboxTweaks("QuestsVillage_ElderOffersAnotherQuestAfterDecline", "1", "2")
        ProcessStandardCheckboxTweaks("Misc_DisableStatLoss", "-1", "0")
        ProcessStandardCheckboxTweaks("Cattle_MoveType", "11", "10")
    End Sub

    ''' <summary>
    ''' Nothing is written when the tweak is missing, has no value, or its control is disabled.
    ''' </summary>
    Private Sub ProcessStandardCheckboxTweaks(ByVal tweakName As String, ByVal uncheckedValue As String, ByVal checkedValue As String)
        Dim currentTweak As SingleTweak = FindTweakByName(tweakName)
        Dim isValid As Boolean
        Dim ctrl As CheckBox
        If currentTweak IsNot Nothing Then
            isValid = (currentTweak.OriginalValue <> "")
            If isValid Then
                ctrl = currentTweak.GetControlObject
                If ctrl.Enabled Then
                    ' Writes only on a change. For example, a marker of "Checked" with the box now
                    ' cleared writes uncheckedValue ("1025" for the complaint tweaks), while a box
                    ' still matching its marker writes nothing.
                    isValid = ((currentTweak.OriginalValueControl = "Checked" And ctrl.Checked = False) Or (currentTweak.OriginalValueControl = "Unchecked" And ctrl.Checked = True))
                    If isValid Then
                        If ctrl.Checked Then
                            _writer.AddValueToModuleText(currentTweak, checkedValue)
                        Else
                            _writer.AddValueToModuleText(currentTweak, uncheckedValue)
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The inserted text comes from the special table, so both rows must exist there; a missing row
    ''' makes rowspecial Nothing and the indexer throws.
    ''' </summary>
    Private Sub MasterAddMeetToMenuTweaks()
        Dim rowspecial As DataRow = _tweakDataSpecial.SpecialTable.Rows.Find("AddMeetToMenuVillageText")
        Dim textLine As String = CStr(rowspecial(_tweakDataSpecial.SpecialValueColumn))
        ProcessInsertTextTweak("QuestsVillage_AddMeetToMenu", "mno_village_elder_meeting", textLine, "Door_to_the_village_center. ")
        rowspecial = _tweakDataSpecial.SpecialTable.Rows.Find("AddMeetToMenuTownText")
        textLine = CStr(rowspecial(_tweakDataSpecial.SpecialValueColumn))
        ' The town anchor is matched exactly as written, including its double space; the inserted
        ' text goes right after it.
        ProcessInsertTextTweak("QuestsGuildMaster_AddMeetToMenu", "mno_guild_master_meeting", textLine, " 1 2043 1 1  . ")
    End Sub

    ''' <summary>
    ''' Works on the line after the tweak's own line. The tweak's numeric value is lowered by one
    ''' when the id's block is removed and raised by one when it is added, and left as it is when
    ''' the block is replaced.
    ''' </summary>
    Private Sub ProcessInsertTextTweak(ByVal tweakName As String, ByVal idToFind As String, ByVal textToInsert As String, insertPositionID As String)
        Dim lineText As String
        Dim lineTextOriginal() As String
        Dim ln As Integer
        Dim isValid As Boolean
        Dim currentTweak As SingleTweak = FindTweakByName(tweakName)
        Dim ctrl As CheckBox
        If currentTweak IsNot Nothing Then
            isValid = (currentTweak.OriginalValue <> "")
            If isValid Then
                lineTextOriginal = _moduleData.GetModuleFile(currentTweak.ModuleFileName).AllLines
                ln = currentTweak.LineIndex
                ' isValid is reused here to mean the id is already on the line.
                lineText = lineTextOriginal(ln + 1)

                isValid = InStr(lineText, idToFind) > 0
                ctrl = currentTweak.GetControlObject
                If ctrl.Enabled Then
                    If isValid Then
                        If ctrl.Checked Then
                            ' The block is removed and put back, so a box that stays checked still
                            ' rewrites the line with the current special text and the count stays
                            ' the same.
                            lineText = RemoveAddMeetToMenuTweak(lineText, idToFind)
                            ' The new text goes straight after the end of insertPositionID, not in
                            ' place of it, or at the end of the line when that is missing.
                            Dim pos As Integer = lineText.IndexOf(insertPositionID)
                            Dim position As Integer = pos + Len(insertPositionID)
                            ' Example: an anchor found at index 10 whose length is 28 puts the
                            ' text at index 38; an anchor that is missing puts it at the end of
                            ' the line.
                            If pos < 0 Then position = Len(lineText)
                            lineText = lineText.Insert(position, textToInsert)
                            _writer.AddMeetToMenuLineToModuleText(currentTweak, lineText)
                        Else
                            lineText = RemoveAddMeetToMenuTweak(lineText, idToFind)
                            _writer.AddMeetToMenuLineToModuleText(currentTweak, lineText)
                            ' CDbl throws if OriginalValue is not numeric. A value of "5" is
                            ' written back as "4".
                            _writer.AddValueToModuleText(currentTweak, CStr(CDbl(currentTweak.OriginalValue) - 1))
                            'toggle as unchecked
                        End If
                    Else
                        If ctrl.Checked Then
                            Dim pos As Integer = lineText.IndexOf(insertPositionID)
                            Dim position As Integer = pos + Len(insertPositionID)
                            If pos < 0 Then position = Len(lineText)
                            lineText = lineText.Insert(position, textToInsert)
                            _writer.AddMeetToMenuLineToModuleText(currentTweak, lineText)
                            ' Adding a new block raises the count, so "5" becomes "6".
                            _writer.AddValueToModuleText(currentTweak, CStr(CDbl(currentTweak.OriginalValue) + 1))
                            'insert text
                        Else
                            'do nothing
                        End If
                    End If

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Splits on single spaces and drops the tokens from the one equal to idToFind up to just
    ''' before the next token containing "mno_", or to the end. Example: "3 mno_a x y mno_b z" with
    ''' id "mno_a" gives "3 mno_b z".
    ''' </summary>
    Private Function RemoveAddMeetToMenuTweak(ByVal lineText As String, ByVal idToFind As String) As String
        Dim larr() As String = Split(lineText, " ")
        Dim ln, lm As Integer
        For i As Integer = 0 To UBound(larr)
            ' Needs an exact token match. If none matches, ln stays 0, and since token 0 is always
            ' kept, tokens 1 through lm are dropped.
            If larr(i) = idToFind Then
                ln = i
                Exit For
            End If
        Next
        lm = UBound(larr)
        For i As Integer = ln + 1 To UBound(larr)
            If InStr(larr(i), "mno_") > 0 Then
                lm = i - 1
                Exit For
            End If
        Next
        Dim lr As String = ""
        ' The line is joined again with single spaces, so empty tokens from double spaces come
        ' back as double spaces.
        For i As Integer = 0 To UBound(larr)
            If i = 0 Then
                lr = larr(0)
            ElseIf i < ln Or i > lm Then
                lr = lr & " " & larr(i)
            End If
        Next
        Return lr
    End Function

    ''' <summary>
    ''' Adds the dialog whenever the box is enabled and checked, but removes it only when the box is
    ''' cleared and the reader marked it "Checked".
    ''' </summary>
    Private Sub MasterTavernKeepersBuyPrisoners() 'checkbox tweak version 1.218b
        Dim ctrl As CheckBox = frmMain.panPrisoners.chkTavernKeepersBuyPrisoners
        Dim tweakTavernKeepersBuyEndRange As SingleTweak = FindTweakByName("Prisoners_TavernKeepersBuyEndRange")
        If ctrl.Enabled Then
            If ctrl.Checked Then
                Dim rowspecial As DataRow = _tweakDataSpecial.SpecialTable.Rows.Find("TavernKeepersBuyPrisonersText")
                Dim textLine As String = CStr(rowspecial(_tweakDataSpecial.SpecialValueColumn))
                ' Passes the dialog id together with the text from the special table; TweakWriter
                ' decides what the True flag and the id mean.
                _writer.TavernKeepersBuyPrisonersHandler(True, "dlga_tavernkeeper_buy_drinks_2:tavernkeeper_pretalk ", textLine)
                Dim tweakEndRange As SingleTweak = FindTweakByName("Prisoners_TavernKeepersBuyEndRange")
                If tweakEndRange IsNot Nothing Then
                    If tweakEndRange.OriginalValue <> "" Then
                        Dim rowspecial2 As DataRow = _tweakDataSpecial.SpecialTable.Rows.Find("Prisoners_TavernKeepersBuyEndRangeText")
                        Dim textLine2 As String = CStr(rowspecial2(_tweakDataSpecial.SpecialValueColumn))
                        ' The end-range value written is the special-table text, not a value taken
                        ' from the control.
                        _writer.AddValueToModuleText(tweakEndRange, textLine2)
                    End If
                End If
            Else
                If Not ctrl.Checked And tweakTavernKeepersBuyEndRange.OriginalValueControl = "Checked" Then
                    _writer.TavernKeepersBuyPrisonersHandler(False, "", "")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the standard tweaks, this writes all three values on every run while the box is
    ''' enabled, whether or not its state changed.
    ''' </summary>
    Private Sub MasterCattleSpeed() 'checkbox tweak version 1.218b
        Dim tweakAnimalSpeed As SingleTweak = FindTweakByName("Cattle_MoveSpeed")
        Dim tweakPathFindingSkill As SingleTweak = FindTweakByName("Cattle_PathFindingSkill")
        Dim tweakRidingSkill As SingleTweak = FindTweakByName("Cattle_RidingSkill")
        Dim ctrl As CheckBox
        If tweakAnimalSpeed IsNot Nothing And tweakPathFindingSkill IsNot Nothing And tweakRidingSkill IsNot Nothing Then

            If tweakAnimalSpeed.OriginalValue <> "" And tweakPathFindingSkill.OriginalValue <> "" And tweakRidingSkill.OriginalValue <> "" Then
                ctrl = tweakAnimalSpeed.GetControlObject
                If ctrl.Enabled Then
                    If ctrl.Checked Then
                        'reset original value 
                        _writer.AddValueToModuleText(tweakAnimalSpeed, "1024")
                        _writer.AddValueToModuleText(tweakPathFindingSkill, "10")
                        _writer.AddValueToModuleText(tweakRidingSkill, "167772160")
                    Else
                        ' Clearing the box writes "0" to all three tweaks, not the values that
                        ' were read in.
                        _writer.AddValueToModuleText(tweakAnimalSpeed, "0")
                        _writer.AddValueToModuleText(tweakPathFindingSkill, "0")
                        _writer.AddValueToModuleText(tweakRidingSkill, "0")
                    End If
                End If
            End If
        End If
    End Sub

End Class
End Namespace
