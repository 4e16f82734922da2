' Gathers four routines of the main form: a random ratio search, the Save button handler, a backup
' of the module's text files, and the rewrite of menus.txt. The Save button asks for confirmation
' and then calls SaveAllFiles. BackupFiles copies the module files into a subfolder named by the
' current time and reports its result only through the form-level flags backupSuccessful and
' continueSave. CreateMENUS streams menus.txt into menusTEMP.txt one line at a time, writing the
' values of enabled panel controls into fixed field positions of known menu entries. CreateMENUS
' also keeps the Tweaks AddMeetToMenu counters and flags in step with the lines it edits, and that
' shared state carries over to later saves.
Imports System.IO

Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region "Declarations and initialization"
    '-------------------------------------------------------------------------
    '  Control declarations
    '-------------------------------------------------------------------------

    '-------------------------------------------------------------------------
    '  Class instance variables
    '-------------------------------------------------------------------------


#End Region
#Region "Numeric calculation functions"
    '================================================================================
    '  Module name: FindValue
    '================================================================================
    Public Sub FindValue(ByVal valueToFind As Integer)

        ' The ratio (Bet - 1) / res that is tested against the target on each pass.
        Dim deci As Double
        ' The starting values of 20 are overwritten on the first pass, because the loop body runs
        ' before its condition is checked.
        Dim Bet As Double = 20
        Dim res As Double = 20
        Dim fair As Boolean

        ' The only way out of the loop is a random pair whose ratio lands in the window, so the
        ' number of passes is unbounded and depends on the random draws.
        Do
            ' Rnd returns a value in [0, 1), so after rounding Bet and res are whole numbers from
            ' 0 to 1000.
            Bet = (Rnd() * 1000.0)
            Bet = Math.Round(Bet, 0)
            res = (Rnd() * 1000.0)
            res = Math.Round(res, 0)
            ' The ratio is taken before res is raised by one, so the increment never affects the
            ' test. If res is 0, the Double division gives infinity or NaN, both of which fail the
            ' window test and start another pass.
            deci = ((Bet - 1) / res)
            res = res + 1
            ' The window is open on both sides: within 0.01 of 1 - valueToFind / 100. With
            ' valueToFind 25 the target is 0.75, and Bet 76 with res 100 gives deci 0.75, which
            ' ends the loop.
            fair = ((deci + 0.01 > (1 - (valueToFind / 100))) And (deci - 0.01 < (1 - (valueToFind / 100))))
        Loop Until (fair)

    End Sub


#End Region

#Region "Save changes button"
    '================================================================================
    '  Module name: btnSaveChanges_Click
    '================================================================================
    Private Sub btnSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click
        ' moduleLoaded decides between asking to save and sending the user back to the first tree
        ' node.
        If moduleLoaded Then
            ' The prompt asks the user to confirm saving and says the current files will be backed
            ' up in the "TweakMB backups" subfolder. Only a Yes answer goes on.
            If MsgBox("您确定要储存修改？" & vbNewLine & vbNewLine & "您目前的备份文件将自动储存在 ""TweakMB backups"" 这个子资料夹里。", vbYesNo) = vbYes Then
                SaveAllFiles(True)
            End If
        Else
            ' The first node is selected before the error box appears, so the tree already shows
            ' its first entry when the user reads that no module is loaded.
            treeMenu.SelectedNode = treeMenu.Nodes(0)
            MsgBox("没有载入剧本！请点选 ""载入剧本"" ，选择您想修改的剧本！  ", vbCritical)

        End If
    End Sub

#End Region

#Region "Backup functions"

    ''' <summary>
    ''' okToBackupConversation controls only conversation.txt. Every other file in the list is
    ''' copied whenever it exists.
    ''' </summary>
    Public Sub BackupFiles(ByVal okToBackupConversation As Boolean)
        ' With an empty modulePath nothing is copied and neither flag is touched, so both keep
        ' whatever values they held before.
        If modulePath <> "" Then
            Try
                Dim currDate As String
                ' The folder name uses dots instead of slashes and colons, because those
                ' characters are not allowed in Windows folder names.
                currDate = Format(DateTime.Now, "MM.dd.yy, HH.mm.ss")
                Dim backupDirectory As String
                ' Every backup goes into its own time-stamped folder under "TweakMB backups". Two
                ' backups in the same second share one folder.
                backupDirectory = modulePath & "\TweakMB backups\" & currDate

                ' CreateDirectory also creates the missing "TweakMB backups" parent, so the first
                ' backup needs no extra setup.
                If Not Directory.Exists(backupDirectory) Then Directory.CreateDirectory(backupDirectory)
                ' A file that does not exist is skipped silently. Each copy passes overwrite True,
                ' so a second backup within the same second replaces the earlier copies.
                If File.Exists(modulePath & "\menus.txt") Then
                    File.Copy(modulePath & "\menus.txt", backupDirectory & "\menus.txt", True)
                End If
                If File.Exists(modulePath & "\troops.txt") Then
                    File.Copy(modulePath & "\troops.txt", backupDirectory & "\troops.txt", True)
                End If
                If okToBackupConversation Then
                    If File.Exists(modulePath & "\conversation.txt") Then
                        File.Copy(modulePath & "\conversation.txt", backupDirectory & "\conversation.txt", True)
                    End If
                End If
                If File.Exists(modulePath & "\scripts.txt") Then
                    File.Copy(modulePath & "\scripts.txt", backupDirectory & "\scripts.txt", True)
                End If
                If File.Exists(modulePath & "\simple_triggers.txt") Then
                    File.Copy(modulePath & "\simple_triggers.txt", backupDirectory & "\simple_triggers.txt", True)
                End If
                If File.Exists(modulePath & "\party_templates.txt") Then
                    File.Copy(modulePath & "\party_templates.txt", backupDirectory & "\party_templates.txt", True)
                End If
                If File.Exists(modulePath & "\factions.txt") Then
                    File.Copy(modulePath & "\factions.txt", backupDirectory & "\factions.txt", True)
                End If
                If File.Exists(modulePath & "\item_kinds1.txt") Then
                    File.Copy(modulePath & "\item_kinds1.txt", backupDirectory & "\item_kinds1.txt", True)
                End If
                If File.Exists(modulePath & "\presentations.txt") Then
                    File.Copy(modulePath & "\presentations.txt", backupDirectory & "\presentations.txt", True)
                End If
                If File.Exists(modulePath & "\scenes.txt") Then
                    File.Copy(modulePath & "\scenes.txt", backupDirectory & "\scenes.txt", True)
                End If
                If File.Exists(modulePath & "\triggers.txt") Then
                    File.Copy(modulePath & "\triggers.txt", backupDirectory & "\triggers.txt", True)
                End If
                If File.Exists(modulePath & "\skills.txt") Then
                    File.Copy(modulePath & "\skills.txt", backupDirectory & "\skills.txt", True)
                End If
                If File.Exists(modulePath & "\mission_templates.txt") Then
                    File.Copy(modulePath & "\mission_templates.txt", backupDirectory & "\mission_templates.txt", True)
                End If
                ' Both flags are set only after every copy has succeeded. Any exception along the
                ' way jumps to the Catch, and the copies already made stay in the folder.
                backupSuccessful = True
                continueSave = True
            Catch
                'backup failed
                'ask user what they want to do:
                backupSuccessful = False
                Dim saveResponse As Boolean
                ' The warning says the backup could not be created and suggests running as
                ' administrator. The user then chooses whether to keep saving without a backup.
                saveResponse = (MsgBox("警告：您的系统不允许TweakMB创建必要的备份资料。" _
                            & "如果您使用的是Windows Vista或Windows 7，右键点击 TweakMB.exe，""以管理员身份"" 启用。 " & vbNewLine & vbNewLine _
                            & "如果您继续，目前的修改将被保存， 但不会创建备份资料。您确定要储存修改？", MsgBoxStyle.YesNo) = MsgBoxResult.Yes)
                ' continueSave carries the answer out of this sub, while backupSuccessful stays
                ' False in both cases.
                If saveResponse Then
                    continueSave = True
                Else
                    continueSave = False
                End If
            End Try
        End If
    End Sub

#End Region
#Region "Process menus.txt"

    ''' <summary>
    ''' menusTEMP.txt is created or overwritten next to menus.txt. Lines that match no menu id are
    ''' copied unchanged.
    ''' </summary>
    Public Sub CreateMENUS()

        Dim currentLine As String
        Dim menusfile As StreamReader = File.OpenText(modulePath & "\menus.txt")
        Dim newMenusfile As StreamWriter
        newMenusfile = New StreamWriter(modulePath & "\menusTEMP.txt")
        Try

        ' The first line is copied before the loop so that no test runs on it. On an empty file
        ' ReadLine returns Nothing and WriteLine writes an empty line.
        currentLine = menusfile.ReadLine
        newMenusfile.WriteLine(currentLine)

        ' At end of file ReadLine returns Nothing, and the loop exits before anything more is
        ' written.
        While Not currentLine Is Nothing
            currentLine = menusfile.ReadLine
            If currentLine Is Nothing Then Exit While
            ' InStr returns 0 when the id is absent. The trailing space in each id keeps a shorter
            ' id, such as "menu_town ", from matching a longer one, such as
            ' "menu_town_tournament_won ".
            If InStr(currentLine, "menu_tournament_bet ") > 0 Then

                ' The bet fields are edited on the line returned by SkipLinesWrite, not on the
                ' line holding the menu id.
                currentLine = SkipLinesWrite(menusfile, newMenusfile, currentLine, 0)
                If panArena.numBet1.Enabled Then
                    ' For each enabled bet the name and display fields are rebuilt from their
                    ' current text through DefineFields and UpdateFieldsUnderscore, at positions 3
                    ' and 1. The amount and minimum fields take the bare number. Each call works
                    ' on the line returned by the call before it.
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet1FieldnameField, UpdateFieldsUnderscore(DefineFields(currentLine, Tweaks.TournamentBets.Bet1FieldnameField), 3, Format(panArena.numBet1.Value, "0")))
                    ' Format with "0" turns the control value into a whole-number string with no
                    ' separators.
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet1AmountField, Format(panArena.numBet1.Value, "0"))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet1DisplayField, UpdateFieldsUnderscore(DefineFields(currentLine, Tweaks.TournamentBets.Bet1DisplayField), 1, Format(panArena.numBet1.Value, "0")))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet1MinimumNeededField, Format(panArena.numBet1.Value, "0"))
                End If
                If panArena.numBet2.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet2FieldnameField, UpdateFieldsUnderscore(DefineFields(currentLine, Tweaks.TournamentBets.Bet2FieldnameField), 3, Format(panArena.numBet2.Value, "0")))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet2AmountField, Format(panArena.numBet2.Value, "0"))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet2DisplayField, UpdateFieldsUnderscore(DefineFields(currentLine, Tweaks.TournamentBets.Bet2DisplayField), 1, Format(panArena.numBet2.Value, "0")))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet2MinimumNeededField, Format(panArena.numBet2.Value, "0"))
                End If
                If panArena.numBet3.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet3FieldnameField, UpdateFieldsUnderscore(DefineFields(currentLine, Tweaks.TournamentBets.Bet3FieldnameField), 3, Format(panArena.numBet3.Value, "0")))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet3AmountField, Format(panArena.numBet3.Value, "0"))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet3DisplayField, UpdateFieldsUnderscore(DefineFields(currentLine, Tweaks.TournamentBets.Bet3DisplayField), 1, Format(panArena.numBet3.Value, "0")))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet3MinimumNeededField, Format(panArena.numBet3.Value, "0"))
                End If
                If panArena.numBet4.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet4FieldnameField, UpdateFieldsUnderscore(DefineFields(currentLine, Tweaks.TournamentBets.Bet4FieldnameField), 3, Format(panArena.numBet4.Value, "0")))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet4AmountField, Format(panArena.numBet4.Value, "0"))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet4DisplayField, UpdateFieldsUnderscore(DefineFields(currentLine, Tweaks.TournamentBets.Bet4DisplayField), 1, Format(panArena.numBet4.Value, "0")))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet4MinimumNeededField, Format(panArena.numBet4.Value, "0"))
                End If
                If panArena.numBet5.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet5FieldnameField, UpdateFieldsUnderscore(DefineFields(currentLine, Tweaks.TournamentBets.Bet5FieldnameField), 3, Format(panArena.numBet5.Value, "0")))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet5AmountField, Format(panArena.numBet5.Value, "0"))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet5DisplayField, UpdateFieldsUnderscore(DefineFields(currentLine, Tweaks.TournamentBets.Bet5DisplayField), 1, Format(panArena.numBet5.Value, "0")))
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentBets.Bet5MinimumNeededField, Format(panArena.numBet5.Value, "0"))
                End If
            ElseIf InStr(currentLine, "mno_cattle_drive_away ") > 0 Then
                If panCattle.chkCattleMoveType.Enabled Then
                    If panCattle.chkCattleMoveType.Checked Then
                        ' A checked box writes "10" and an unchecked box writes "11". A disabled
                        ' box leaves the field as it was read.
                        currentLine = UpdateFields(currentLine, Tweaks.CattleMoveType.MoveTypeField, "10")
                    Else
                        currentLine = UpdateFields(currentLine, Tweaks.CattleMoveType.MoveTypeField, "11")
                    End If
                End If

            ElseIf InStr(currentLine, "menu_town_tournament_won ") > 0 Then
                If panArena.numRenown.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentRenown.RenownForWinField, Format(panArena.numRenown.Value, "0"))
                End If
                If panArena.numRelationGainedWithTown.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentRenown.RelationGainedWithTownField, Format(panArena.numRelationGainedWithTown.Value, "0"))
                End If
                If panArena.numXPGained.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.TournamentRenown.XPGainedField, Format(panArena.numXPGained.Value, "0"))
                End If
            ElseIf InStr(currentLine, "menu_center_improve ") > 0 Then
                If panVillageImprovements.numBuildSpeed.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.VillageImprovementBuildTimes.DividerField, Format(panVillageImprovements.numBuildSpeed.Value, "0"))
                End If
                If panVillageImprovements.numDaysAdded.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.VillageImprovementBuildTimes.DaysToAddField, Format(panVillageImprovements.numDaysAdded.Value, "0"))
                End If
                If panVillageImprovements.numEngiEffect.Enabled Then
                    ' This field takes the value computed by CalculateNumberToSubtractFrom instead
                    ' of a control's own value.
                    currentLine = UpdateFields(currentLine, Tweaks.VillageImprovementBuildTimes.EngiNumToSubtractFromField, Format(panVillageImprovements.CalculateNumberToSubtractFrom, "0"))
                End If
            ElseIf InStr(currentLine, "menu_village ") > 0 Then

                If panBanditInfestations.numBanditsMultiplier.Enabled Then
                    ' The field stores the control value times BanditsDivider. For example, 1.5
                    ' with a divider of 10 is written as 15.
                    currentLine = UpdateFields(currentLine, Tweaks.BanditInfestations.BanditsMultiplierField, Format(panBanditInfestations.numBanditsMultiplier.Value * Tweaks.BanditInfestations.BanditsDivider, "0"))
                End If
                If panBanditInfestations.numFarmersMin.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.BanditInfestations.FarmersMinField, Format(panBanditInfestations.numFarmersMin.Value, "0"))
                End If
                If panBanditInfestations.numFarmersMax.Enabled Then
                    ' The field stores one more than the control shows, so a maximum of 5 is
                    ' written as 6.
                    currentLine = UpdateFields(currentLine, Tweaks.BanditInfestations.FarmersMaxField, Format(panBanditInfestations.numFarmersMax.Value + 1, "0"))
                End If
                If panQuestsVillage.chkAddMeetToMenu.Enabled Then
                    ' AddMeetToMenuAdded records whether the extra entry is already in the file.
                    ' Checking the box adds the entry only once, however many times the file is
                    ' saved.
                    If panQuestsVillage.chkAddMeetToMenu.Checked And Not Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded Then
                        ' The entry count is kept as a string. It is raised by one, for example
                        ' from 12 to 13, and written to the count field before the text is
                        ' inserted, so the count matches the entries on the next line.
                        Tweaks.QuestRepeatTimersVillage.AddMeetToMenu = Format(CInt(Tweaks.QuestRepeatTimersVillage.AddMeetToMenu) + 1, "0")
                        currentLine = UpdateFields(currentLine, Tweaks.QuestRepeatTimersVillage.AddMeetToMenuField, Format(CInt(Tweaks.QuestRepeatTimersVillage.AddMeetToMenu), "0"))
                        currentLine = SkipLinesWrite(menusfile, newMenusfile, currentLine, 0)
                        Dim insertPosition As Integer
                        Dim Length As Integer
                        insertPosition = currentLine.IndexOf("Door_to_the_village_center. ")
                        ' The insert point is just past the marker, including its trailing space:
                        ' a marker at index 40 gives position 68. Without the marker it goes at
                        ' the end of the line, so the raised count still matches the entries.
                        Length = insertPosition + Len("Door_to_the_village_center. ")
                        If insertPosition < 0 Then Length = currentLine.Length
                        currentLine = currentLine.Insert(Length, Tweaks.QuestRepeatTimersVillage.AddMeetToMenuText)
                        Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded = True
                    ElseIf Not panQuestsVillage.chkAddMeetToMenu.Checked And Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded Then
                        Tweaks.QuestRepeatTimersVillage.AddMeetToMenu = Format(CInt(Tweaks.QuestRepeatTimersVillage.AddMeetToMenu) - 1, "0")
                        currentLine = UpdateFields(currentLine, Tweaks.QuestRepeatTimersVillage.AddMeetToMenuField, Format(CInt(Tweaks.QuestRepeatTimersVillage.AddMeetToMenu), "0"))
                        currentLine = SkipLinesWrite(menusfile, newMenusfile, currentLine, 0)
                        ' Replace removes every occurrence of the inserted text from the line. The
                        ' count was already lowered by one above.
                        currentLine = currentLine.Replace(Tweaks.QuestRepeatTimersVillage.AddMeetToMenuText, "")
                        Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded = False
                    End If
                End If
            ElseIf InStr(currentLine, "menu_town ") > 0 Then

                If panQuestsMayor.chkAddMeetToMenu.Enabled Then
                    ' This works like the village case, but the counter and flag come from
                    ' Tweaks.QuestsMayor.
                    If panQuestsMayor.chkAddMeetToMenu.Checked And Not Tweaks.QuestsMayor.AddMeetToMenuAdded Then
                        Tweaks.QuestsMayor.AddMeetToMenu = Format(CInt(Tweaks.QuestsMayor.AddMeetToMenu) + 1, "0")
                        currentLine = UpdateFields(currentLine, Tweaks.QuestsMayor.AddMeetToMenuField, Format(CInt(Tweaks.QuestsMayor.AddMeetToMenu), "0"))
                        currentLine = SkipLinesWrite(menusfile, newMenusfile, currentLine, 0)
                        Dim insertPosition As Integer
                        Dim Length As Integer
                        ' The text goes in one character before the marker, so a marker at index
                        ' 50 gives an insert position of 49.
                        insertPosition = currentLine.IndexOf("mno_castle_wait")
                        Length = insertPosition - 1
                        currentLine = currentLine.Insert(Length, Tweaks.QuestsMayor.AddMeetToMenuText)
                        Tweaks.QuestsMayor.AddMeetToMenuAdded = True
                    ElseIf Not panQuestsMayor.chkAddMeetToMenu.Checked And Tweaks.QuestsMayor.AddMeetToMenuAdded Then
                        Tweaks.QuestsMayor.AddMeetToMenu = Format(CInt(Tweaks.QuestsMayor.AddMeetToMenu) - 1, "0")
                        currentLine = UpdateFields(currentLine, Tweaks.QuestsMayor.AddMeetToMenuField, Format(CInt(Tweaks.QuestsMayor.AddMeetToMenu), "0"))
                        currentLine = SkipLinesWrite(menusfile, newMenusfile, currentLine, 0)
                        currentLine = currentLine.Replace(Tweaks.QuestsMayor.AddMeetToMenuText, "")
                        Tweaks.QuestsMayor.AddMeetToMenuAdded = False
                    End If
                End If

            ElseIf InStr(currentLine, "menu_permanent_damage ") > 0 Then

                If panMisc.chkDisableStatLoss.Enabled Then
                    If panMisc.chkDisableStatLoss.Checked Then
                        ' A checked box writes "0" and an unchecked box writes "-1".
                        currentLine = UpdateFields(currentLine, Tweaks.Misc.DisableStatLossFlagField, "0")
                    Else
                        currentLine = UpdateFields(currentLine, Tweaks.Misc.DisableStatLossFlagField, "-1")
                    End If
                End If
            ElseIf InStr(currentLine, "menu_construct_ladders ") > 0 Then

                If panSieges.numLadderDivider.Enabled Then
                    ' The same value goes into two places: the text field on the matched line and
                    ' the number field on the line that SkipLinesWrite returns.
                    currentLine = UpdateFields(currentLine, Tweaks.Sieges.LadderDividerTextField, Format(panSieges.numLadderDivider.Value, "0"))
                    currentLine = SkipLinesWrite(menusfile, newMenusfile, currentLine, 0)
                    currentLine = UpdateFields(currentLine, Tweaks.Sieges.LadderDividerField, Format(panSieges.numLadderDivider.Value, "0"))
                End If
            ElseIf InStr(currentLine, "menu_construct_siege_tower ") > 0 Then

                If panSieges.numSiegeTowerMultiplier.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.Sieges.SiegeTowerMultiplierTextField, Format(panSieges.numSiegeTowerMultiplier.Value, "0"))
                    currentLine = SkipLinesWrite(menusfile, newMenusfile, currentLine, 0)
                    currentLine = UpdateFields(currentLine, Tweaks.Sieges.SiegeTowerMultiplierField, Format(panSieges.numSiegeTowerMultiplier.Value, "0"))
                End If

            ElseIf InStr(currentLine, "mno_begin_adventuring ") > 0 Then

                ' Besides being enabled, this edit also requires EFCs.Menus.mno_begin_adventuring
                ' to be above zero.
                If panHonorOther.numSelectNobleBackground.Enabled And EFCs.Menus.mno_begin_adventuring > 0 Then
                    currentLine = UpdateFields(currentLine, Tweaks.HonorOther.SelectNobleBackgroundField, Format(panHonorOther.numSelectNobleBackground.Value, "0"))
                End If
            ElseIf InStr(currentLine, "menu_village_infestation_removed ") > 0 Then

                ' As with the other ids below that call SkipLinesWrite first, the field is edited
                ' on the line that follows the match.
                currentLine = SkipLinesWrite(menusfile, newMenusfile, currentLine, 0)
                If panHonorQuests.numDefeatBandits1.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.HonorQuests.DefeatBandits1Field, Format(panHonorQuests.numDefeatBandits1.Value, "0"))
                End If
            ElseIf InStr(currentLine, "menu_train_peasants_against_bandits_success ") > 0 Then

                currentLine = SkipLinesWrite(menusfile, newMenusfile, currentLine, 0)
                If panHonorQuests.numDefeatBandits2.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.HonorQuests.DefeatBandits2Field, Format(panHonorQuests.numDefeatBandits2.Value, "0"))
                End If
            ElseIf InStr(currentLine, "menu_enemy_offer_ransom_for_prisoner ") > 0 Then

                currentLine = SkipLinesWrite(menusfile, newMenusfile, currentLine, 0)
                If panHonorOther.numRejectRansom.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.HonorOther.RejectRansomField, Format(panHonorOther.numRejectRansom.Value, "0"))
                End If
            ElseIf InStr(currentLine, "menu_oath_fulfilled ") > 0 Then

                currentLine = SkipLinesWrite(menusfile, newMenusfile, currentLine, 0)
                If panMisc.numMercenaryContractLengthRenew.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.Misc.MercenaryContractLengthRenewField, Format(panMisc.numMercenaryContractLengthRenew.Value, "0"))
                End If
            ElseIf InStr(currentLine, "menu_camp_recruit_prisoners ") > 0 Then

                If panRecruitPrisoners.numModifier.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.RecruitPrisoners.ModifierField, Format(panRecruitPrisoners.numModifier.Value, "0"))
                End If
            ElseIf InStr(currentLine, "mno_camp_recruit_prisoners ") > 0 Then

                If panRecruitPrisoners.numRecruitInterval.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.RecruitPrisoners.RecruitIntervalField, Format(panRecruitPrisoners.numRecruitInterval.Value, "0"))
                End If
            ElseIf InStr(currentLine, "mno_camp_recruit_prisoners_accept ") > 0 Then

                If panRecruitPrisoners.numMoraleLost.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.RecruitPrisoners.MoraleLostField, Format(panRecruitPrisoners.numMoraleLost.Value, "0"))
                End If
            ElseIf InStr(currentLine, "menu_castle_taken ") > 0 Then

                If panProsperityGeneral.numConqueredPlayerInvolved.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.ProsperityGeneral.ConqueredPlayerInvolvedField, Format(panProsperityGeneral.numConqueredPlayerInvolved.Value, "0"))
                End If

            ElseIf InStr(currentLine, "menu_requested_castle_granted_to_another ") > 0 Then

                If panHowFiefsAreAwarded.numNotAwardedCompensation.Enabled Then
                    currentLine = UpdateFields(currentLine, Tweaks.HowFiefsAreAwarded.NotAwardedCompensationField, Format(panHowFiefsAreAwarded.numNotAwardedCompensation.Value, "0"))
                End If

            ElseIf InStr(currentLine, "menu_requested_castle_granted_to_another_female ") > 0 Then

                If panHowFiefsAreAwarded.numNotAwardedCompensation.Enabled Then
                    ' This entry uses the same control as the non-female entry, but writes it to
                    ' NotAwardedCompensationField2.
                    currentLine = UpdateFields(currentLine, Tweaks.HowFiefsAreAwarded.NotAwardedCompensationField2, Format(panHowFiefsAreAwarded.numNotAwardedCompensation.Value, "0"))
                End If

            End If
            ' Each line is written exactly once, after all the edits for its id have been applied.
            newMenusfile.WriteLine(currentLine)
        End While
        Finally
        ' The Finally closes both streams even when an edit throws, and closing them flushes
        ' menusTEMP.txt.
        menusfile.Close()
        newMenusfile.Close()
        End Try
    End Sub

#End Region

End Class
End Namespace
