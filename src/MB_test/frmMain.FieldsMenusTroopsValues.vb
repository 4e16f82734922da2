' Works on lines of the plain-text module files as fields separated by spaces. Helper functions
' count fields up to a character position, turn the Nth occurrence of a substring into a field
' number, and rewrite one field in place while keeping the spacing around it. GetMENUValues and
' GetTROOPSValues stream menus.txt and troops.txt from the folder in modulePath and look for known
' record names. Each match is confirmed by comparing a numeric field against the matching EFCs
' entry, after which field values are copied into the Tweaks structures and the panel controls
' that edit them are enabled. Field positions come from maxFields and the *Field members of
' Tweaks. Both readers rely on DefineFields and SkipLines of this form, so modulePath and those
' positions must be set before they run.
Imports System.IO

Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region "Read Module Files"

    ''' <summary>
    ''' Returns the 1-based number of the field that lies targetField fields after the field
    ''' containing character position targetChar. The first loop counts whole fields until the scan
    ''' passes targetChar, and the second counts targetField more. Example: for "a bb ccc dd" with
    ''' targetChar 3 and targetField 1, the first loop counts "a" and "bb" and stops at position 6,
    ''' then the second counts "ccc", giving 3. With targetChar 0 the first loop is skipped and the
    ''' result is just targetField.
    ''' </summary>
    Public Function DefineFields4(ByVal myText As String, ByVal targetChar As Integer, ByVal targetField As Integer) As Integer
        Dim NewText As String = ""
        Dim NewText2 As String = ""
        Dim FieldCount As Integer = 0
        Dim index As Integer
        Dim index2 As Integer
        Dim index3 As Integer = 1
        ' Each pass consumes one field plus the spaces on both sides, so index3 lands on the first
        ' character of the next field or just past the end.
        Do While index3 <= targetChar
            NewText = ""
            NewText2 = ""
            FieldCount += 1
            Do While Mid(myText, index3, 1) = " "
                index3 += 1
            Loop
            index = index3
            ' Mid returns an empty string once index3 passes the end, which is why the end test
            ' sits beside the space test; the space-skipping loops stop on that same empty result.
            Do Until (Mid(myText, index3, 1) = " " Or index3 > Len(myText))
                NewText += Mid(myText, index3, 1)
                index3 += 1
            Loop
            Do While Mid(myText, index3, 1) = " "
                index3 += 1
            Loop
        Loop
        index2 = 0
        ' Runs exactly targetField times, so targetField is added to FieldCount even when the text
        ' has already run out.
        Do Until index2 = targetField
            NewText = ""
            NewText2 = ""
            FieldCount += 1
            index2 += 1
            Do While Mid(myText, index3, 1) = " "
                index3 += 1
            Loop
            index = index3
            Do Until (Mid(myText, index3, 1) = " " Or index3 > Len(myText))
                NewText += Mid(myText, index3, 1)
                index3 += 1
            Loop
            Do While Mid(myText, index3, 1) = " "
                index3 += 1
            Loop
        Loop
        Return FieldCount
    End Function

    ''' <summary>
    ''' Finds the findCount-th occurrence of Chars in OrigString and turns its position into a field
    ''' number. The text from the start through the end of that occurrence is passed to DefineFields
    ''' with 99999, and fieldsAfterFound is added to what comes back. Returns 0 for an empty string,
    ''' for a findCount of zero or less, or when there are fewer than findCount occurrences.
    ''' </summary>
    Public Function CharCount(ByVal OrigString As String, ByVal Chars As String, ByVal findCount As Integer, ByVal fieldsAfterFound As Integer, Optional ByVal CaseSensitive As Boolean = False) As Long
        Dim ta As Byte, i As Long, n As Long, c As String, Cpy As String, ln As Long, tot As Long
        Dim count As Integer
        Dim done As Boolean = False
        Cpy = OrigString
        ' Exit Function here leaves the Long return value at its default of 0.
        If Cpy = "" Then Exit Function
        ln = Len(Cpy)
        n = Len(Chars)
        ' tot is the last start position at which a full-length match still fits; when Chars is
        ' longer than the text it is zero or negative and the scan never runs.
        tot = ln - n + 1
        ' Comparison is case-insensitive text comparison by default; CaseSensitive switches
        ' StrComp to binary comparison.
        ta = IIf(CaseSensitive, vbBinaryCompare, vbTextCompare)
        i = 1
        count = 0
        ' The window moves one character at a time, so overlapping occurrences count: "aa" occurs
        ' twice in "aaa". The loop ends right after the target match because count then equals
        ' findCount, which leaves i one past the match start.
        Do While i <= tot And count < findCount
            c = Mid(Cpy, i, n)
            If (StrComp(c, Chars, ta) = 0) Then
                count += 1
                If count = findCount Then done = True
            End If
            i += 1
        Loop
        If done Then
            ' The match starts at 1-based i - 1, so i - 2 + n is the 0-based length that ends on
            ' its last character. Example: "x ab y ab z" with Chars "ab" and findCount 2 matches
            ' at 8, i ends at 9, and Substring(0, 9) is "x ab y ab".
            Dim numChar As Integer = DefineFields(OrigString.Substring(0, i - 2 + n), 99999)
            CharCount = numChar + fieldsAfterFound
        Else
            CharCount = 0
        End If


    End Function

    'Find the targeted field within that line
    Public Function UpdateFieldsOld(ByVal myText As String, ByVal targetField As Integer, ByVal newValue As String) As String
        ' Counts fields as it scans. Once the field just before the target has been read, it skips
        ' the following spaces, deletes the target field character by character and inserts
        ' newValue at the same spot, so the spacing around the field is unchanged.
        Dim NewText As String = ""
        Dim NewText2 As String = ""
        Dim FieldCount As Integer = 0
        Dim index As Integer
        Dim index2 As Integer
        Dim index3 As Integer = 1
        ' The loop also ends at the end of the text; a line with too few fields then falls through
        ' to returning the count of fields read, converted to a string.
        Do Until (FieldCount = targetField Or index3 > Len(myText))
            NewText = ""
            NewText2 = ""
            FieldCount += 1
            Do While Mid(myText, index3, 1) = " "
                index3 += 1
            Loop
            index = index3
            Do Until (Mid(myText, index3, 1) = " " Or index3 > Len(myText))
                NewText += Mid(myText, index3, 1)
                index3 += 1
            Loop
            ' FieldCount was raised at the top of this pass, so it is the number of the field just
            ' read; equal to targetField - 1 means index3 sits just past the field before the
            ' target.
            If FieldCount = targetField - 1 Then
                'Replace the targeted field with what we've been given
                Do While Mid(myText, index3, 1) = " "
                    index3 += 1
                Loop
                Do Until (Mid(myText, index3, 1) = " " Or index3 > Len(myText))
                    ' Remove takes the 0-based index index3 - 1, so index3 stays put while the
                    ' rest of the text shifts left onto it, until a space or the end of the text
                    ' is reached.
                    myText = myText.Remove(index3 - 1, 1)
                Loop
                ' Example: "a b c" with targetField 2 and "X" removes b to give "a  c", then
                ' inserts X at 0-based 2, giving "a X c".
                myText = myText.Insert(index3 - 1, newValue)
                Return myText
            End If
            Do While Mid(myText, index3, 1) = " "
                index3 += 1
            Loop
        Loop
        Return FieldCount
    End Function

    'Find the targeted field within that line
    Public Function UpdateFields(ByVal myText As String, ByVal targetField As Integer, ByVal newValue As String) As String
        ' Replaces field targetField with newValue in place. FieldCount holds the number of fields
        ' finished before the current pass, so the target test fires during the pass that reads
        ' the target field itself. Returns the edited line, or, when the line has fewer than
        ' targetField fields, the count of fields read converted to a string.
        Dim NewText As String = ""
        Dim NewText2 As String = ""
        Dim FieldCount As Integer = 0
        Dim index As Integer
        Dim index2 As Integer
        Dim index3 As Integer = 1
        Do Until (FieldCount = targetField Or index3 > Len(myText))
            NewText = ""
            NewText2 = ""
            Do While Mid(myText, index3, 1) = " "
                index3 += 1
            Loop
            index = index3
            Do Until (Mid(myText, index3, 1) = " " Or index3 > Len(myText))
                NewText += Mid(myText, index3, 1)
                index3 += 1
            Loop
            ' The field just read is number targetField, so the scan rewinds to its start: index,
            ' or position 1 for the first field, where the skip loop below moves past any leading
            ' spaces to the same start.
            If FieldCount = targetField - 1 Then
                'Replace the targeted field with what we've been given
                If targetField = 1 Then
                    index3 = 1
                Else
                    index3 = index
                End If
                Do While Mid(myText, index3, 1) = " "
                    index3 += 1
                Loop
                Do Until (Mid(myText, index3, 1) = " " Or index3 > Len(myText))
                    myText = myText.Remove(index3 - 1, 1)
                Loop
                ' Example: "a b c" with targetField 2 and "X": the first pass reads a and leaves
                ' FieldCount 1; the second reads b, rewinds to position 3, deletes b and inserts
                ' X, returning "a X c".
                myText = myText.Insert(index3 - 1, newValue)
                Return myText
            End If
            Do While Mid(myText, index3, 1) = " "
                index3 += 1
            Loop
            ' Raised only after the target test, which is what keeps FieldCount at targetField - 1
            ' during the pass that reads field targetField.
            FieldCount += 1
        Loop
        Return FieldCount
    End Function

    Public Function UpdateFieldsUnderscore(ByVal myText As String, ByVal targetField As Integer, ByVal newValue As String) As String
        ' Same algorithm as UpdateFields with underscores as separators, so it rewrites one part
        ' of an identifier; runs of underscores count as one separator, as runs of spaces do
        ' there. Example: "itm_long_sword" with targetField 2 and "short": long is deleted from
        ' position 5 and short inserted, giving "itm_short_sword".
        Dim NewText As String = ""
        Dim NewText2 As String = ""
        Dim FieldCount As Integer = 0
        Dim index As Integer
        Dim index2 As Integer
        Dim index3 As Integer = 1
        Do Until (FieldCount = targetField Or index3 > Len(myText))
            NewText = ""
            NewText2 = ""
            Do While Mid(myText, index3, 1) = "_"
                index3 += 1
            Loop
            index = index3
            Do Until (Mid(myText, index3, 1) = "_" Or index3 > Len(myText))
                NewText += Mid(myText, index3, 1)
                index3 += 1
            Loop
            If FieldCount = targetField - 1 Then
                'Replace the targeted field with what we've been given
                If targetField = 1 Then
                    index3 = 1
                Else
                    index3 = index
                End If
                Do While Mid(myText, index3, 1) = "_"
                    index3 += 1
                Loop
                Do Until (Mid(myText, index3, 1) = "_" Or index3 > Len(myText))
                    myText = myText.Remove(index3 - 1, 1)
                Loop
                myText = myText.Insert(index3 - 1, newValue)
                Return myText
            End If
            Do While Mid(myText, index3, 1) = "_"
                index3 += 1
            Loop
            FieldCount += 1
        Loop
        Return FieldCount
    End Function

    ''' <summary>
    ''' Scans menus.txt for known menu names. For each one whose identity check passes, it enables
    ''' the matching panel controls and loads the current values from fixed field positions into
    ''' Tweaks.
    ''' </summary>
    Public Sub GetMENUValues()
        ' The Finally block closes this reader whether the scan finishes or throws.
        Dim menuReader As StreamReader = File.OpenText(modulePath & "\menus.txt")
        Try
        Dim linedata As String
        Dim ln As Integer
        Dim eName As Integer
        linedata = menuReader.ReadLine
        Do Until linedata Is Nothing
            ' The first line is read before the loop and replaced here at once, so it is never
            ' tested. At end of file ReadLine returns Nothing, InStr treats that as an empty
            ' string and returns 0, and the Do Until test then ends the loop.
            linedata = menuReader.ReadLine
            ' Each key ends in a space so that a name does not match a longer name it prefixes:
            ' menu_town does not fire on menu_town_tournament_won, nor mno_camp_recruit_prisoners
            ' on mno_camp_recruit_prisoners_accept. Only the first matching branch runs for a
            ' line.
            If InStr(linedata, "menu_tournament_bet ") > 0 Then
                ' For this menu the id and values sit on the line after the name, so the reader
                ' advances before the check; lines consumed this way are never run through this If
                ' chain.
                linedata = SkipLines(menuReader, 0) 'go to the next line
                ' The value at field maxFields is converted to an integer and must equal the
                ' EFCs.Menus entry before any control is enabled or value copied, so a name match
                ' alone is not enough.
                ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                eName = EFCs.Menus.menu_tournament_bet
                If ln = eName Then
                    ' Controls are only switched on here; when the check fails they keep whatever
                    ' state they had.
                    panArena.numBet1.Enabled = True
                    panArena.numBet2.Enabled = True
                    panArena.numBet3.Enabled = True
                    panArena.numBet4.Enabled = True
                    panArena.numBet5.Enabled = True
                    ' Each of the five bets has four values, each read from the position held in
                    ' its matching *Field member.
                    Tweaks.TournamentBets.Bet1Fieldname = DefineFields(linedata, Tweaks.TournamentBets.Bet1FieldnameField)
                    Tweaks.TournamentBets.Bet1Amount = DefineFields(linedata, Tweaks.TournamentBets.Bet1AmountField)
                    Tweaks.TournamentBets.Bet1Display = DefineFields(linedata, Tweaks.TournamentBets.Bet1DisplayField)
                    Tweaks.TournamentBets.Bet1MinimumNeeded = DefineFields(linedata, Tweaks.TournamentBets.Bet1MinimumNeededField)

                    Tweaks.TournamentBets.Bet2Fieldname = DefineFields(linedata, Tweaks.TournamentBets.Bet2FieldnameField)
                    Tweaks.TournamentBets.Bet2Amount = DefineFields(linedata, Tweaks.TournamentBets.Bet2AmountField)
                    Tweaks.TournamentBets.Bet2Display = DefineFields(linedata, Tweaks.TournamentBets.Bet2DisplayField)
                    Tweaks.TournamentBets.Bet2MinimumNeeded = DefineFields(linedata, Tweaks.TournamentBets.Bet2MinimumNeededField)

                    Tweaks.TournamentBets.Bet3Fieldname = DefineFields(linedata, Tweaks.TournamentBets.Bet3FieldnameField)
                    Tweaks.TournamentBets.Bet3Amount = DefineFields(linedata, Tweaks.TournamentBets.Bet3AmountField)
                    Tweaks.TournamentBets.Bet3Display = DefineFields(linedata, Tweaks.TournamentBets.Bet3DisplayField)
                    Tweaks.TournamentBets.Bet3MinimumNeeded = DefineFields(linedata, Tweaks.TournamentBets.Bet3MinimumNeededField)

                    Tweaks.TournamentBets.Bet4Fieldname = DefineFields(linedata, Tweaks.TournamentBets.Bet4FieldnameField)
                    Tweaks.TournamentBets.Bet4Amount = DefineFields(linedata, Tweaks.TournamentBets.Bet4AmountField)
                    Tweaks.TournamentBets.Bet4Display = DefineFields(linedata, Tweaks.TournamentBets.Bet4DisplayField)
                    Tweaks.TournamentBets.Bet4MinimumNeeded = DefineFields(linedata, Tweaks.TournamentBets.Bet4MinimumNeededField)

                    Tweaks.TournamentBets.Bet5Fieldname = DefineFields(linedata, Tweaks.TournamentBets.Bet5FieldnameField)
                    Tweaks.TournamentBets.Bet5Amount = DefineFields(linedata, Tweaks.TournamentBets.Bet5AmountField)
                    Tweaks.TournamentBets.Bet5Display = DefineFields(linedata, Tweaks.TournamentBets.Bet5DisplayField)
                    Tweaks.TournamentBets.Bet5MinimumNeeded = DefineFields(linedata, Tweaks.TournamentBets.Bet5MinimumNeededField)
                End If
            ElseIf InStr(linedata, "mno_cattle_drive_away ") > 0 Then
                    ' This menu's id and move type come from the name line itself, unlike the
                    ' tournament bet menu.
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.mno_cattle_drive_away
                If ln = eName Then
                    panCattle.chkCattleMoveType.Enabled = True
                    Tweaks.CattleMoveType.MoveType = DefineFields(linedata, Tweaks.CattleMoveType.MoveTypeField)
                End If
            ElseIf InStr(linedata, "menu_town_tournament_won ") > 0 Then
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_town_tournament_won
                If ln = eName Then
                    panArena.numRenown.Enabled = True
                    panArena.numRelationGainedWithTown.Enabled = True
                    panArena.numXPGained.Enabled = True
                    Tweaks.TournamentRenown.RenownForWin = DefineFields(linedata, Tweaks.TournamentRenown.RenownForWinField)
                    Tweaks.TournamentRenown.RelationGainedWithTown = DefineFields(linedata, Tweaks.TournamentRenown.RelationGainedWithTownField)
                    Tweaks.TournamentRenown.XPGained = DefineFields(linedata, Tweaks.TournamentRenown.XPGainedField)
                Else
                End If
            ElseIf InStr(linedata, "menu_center_improve ") > 0 Then
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_center_improve
                If ln = eName Then
                    panVillageImprovements.numBuildSpeed.Enabled = True
                    panVillageImprovements.numDaysAdded.Enabled = True
                    panVillageImprovements.numEngiEffect.Enabled = True
                    panVillageImprovements.numEngiSkillLevel.Enabled = True
                    Tweaks.VillageImprovementBuildTimes.Divider = DefineFields(linedata, Tweaks.VillageImprovementBuildTimes.DividerField)
                    Tweaks.VillageImprovementBuildTimes.DaysToAdd = DefineFields(linedata, Tweaks.VillageImprovementBuildTimes.DaysToAddField)
                    Tweaks.VillageImprovementBuildTimes.EngiNumToSubtractFrom = DefineFields(linedata, Tweaks.VillageImprovementBuildTimes.EngiNumToSubtractFromField)
                    Tweaks.VillageImprovementBuildTimes.EngiNumDivider = DefineFields(linedata, Tweaks.VillageImprovementBuildTimes.EngiNumDividerField)
                End If
            ElseIf InStr(linedata, "menu_village ") > 0 Then
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_village
                If ln = eName Then
                    panBanditInfestations.numBanditsMultiplier.Enabled = True
                    panBanditInfestations.numFarmersMax.Enabled = True
                    panBanditInfestations.numFarmersMin.Enabled = True
                    ' A zero or negative AddMeetToMenuField means no position is set for the meet
                    ' option, so its checkbox is not enabled and no value is read.
                    If Tweaks.QuestRepeatTimersVillage.AddMeetToMenuField > 0 Then
                        panQuestsVillage.chkAddMeetToMenu.Enabled = True
                        Tweaks.QuestRepeatTimersVillage.AddMeetToMenu = DefineFields(linedata, Tweaks.QuestRepeatTimersVillage.AddMeetToMenuField)
                    End If
                    Tweaks.BanditInfestations.BanditsMultiplier = DefineFields(linedata, Tweaks.BanditInfestations.BanditsMultiplierField)
                    Tweaks.BanditInfestations.BanditsDivider = DefineFields(linedata, Tweaks.BanditInfestations.BanditsDividerField)
                    Tweaks.BanditInfestations.FarmersMin = DefineFields(linedata, Tweaks.BanditInfestations.FarmersMinField)
                    Tweaks.BanditInfestations.FarmersMax = DefineFields(linedata, Tweaks.BanditInfestations.FarmersMaxField)
                    ' The next line is searched for AddMeetToMenuText to record whether the meet
                    ' entry is already present; that line is not tested against the menu names.
                    linedata = SkipLines(menuReader, 0) 'go to the next line
                    If InStr(linedata, Tweaks.QuestRepeatTimersVillage.AddMeetToMenuText) > 0 Then
                        Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded = True
                    End If
                End If
            ElseIf InStr(linedata, "menu_town ") > 0 Then
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_town
                If ln = eName Then
                    panQuestsMayor.chkAddMeetToMenu.Enabled = True
                    Tweaks.QuestsMayor.AddMeetToMenu = DefineFields(linedata, Tweaks.QuestsMayor.AddMeetToMenuField)
                    ' Same check as for menu_village: the following line shows whether the mayor's
                    ' meet text is already in place.
                    linedata = SkipLines(menuReader, 0) 'go to the next line
                    If InStr(linedata, Tweaks.QuestsMayor.AddMeetToMenuText) > 0 Then
                        Tweaks.QuestsMayor.AddMeetToMenuAdded = True
                    End If
                End If
            ElseIf InStr(linedata, "menu_permanent_damage ") > 0 Then
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_permanent_damage
                If ln = eName Then
                    panMisc.chkDisableStatLoss.Enabled = True
                    Tweaks.Misc.DisableStatLossFlag = DefineFields(linedata, Tweaks.Misc.DisableStatLossFlagField)
                End If
            ElseIf InStr(linedata, "menu_construct_ladders ") > 0 Then
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_construct_ladders
                If ln = eName Then
                    panSieges.numEngiSkill.Enabled = True
                    panSieges.numLadderDivider.Enabled = True
                    ' The ladder setting spans two lines: the text field comes from the name line
                    ' and the numeric divider from the next one.
                    Tweaks.Sieges.LadderDividerText = DefineFields(linedata, Tweaks.Sieges.LadderDividerTextField)
                    linedata = SkipLines(menuReader, 0) 'go to the next line
                    Tweaks.Sieges.LadderDivider = DefineFields(linedata, Tweaks.Sieges.LadderDividerField)
                End If
            ElseIf InStr(linedata, "menu_construct_siege_tower ") > 0 Then
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_construct_siege_tower
                If ln = eName Then
                    panSieges.numSiegeTowerMultiplier.Enabled = True
                    ' Like the ladders, the siege tower text comes from the name line and the
                    ' multiplier from the line after it.
                    Tweaks.Sieges.SiegeTowerMultiplierText = DefineFields(linedata, Tweaks.Sieges.SiegeTowerMultiplierTextField)
                    linedata = SkipLines(menuReader, 0) 'go to the next line
                    Tweaks.Sieges.SiegeTowerMultiplier = DefineFields(linedata, Tweaks.Sieges.SiegeTowerMultiplierField)
                End If
            ElseIf InStr(linedata, "mno_begin_adventuring ") > 0 Then
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.mno_begin_adventuring
                If ln = eName Then
                    panHonorOther.numSelectNobleBackground.Enabled = True
                    Tweaks.HonorOther.SelectNobleBackground = DefineFields(linedata, Tweaks.HonorOther.SelectNobleBackgroundField)
                End If
            ElseIf InStr(linedata, "menu_village_infestation_removed ") > 0 Then
                ' For this and the next three menus the id and value are on the line after the
                ' name, so the reader moves on before the check.
                linedata = SkipLines(menuReader, 0)
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_village_infestation_removed
                If ln = eName Then
                    panHonorQuests.numDefeatBandits1.Enabled = True
                    Tweaks.HonorQuests.DefeatBandits1 = DefineFields(linedata, Tweaks.HonorQuests.DefeatBandits1Field)
                End If
            ElseIf InStr(linedata, "menu_train_peasants_against_bandits_success ") > 0 Then
                linedata = SkipLines(menuReader, 0)
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_train_peasants_against_bandits_success
                If ln = eName Then
                    panHonorQuests.numDefeatBandits2.Enabled = True
                    Tweaks.HonorQuests.DefeatBandits2 = DefineFields(linedata, Tweaks.HonorQuests.DefeatBandits2Field)
                Else
                    ' Only this branch disables its control when the check fails; the others leave
                    ' their controls as they were.
                    panHonorQuests.numDefeatBandits2.Enabled = False
                End If
            ElseIf InStr(linedata, "menu_enemy_offer_ransom_for_prisoner ") > 0 Then
                linedata = SkipLines(menuReader, 0)
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_enemy_offer_ransom_for_prisoner
                If ln = eName Then
                    panHonorOther.numRejectRansom.Enabled = True
                    Tweaks.HonorOther.RejectRansom = DefineFields(linedata, Tweaks.HonorOther.RejectRansomField)
                End If
            ElseIf InStr(linedata, "menu_oath_fulfilled ") > 0 Then
                linedata = SkipLines(menuReader, 0)
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_oath_fulfilled
                If ln = eName Then
                    panMisc.numMercenaryContractLengthRenew.Enabled = True
                    Tweaks.Misc.MercenaryContractLengthRenew = DefineFields(linedata, Tweaks.Misc.MercenaryContractLengthRenewField)
                End If
            ElseIf InStr(linedata, "menu_camp_recruit_prisoners ") > 0 Then
                    ' menu_camp_recruit_prisoners and mno_camp_recruit_prisoners are separate
                    ' keys, each confirmed against its own EFCs.Menus entry and feeding a
                    ' different RecruitPrisoners value.
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_camp_recruit_prisoners
                If ln = eName Then
                    panRecruitPrisoners.numModifier.Enabled = True
                    Tweaks.RecruitPrisoners.Modifier = DefineFields(linedata, Tweaks.RecruitPrisoners.ModifierField)
                End If
            ElseIf InStr(linedata, "mno_camp_recruit_prisoners ") > 0 Then
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.mno_camp_recruit_prisoners
                If ln = eName Then
                    panRecruitPrisoners.numRecruitInterval.Enabled = True
                    Tweaks.RecruitPrisoners.RecruitInterval = DefineFields(linedata, Tweaks.RecruitPrisoners.RecruitIntervalField)
                End If
            ElseIf InStr(linedata, "mno_camp_recruit_prisoners_accept ") > 0 Then
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.mno_camp_recruit_prisoners_accept
                If ln = eName Then
                    panRecruitPrisoners.numMoraleLost.Enabled = True
                    Tweaks.RecruitPrisoners.MoraleLost = DefineFields(linedata, Tweaks.RecruitPrisoners.MoraleLostField)
                End If
            ElseIf InStr(linedata, "menu_castle_taken ") > 0 Then
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_castle_taken
                If ln = eName Then
                    panProsperityGeneral.numConqueredPlayerInvolved.Enabled = True
                    Tweaks.ProsperityGeneral.ConqueredPlayerInvolved = DefineFields(linedata, Tweaks.ProsperityGeneral.ConqueredPlayerInvolvedField)
                End If
            ElseIf InStr(linedata, "menu_requested_castle_granted_to_another ") > 0 Then
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get menu name
                    eName = EFCs.Menus.menu_requested_castle_granted_to_another
                If ln = eName Then
                    panHowFiefsAreAwarded.numNotAwardedCompensation.Enabled = True
                    Tweaks.HowFiefsAreAwarded.NotAwardedCompensation = DefineFields(linedata, Tweaks.HowFiefsAreAwarded.NotAwardedCompensationField)
                End If
            End If
        Loop
        Finally
        ' Runs on any exit, so the file is released even when a read or conversion throws and the
        ' exception leaves the method.
        menuReader.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Looks for the trp_cattle record in troops.txt and loads its move speed and two skill values,
    ''' using the same loop that skips the first line and the same id check as GetMENUValues.
    ''' </summary>
    Public Sub GetTROOPSValues()
        Dim troopReader As StreamReader = File.OpenText(modulePath & "\troops.txt")
        Try
        Dim linedata As String
        Dim ln As Integer
        Dim eName As Integer
        linedata = troopReader.ReadLine
        Do Until linedata Is Nothing
            linedata = troopReader.ReadLine
            If InStr(linedata, "trp_cattle ") > 0 Then
                    ' MoveSpeed is read from the name line before the id check, so it is assigned
                    ' even when the check below fails.
                    Tweaks.CattleMoveSpeed.MoveSpeed = DefineFields(linedata, Tweaks.CattleMoveSpeed.MoveSpeedField)
                    ' The id and skill values are on a later line reached through SkipLines with
                    ' 3; the lines passed over are not tested for the key.
                    linedata = SkipLines(troopReader, 3) 'go to the next line
                    ln = Convert.ToInt32(DefineFields(linedata, maxFields)) 'get troop name
                    eName = EFCs.Troops.trp_cattle
                ' Only a matching EFCs.Troops.trp_cattle value enables the checkbox and loads
                ' RidingSkill and PathFindingSkill from that later line.
                If ln = eName Then
                    panCattle.chkCattleMoveSpeed.Enabled = True
                    Tweaks.CattleMoveSpeed.RidingSkill = DefineFields(linedata, Tweaks.CattleMoveSpeed.RidingSkillField)
                    Tweaks.CattleMoveSpeed.PathFindingSkill = DefineFields(linedata, Tweaks.CattleMoveSpeed.PathFindingSkillField)
                End If
            End If
        Loop
        Finally
        ' Closed in Finally so the reader is released on every exit, including an exception.
        troopReader.Close()
        End Try
    End Sub

#End Region

End Class
End Namespace
