Option Strict Off
Option Explicit On

Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Looks through Conversation.txt and finds the ID values for each option
    Public Sub GetCONVERSATIONValues()
        ' str1 only carries a field's text from DefineFields to a tweak property within a single
        ' branch. Nothing it holds is used after that branch.
        Dim line, str1 As String
        ' testValue is the ID read from the current line, and idValue is the constant it must
        ' equal before that line's values are loaded.
        Dim testValue, idValue As Integer

        ' The reader is declared and opened before the Try, so the Finally can close it. If
        ' OpenText itself throws, f2 is never assigned and the Finally is never reached, so there
        ' is no open reader to close.
        Dim f2 As IO.StreamReader
        ' File.OpenText reads the file as UTF-8 and throws if the file or folder is missing. No
        ' line is read in that case.
        f2 = IO.File.OpenText(modulePath & "\conversation.txt")
        ' There is no Catch, so an exception from ReadLine, DefineFields or Convert.ToInt32 leaves
        ' the method once the Finally has closed the reader. Controls enabled and tweak values
        ' loaded from earlier lines keep what they were given, and later lines are not read.
        Try
        ' This first read is never tested against the entries below, so the file's first line is
        ' always skipped. Matching starts with the second line, because the loop body reads again
        ' before it tests anything.
        line = f2.ReadLine()
        ' The test happens before the next read. So when the end of the file is reached, the body
        ' still runs once with line set to Nothing. InStr returns 0 when the searched string is
        ' Nothing, so no branch matches and the loop then ends.
        Do Until line Is Nothing
            ' Each line is tested against the keys below in order, and only the first matching
            ' branch runs. A line holding two keys is handled by whichever key comes earlier in
            ' this chain.
            line = f2.ReadLine
            ' Every key ends with a space, so a name only matches when a space follows it in the
            ' line. For example, "dlga_lord_start:lord_pretalk " does not match a line holding
            ' "dlga_lord_start:lord_pretalk.1 ", because there the name is followed by ".1". A
            ' name at the very end of a line never matches, since ReadLine strips the line break.
            ' InStr returns the 1-based position of the key, or 0 when the key is absent.
            If InStr(line, "dlga_village_elder_request_mission_ask:village_elder_pretalk.1 ") > 0 Then
                ' The field at index maxFields holds the entry's ID, and it is compared before any
                ' tweak field is read. Convert.ToInt32 throws FormatException when that field is
                ' not a whole number, and OverflowException when it is outside the Int32 range.
                ' Nothing in this method catches either, so the rest of the file is not read after
                ' such a line.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                ' The constants in EFCs.Conversation are the IDs expected for each entry. A line
                ' whose ID field differs is treated as a different entry, and its values are not
                ' loaded.
                idValue = EFCs.Conversation.dlga_village_elder_request_mission_ask_village_elder_pretalk_1
                ' This branch has no Else. On a mismatch chkEldersRepeat keeps whatever Enabled
                ' state it already had, and EldersRepeat keeps its previous text.
                If testValue = idValue Then
                    ' The checkbox is enabled before its value is read. If the DefineFields call
                    ' below throws, the control is left enabled while EldersRepeat still holds its
                    ' old value.
                    panQuestsVillage.chkEldersRepeat.Enabled = True
                    ' The index comes from EldersRepeatField on the tweak structure, and the text
                    ' is stored exactly as DefineFields returns it, with no numeric conversion
                    ' here.
                    str1 = DefineFields(line, Tweaks.QuestRepeatTimersVillage.EldersRepeatField)
                    Tweaks.QuestRepeatTimersVillage.EldersRepeat = str1
                End If

            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.1 ") > 0 Then
                ' Entry ".N" carries the reward for round N-1 and the number to defeat for round
                ' N. Entry ".1" holds only round 1's number to defeat. Entries ".5" and ".6" hold
                ' only the rewards for rounds 4 and 5. For example, ".3" fills Round2Reward and
                ' Round3ToDefeat.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                ' The EFCs constant name mirrors the key: the colon and dot become underscores and
                ' the trailing space is dropped. For example,
                ' "dlga_arena_master_fight_result:arena_master_pre_talk.1 " maps to
                ' dlga_arena_master_fight_result_arena_master_pre_talk_1. A new branch can be
                ' named the same way.
                idValue = EFCs.Conversation.dlga_arena_master_fight_result_arena_master_pre_talk_1
                ' With no Else, a mismatch on the ".1" entry leaves numMeleeToDefeat1 in its prior
                ' state and Round1ToDefeat unchanged.
                If testValue = idValue Then
                    panArena.numMeleeToDefeat1.Enabled = True
                    ' Round1ToDefeat is the only value on this line. The matching reward for round
                    ' 1 comes from the ".2" entry.
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round1ToDefeatField)
                    ' Round1ToDefeat is kept as the raw field text. Any conversion to a number
                    ' happens in code that reads the tweak, not during this load.
                    Tweaks.ArenaMeleeRewards.Round1ToDefeat = str1
                End If
            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.2 ") > 0 Then
                ' The ID is converted before any value on the line is read. A malformed ID on the
                ' ".2" line therefore stops the load before Round1Reward, its display or
                ' Round2ToDefeat is touched.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_arena_master_fight_result_arena_master_pre_talk_2
                ' Only an exact match of the parsed ID enables the two controls below and loads
                ' the three values. A mismatch skips all of them and disables nothing.
                If testValue = idValue Then
                    panArena.numMeleeReward1.Enabled = True
                    ' The reward for round 1 and the count for round 2 both come from this one
                    ' line. They are enabled together, so neither can be edited unless this
                    ' entry's ID matched.
                    panArena.numMeleeToDefeat2.Enabled = True
                    ' Round1Reward, Round1RewardDisplayAfterWin and Round2ToDefeat are three
                    ' fields of one line, each found by its own index constant. The order of these
                    ' three reads does not affect the values stored.
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round1RewardField)
                    Tweaks.ArenaMeleeRewards.Round1Reward = str1
                    ' The reward and its display after a win are separate fields on the same line,
                    ' each with its own index. Both are read only when the ID matched.
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round1RewardDisplayAfterWinField)
                    Tweaks.ArenaMeleeRewards.Round1RewardDisplayAfterWin = str1
                    ' Round2ToDefeat comes from this ".2" line, while Round2Reward comes from
                    ' ".3". Changing what one round loads means editing two neighbouring branches.
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round2ToDefeatField)
                    Tweaks.ArenaMeleeRewards.Round2ToDefeat = str1
                End If
            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.3 ") > 0 Then
                ' The ".3" entry shifts the pattern one round on. A match loads round 2's reward
                ' pair and round 3's opponent count, and a mismatch leaves all three as they were.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_arena_master_fight_result_arena_master_pre_talk_3
                If testValue = idValue Then
                    ' numMeleeReward2 and numMeleeToDefeat3 are switched on as a pair, matching
                    ' the values this line carries.
                    panArena.numMeleeReward2.Enabled = True
                    panArena.numMeleeToDefeat3.Enabled = True
                    ' str1 is overwritten by each read before it is assigned, so no value carries
                    ' over from one tweak to the next.
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round2RewardField)
                    Tweaks.ArenaMeleeRewards.Round2Reward = str1
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round2RewardDisplayAfterWinField)
                    Tweaks.ArenaMeleeRewards.Round2RewardDisplayAfterWin = str1
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round3ToDefeatField)
                    Tweaks.ArenaMeleeRewards.Round3ToDefeat = str1
                End If
            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.4 ") > 0 Then
                ' ".4" loads round 3's reward and after-win display together with round 4's number
                ' to defeat, as ".2" and ".3" do for earlier rounds.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_arena_master_fight_result_arena_master_pre_talk_4
                If testValue = idValue Then
                    ' Both controls for this line are enabled only when the IDs match, and neither
                    ' is disabled on a mismatch.
                    panArena.numMeleeReward3.Enabled = True
                    panArena.numMeleeToDefeat4.Enabled = True
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round3RewardField)
                    Tweaks.ArenaMeleeRewards.Round3Reward = str1
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round3RewardDisplayAfterWinField)
                    Tweaks.ArenaMeleeRewards.Round3RewardDisplayAfterWin = str1
                    ' Round4ToDefeat is the last to-defeat value read from the
                    ' arena_master_pre_talk entries. Round 5 gets only a reward from ".6".
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round4ToDefeatField)
                    Tweaks.ArenaMeleeRewards.Round4ToDefeat = str1
                End If
            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.5 ") > 0 Then
                ' The ".5" line yields two reads, the round 4 reward and its after-win display,
                ' where ".2" to ".4" yield three.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_arena_master_fight_result_arena_master_pre_talk_5
                If testValue = idValue Then
                    ' This is the last entry carrying a number to defeat (round 4 comes from
                    ' ".4"). From here on only the rewards remain.
                    panArena.numMeleeReward4.Enabled = True
                    ' Round4Reward and Round4RewardDisplayAfterWin come from different indexes on
                    ' this line. They are loaded side by side, and nothing here requires them to
                    ' be equal.
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round4RewardField)
                    Tweaks.ArenaMeleeRewards.Round4Reward = str1
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round4RewardDisplayAfterWinField)
                    Tweaks.ArenaMeleeRewards.Round4RewardDisplayAfterWin = str1
                End If
            ElseIf InStr(line, "dlga_arena_master_fight_result:arena_master_pre_talk.6 ") > 0 Then
                ' ".6" is the last arena_master_pre_talk key in this chain. A line with a higher
                ' suffix matches none of these keys and is passed over.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_arena_master_fight_result_arena_master_pre_talk_6
                If testValue = idValue Then
                    ' The reward for round 5 is the last arena value taken from an ID-checked
                    ' line. Its intro display values come from the two unchecked entries below.
                    panArena.numMeleeReward5.Enabled = True
                    ' Round 5 has a reward and an after-win display but no to-defeat count. That
                    ' gives five rewards against four opponent counts in total.
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round5RewardField)
                    Tweaks.ArenaMeleeRewards.Round5Reward = str1
                    str1 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round5RewardDisplayAfterWinField)
                    Tweaks.ArenaMeleeRewards.Round5RewardDisplayAfterWin = str1
                End If
            ElseIf InStr(line, "dlga_arena_training_melee_intro_reward:arena_training_melee_intro_2 ") > 0 Then
                ' This entry and "explain_reward" below are loaded without any ID check and enable
                ' no control. The values come straight from the fields. Nine values are read:
                ' reward display and opponents to defeat for rounds 1 to 4, plus the reward
                ' display for round 5.
                Tweaks.ArenaMeleeRewards.Round1RewardDisplayIntro = DefineFields(line, Tweaks.ArenaMeleeRewards.Round1RewardDisplayIntroField)
                ' No ID is parsed in this branch, so Convert.ToInt32 is not called and its ID
                ' field is not converted at all. Each Intro value is assigned directly from its
                ' own index.
                Tweaks.ArenaMeleeRewards.Round1ToDefeatIntro = DefineFields(line, Tweaks.ArenaMeleeRewards.Round1ToDefeatIntroField)
                Tweaks.ArenaMeleeRewards.Round2RewardDisplayIntro = DefineFields(line, Tweaks.ArenaMeleeRewards.Round2RewardDisplayIntroField)
                Tweaks.ArenaMeleeRewards.Round2ToDefeatIntro = DefineFields(line, Tweaks.ArenaMeleeRewards.Round2ToDefeatIntroField)
                ' The round 3 intro values come from the same line as rounds 1, 2 and 4, each pair
                ' read from its own index.
                Tweaks.ArenaMeleeRewards.Round3RewardDisplayIntro = DefineFields(line, Tweaks.ArenaMeleeRewards.Round3RewardDisplayIntroField)
                Tweaks.ArenaMeleeRewards.Round3ToDefeatIntro = DefineFields(line, Tweaks.ArenaMeleeRewards.Round3ToDefeatIntroField)
                Tweaks.ArenaMeleeRewards.Round4RewardDisplayIntro = DefineFields(line, Tweaks.ArenaMeleeRewards.Round4RewardDisplayIntroField)
                Tweaks.ArenaMeleeRewards.Round4ToDefeatIntro = DefineFields(line, Tweaks.ArenaMeleeRewards.Round4ToDefeatIntroField)
                ' Round 5's intro has only a reward display, in line with the four opponent counts
                ' loaded from the ".1" to ".4" entries.
                Tweaks.ArenaMeleeRewards.Round5RewardDisplayIntro = DefineFields(line, Tweaks.ArenaMeleeRewards.Round5RewardDisplayIntroField)
            ElseIf InStr(line, "dlga_arena_training_melee_explain_reward:arena_master_melee_pretalk ") > 0 Then
                ' These are the same nine values as the intro entry above, read into the Intro2
                ' properties with their own field indexes. No ID check is made here either.
                Tweaks.ArenaMeleeRewards.Round1RewardDisplayIntro2 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round1RewardDisplayIntro2Field)
                ' The Intro2 properties are separate from the Intro ones, so the two sets of nine
                ' values are held independently and can differ.
                Tweaks.ArenaMeleeRewards.Round1ToDefeatIntro2 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round1ToDefeatIntro2Field)
                Tweaks.ArenaMeleeRewards.Round2RewardDisplayIntro2 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round2RewardDisplayIntro2Field)
                Tweaks.ArenaMeleeRewards.Round2ToDefeatIntro2 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round2ToDefeatIntro2Field)
                Tweaks.ArenaMeleeRewards.Round3RewardDisplayIntro2 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round3RewardDisplayIntro2Field)
                Tweaks.ArenaMeleeRewards.Round3ToDefeatIntro2 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round3ToDefeatIntro2Field)
                Tweaks.ArenaMeleeRewards.Round4RewardDisplayIntro2 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round4RewardDisplayIntro2Field)
                Tweaks.ArenaMeleeRewards.Round4ToDefeatIntro2 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round4ToDefeatIntro2Field)
                ' This is the last of the nine Intro2 reads. Like the intro branch, it enables no
                ' panel control.
                Tweaks.ArenaMeleeRewards.Round5RewardDisplayIntro2 = DefineFields(line, Tweaks.ArenaMeleeRewards.Round5RewardDisplayIntro2Field)

            ElseIf InStr(line, "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners ") > 0 Then
                ' This is set on the presence of the entry alone, with no ID check. It is never
                ' set back to False here, so a True from an earlier load is kept.
                Tweaks.Prisoners.TavernKeepersBuyPrisoners = True

            ElseIf InStr(line, "dlga_companion_quitting_response:companion_quitting_no ") > 0 Then
                ' A matching ID for the companion-quitting entry enables chkWeHangDeserters. A
                ' mismatch leaves the checkbox and WeHangDeserters untouched.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_companion_quitting_response_companion_quitting_no
                If testValue = idValue Then
                    panCompanionManagement.chkWeHangDeserters.Enabled = True
                    ' This assigns straight from DefineFields instead of going through str1. The
                    ' effect is the same, since str1 only carries the field text across one line.
                    Tweaks.CompanionManagement.WeHangDeserters = DefineFields(line, Tweaks.CompanionManagement.WeHangDesertersField)
                End If

            ElseIf InStr(line, "dlga_village_elder_deliver_grain_mission_accept:close_window ") > 0 Then
                ' The grain-accept entry is the first branch in the chain to disable its control
                ' on a mismatch.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_village_elder_deliver_grain_mission_accept_close_window
                If testValue = idValue Then
                    ' Accepting a village quest and completing it are separate entries. Each has
                    ' its own ID check and its own control, so one can be enabled while the other
                    ' is disabled.
                    panReputationVillage.numDeliverGrainAccept.Enabled = True
                    ' DeliverGrainAccept is written only on a match. The Else below changes only
                    ' the control, not the tweak.
                    Tweaks.ReputationVillage.DeliverGrainAccept = DefineFields(line, Tweaks.ReputationVillage.DeliverGrainAcceptField)
                Else
                    ' On a mismatch the control is disabled and the tweak keeps whatever value it
                    ' already held. Branches built the same way reset an Enabled state left over
                    ' from an earlier load.
                    panReputationVillage.numDeliverGrainAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_village_elder_deliver_grain_thank:village_elder_deliver_grain_thank_2 ") > 0 Then
                ' The success entry is checked separately from the accept entry, so its two
                ' controls follow this line's ID only.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_village_elder_deliver_grain_thank_village_elder_deliver_grain_thank_2
                If testValue = idValue Then
                    panReputationVillage.numDeliverGrainSuccess.Enabled = True
                    ' The success line carries both a reputation value and a prosperity value.
                    ' Both controls are enabled from the same ID check.
                    panProsperityVillage.numCompleteDeliverGrain.Enabled = True
                    ' The reputation value is read first, then the prosperity value from another
                    ' index. Either order gives the same stored values.
                    Tweaks.ReputationVillage.DeliverGrainSuccess = DefineFields(line, Tweaks.ReputationVillage.DeliverGrainSuccessField)
                    Tweaks.ProsperityVillage.CompleteDeliverGrain = DefineFields(line, Tweaks.ProsperityVillage.CompleteDeliverGrainField)
                End If

            ElseIf InStr(line, "dlga_village_elder_deliver_cattle_mission_accept:close_window ") > 0 Then
                ' Cattle accept follows the grain accept pattern: enable and load on a match,
                ' disable only the control on a mismatch.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_village_elder_deliver_cattle_mission_accept_close_window
                If testValue = idValue Then
                    panReputationVillage.numDeliverCattleAccept.Enabled = True
                    ' DeliverCattleAccept stays unchanged on a mismatch, since only the Else's
                    ' Enabled assignment runs.
                    Tweaks.ReputationVillage.DeliverCattleAccept = DefineFields(line, Tweaks.ReputationVillage.DeliverCattleAcceptField)
                Else
                    ' This Else switches the accept control off. The cattle success branch below
                    ' has no such Else.
                    panReputationVillage.numDeliverCattleAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_start:village_elder_deliver_cattle_thank ") > 0 Then
                ' Unlike the grain success key, the cattle success key sits under "dlga_start:".
                ' Its constant still follows the key with the colon turned into an underscore.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_start_village_elder_deliver_cattle_thank
                If testValue = idValue Then
                    panReputationVillage.numDeliverCattleSuccess.Enabled = True
                    ' This mirrors the grain success branch, with cattle values for both
                    ' reputation and prosperity read from one line.
                    panProsperityVillage.numCompleteDeliverCattle.Enabled = True
                    ' DeliverCattleSuccess and CompleteDeliverCattle come from two indexes on the
                    ' one line checked above.
                    Tweaks.ReputationVillage.DeliverCattleSuccess = DefineFields(line, Tweaks.ReputationVillage.DeliverCattleSuccessField)
                    Tweaks.ProsperityVillage.CompleteDeliverCattle = DefineFields(line, Tweaks.ProsperityVillage.CompleteDeliverCattleField)
                End If

            ElseIf InStr(line, "dlga_village_elder_train_peasants_against_bandits_mission_accept:close_window ") > 0 Then
                ' The train-peasants accept entry is loaded only on a matching ID, and its control
                ' is disabled otherwise.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_village_elder_train_peasants_against_bandits_mission_accept_close_window
                If testValue = idValue Then
                    panReputationVillage.numTrainPeasantsAccept.Enabled = True
                    ' Only the accept value is read for train peasants. No success entry for it is
                    ' matched in this chain.
                    Tweaks.ReputationVillage.TrainPeasantsAccept = DefineFields(line, Tweaks.ReputationVillage.TrainPeasantsAcceptField)
                Else
                    panReputationVillage.numTrainPeasantsAccept.Enabled = False
                End If

            ElseIf InStr(line, "dlga_tavernkeeper_deliver_wine:tavernkeeper_pretalk ") > 0 Then
                ' The deliver-wine entry feeds the town reputation panel. A mismatch disables
                ' numDeliverWineSuccess and leaves DeliverWineSuccess as it was.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_tavernkeeper_deliver_wine_tavernkeeper_pretalk
                If testValue = idValue Then
                    panReputationTown.numDeliverWineSuccess.Enabled = True
                    Tweaks.ReputationTown.DeliverWineSuccess = DefineFields(line, Tweaks.ReputationTown.DeliverWineSuccessField)
                Else
                    panReputationTown.numDeliverWineSuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_mayor_begin:lord_deal_with_night_bandits_completed ") > 0 Then
                ' The night-bandits completion sits under "dlga_mayor_begin:", as do the
                ' friendly-pretalk and both close_window keys below. Each is told apart by the
                ' text after the colon.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_mayor_begin_lord_deal_with_night_bandits_completed
                If testValue = idValue Then
                    panReputationTown.numNightBanditsSuccess.Enabled = True
                    ' NightBanditsSuccess is loaded only when the parsed ID equals the
                    ' night-bandits constant.
                    Tweaks.ReputationTown.NightBanditsSuccess = DefineFields(line, Tweaks.ReputationTown.NightBanditsSuccessField)
                Else
                    panReputationTown.numNightBanditsSuccess.Enabled = False
                End If

            ElseIf InStr(line, "dlga_mayor_looters_quest_destroyed_2:close_window ") > 0 Then
                ' The looters entry is matched by "destroyed_2:close_window ". A line for another
                ' stage of that dialog does not contain this exact text.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_mayor_looters_quest_destroyed_2_close_window
                If testValue = idValue Then
                    panReputationTown.numLootersSuccess.Enabled = True
                    ' LootersSuccess is stored as field text, like every value loaded in this
                    ' method.
                    Tweaks.ReputationTown.LootersSuccess = DefineFields(line, Tweaks.ReputationTown.LootersSuccessField)
                Else
                    panReputationTown.numLootersSuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_mayor_begin:mayor_friendly_pretalk ") > 0 Then
                ' "dlga_mayor_begin:mayor_friendly_pretalk " is tested after
                ' "lord_deal_with_night_bandits_completed ". The two keys share only their prefix,
                ' so the order between them does not matter.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_mayor_begin_mayor_friendly_pretalk
                If testValue = idValue Then
                    panReputationTown.numTroublesomeBanditsSuccess.Enabled = True
                    Tweaks.ReputationTown.TroublesomeBanditsSuccess = DefineFields(line, Tweaks.ReputationTown.TroublesomeBanditsSuccessField)
                Else
                    panReputationTown.numTroublesomeBanditsSuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_mayor_begin:close_window ") > 0 Then
                ' This key sits before "dlga_mayor_begin:close_window.1 " in the chain, and its
                ' trailing space means it does not take the ".1" line.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_mayor_begin_close_window
                If testValue = idValue Then
                    ' "dlga_mayor_begin:close_window " matches only the entry without a suffix,
                    ' because ".1" follows the name on the other line.
                    panReputationTown.numMoveCattleSuccess.Enabled = True
                    ' MoveCattleSuccess and KidnappedGirlSuccess both come from mayor close_window
                    ' entries but from separate lines, each with its own ID check.
                    Tweaks.ReputationTown.MoveCattleSuccess = DefineFields(line, Tweaks.ReputationTown.MoveCattleSuccessField)
                Else
                    panReputationTown.numMoveCattleSuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_mayor_begin:close_window.1 ") > 0 Then
                ' The trailing space in "dlga_mayor_begin:close_window " above keeps that branch
                ' from catching this ".1" line. So each of the two mayor entries reaches its own
                ' branch.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                ' The ".1" line reaches this branch only because the unsuffixed key above requires
                ' a space right after "close_window".
                idValue = EFCs.Conversation.dlga_mayor_begin_close_window_1
                If testValue = idValue Then
                    panReputationTown.numKidnappedGirlSuccess.Enabled = True
                    Tweaks.ReputationTown.KidnappedGirlSuccess = DefineFields(line, Tweaks.ReputationTown.KidnappedGirlSuccessField)
                Else
                    ' On a mismatch numKidnappedGirlSuccess is switched off, while
                    ' KidnappedGirlSuccess keeps its earlier value.
                    panReputationTown.numKidnappedGirlSuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_start:close_window.36 ") > 0 Then
                ' The trailing space also keeps ".36 " from matching a longer suffix. For example,
                ' a ".360" line would not contain "close_window.36 ".
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_start_close_window_36
                If testValue = idValue Then
                    panReputationTown.numEscortCaravanSuccess.Enabled = True
                    ' There is no Else here, so a mismatch leaves numEscortCaravanSuccess enabled
                    ' or disabled as it was before this call.
                    Tweaks.ReputationTown.EscortCaravanSuccess = DefineFields(line, Tweaks.ReputationTown.EscortCaravanSuccessField)
                End If
            ElseIf InStr(line, "dlga_tavernkeeper_buy_drinks_end:tavernkeeper_pretalk ") > 0 Then
                ' The buy-drinks entry is checked like the other town entries, with the control
                ' disabled on a mismatch.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_tavernkeeper_buy_drinks_end_tavernkeeper_pretalk
                If testValue = idValue Then
                    panReputationTown.numBuyDrinks.Enabled = True
                    Tweaks.ReputationTown.BuyDrinks = DefineFields(line, Tweaks.ReputationTown.BuyDrinksField)
                Else
                    panReputationTown.numBuyDrinks.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_persuade_lords_to_make_peace_pay:close_window ") > 0 Then
                ' The pay and no-pay peace entries are separate keys, each with its own ID
                ' constant.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_persuade_lords_to_make_peace_pay_close_window
                If testValue = idValue Then
                    panReputationTown.numBringPeaceAcceptMoney.Enabled = True
                    ' BringPeaceAcceptMoney is read only from the pay entry. The no-pay entry
                    ' below feeds BringPeaceDeclineMoney instead.
                    Tweaks.ReputationTown.BringPeaceAcceptMoney = DefineFields(line, Tweaks.ReputationTown.BringPeaceAcceptMoneyField)
                Else
                    panReputationTown.numBringPeaceAcceptMoney.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_persuade_lords_to_make_peace_no_pay:close_window ") > 0 Then
                ' The no-pay entry is the only town entry here that also drives an honour setting.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_persuade_lords_to_make_peace_no_pay_close_window
                If testValue = idValue Then
                    panReputationTown.numBringPeaceDeclineMoney.Enabled = True
                    ' One line drives two settings on two panels. Both controls are enabled
                    ' together on a match and disabled together on a mismatch, and the two values
                    ' come from separate field indexes.
                    panHonorQuests.numMakePeace.Enabled = True
                    ' MakePeace is read before BringPeaceDeclineMoney. Both reads use the same
                    ' line, so their order has no effect on the values.
                    Tweaks.HonorQuests.MakePeace = DefineFields(line, Tweaks.HonorQuests.MakePeaceField)
                    Tweaks.ReputationTown.BringPeaceDeclineMoney = DefineFields(line, Tweaks.ReputationTown.BringPeaceDeclineMoneyField)
                Else
                    panReputationTown.numBringPeaceDeclineMoney.Enabled = False
                    panHonorQuests.numMakePeace.Enabled = False
                End If
            ElseIf InStr(line, "dlga_start:lady_escort_lady_succeeded ") > 0 Then
                ' The lady escort success is matched under "dlga_start:". A mismatch disables only
                ' numEscortLadySuccess.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_start_lady_escort_lady_succeeded
                If testValue = idValue Then
                    panReputationLady.numEscortLadySuccess.Enabled = True
                    Tweaks.ReputationLady.EscortLadySuccess = DefineFields(line, Tweaks.ReputationLady.EscortLadySuccessField)
                Else
                    panReputationLady.numEscortLadySuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_start:lady_generic_mission_succeeded ") > 0 Then
                ' The generic lady mission success feeds RescueLordSuccess. Its control can also
                ' be enabled by the rescue-prisoner branch below.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_start_lady_generic_mission_succeeded
                If testValue = idValue Then
                    panReputationLady.numRescueLordSuccess.Enabled = True
                    ' There is no Else here, so a mismatch leaves numRescueLordSuccess unchanged.
                    ' The rescue-prisoner entries below can also enable it.
                    Tweaks.ReputationLady.RescueLordSuccess = DefineFields(line, Tweaks.ReputationLady.RescueLordSuccessField)
                End If
            ElseIf InStr(line, "dlga_start:rescue_prisoner_succeed_1 ") > 0 Or _
                   InStr(line, "dlga_start:rescue_prisoner_succeed_2 ") > 0 Then
                ' Either rescue key sends the line into this branch. VB's Or evaluates both InStr
                ' calls, so each such line is searched for both keys.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_start_rescue_prisoner_succeed_1
                If testValue = idValue Then
                    panReputationLady.numRescueLordSuccess.Enabled = True
                    ' RescueLordSuccess is also written by the "lady_generic_mission_succeeded"
                    ' branch. Whichever matching line comes later in the file sets the final
                    ' value. This branch reads it from RescueLordSuccess_2Field, not
                    ' RescueLordSuccessField.
                    Tweaks.ReputationLady.RescueLordSuccess = DefineFields(line, Tweaks.ReputationLady.RescueLordSuccess_2Field)
                End If

            ElseIf InStr(line, "dlga_lady_quest_duel_for_lady_3_accepted:close_window ") > 0 Then
                ' The accepted and rejected duel entries each have their own constant, and each
                ' disables only its own control on a mismatch.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lady_quest_duel_for_lady_3_accepted_close_window
                If testValue = idValue Then
                    panReputationLady.numDuelAccept.Enabled = True
                    ' DuelAccept is loaded only when the parsed ID equals the accepted-duel
                    ' constant.
                    Tweaks.ReputationLady.DuelAccept = DefineFields(line, Tweaks.ReputationLady.DuelAcceptField)
                Else
                    panReputationLady.numDuelAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lady_quest_duel_for_lady_3_rejected:close_window ") > 0 Then
                ' The rejected key differs from the accepted key only in "rejected". Both are full
                ' names followed by ":close_window ".
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lady_quest_duel_for_lady_3_rejected_close_window
                If testValue = idValue Then
                    panReputationLady.numDuelReject.Enabled = True
                    Tweaks.ReputationLady.DuelReject = DefineFields(line, Tweaks.ReputationLady.DuelRejectField)
                Else
                    panReputationLady.numDuelReject.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lady_qst_duel_for_lady_succeeded_2:lady_pretalk ") > 0 Then
                ' This duel success entry feeds lady reputation. The "succeeded_1" entries further
                ' down feed honour values instead.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lady_qst_duel_for_lady_succeeded_2_lady_pretalk
                If testValue = idValue Then
                    panReputationLady.numDuelSuccess.Enabled = True
                    Tweaks.ReputationLady.DuelSuccess = DefineFields(line, Tweaks.ReputationLady.DuelSuccessField)
                Else
                    panReputationLady.numDuelSuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lady_qst_duel_for_lady_failed_2:lady_pretalk ") > 0 Then
                ' The failed duel entry here sets ReputationLady.DuelFailed. A different entry,
                ' "lady_duel_lost_flaunt_conventions", sets HonorQuests.DuelFailed.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lady_qst_duel_for_lady_failed_2_lady_pretalk
                If testValue = idValue Then
                    panReputationLady.numDuelFailed.Enabled = True
                    Tweaks.ReputationLady.DuelFailed = DefineFields(line, Tweaks.ReputationLady.DuelFailedField)
                Else
                    panReputationLady.numDuelFailed.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_start:lord_pretalk ") > 0 Then
                ' This unsuffixed lord_pretalk key is tested before the ".1" and ".2" keys.
                ' Without the trailing space it would catch those lines first.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_start_lord_pretalk
                If testValue = idValue Then
                    panReputationLord1.numRaidCaravanSuccess.Enabled = True
                    panHonorQuests.numCauseProvocation.Enabled = True
                    ' The same line feeds the honour and the reputation panels. This key has no
                    ' suffix, and the trailing space keeps the ".1" and ".2" lines out of this
                    ' branch.
                    Tweaks.HonorQuests.CauseProvocation = DefineFields(line, Tweaks.HonorQuests.CauseProvocationField)
                    ' CauseProvocation and RaidCaravanSuccess share this line's ID check, so they
                    ' are loaded together or not at all.
                    Tweaks.ReputationLord.RaidCaravanSuccess = DefineFields(line, Tweaks.ReputationLord.RaidCaravanSuccessField)
                Else
                    panReputationLord1.numRaidCaravanSuccess.Enabled = False
                    panHonorQuests.numCauseProvocation.Enabled = False
                End If
            ElseIf InStr(line, "dlga_quest_meet_spy_in_enemy_town_accepted:quest_meet_spy_in_enemy_town_accepted_response ") > 0 Then
                ' The key includes both dialog names in full, which keeps it from matching the
                ' "completed_2" spy entry below.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_quest_meet_spy_in_enemy_town_accepted_quest_meet_spy_in_enemy_town_accepted_response
                If testValue = idValue Then
                    panReputationLord1.numMeetSpyAccept.Enabled = True
                    ' MeetSpyAccept is left unchanged on a mismatch. Only its control is disabled.
                    Tweaks.ReputationLord.MeetSpyAccept = DefineFields(line, Tweaks.ReputationLord.MeetSpyAcceptField)
                Else
                    panReputationLord1.numMeetSpyAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_quest_meet_spy_in_enemy_town_completed_2:lord_pretalk ") > 0 Then
                ' The spy completion is a different dialog from the acceptance, so each has a
                ' separate ID constant and control.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_quest_meet_spy_in_enemy_town_completed_2_lord_pretalk
                If testValue = idValue Then
                    panReputationLord1.numMeetSpySuccess.Enabled = True
                    Tweaks.ReputationLord.MeetSpySuccess = DefineFields(line, Tweaks.ReputationLord.MeetSpySuccessField)
                Else
                    panReputationLord1.numMeetSpySuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_tell_mission_incriminate_commander_fin:lord_pretalk ") > 0 Then
                ' The "_fin" key feeds IncriminateCommanderAccept, while "_rejected" feeds the
                ' reject values. The two differ after "commander_".
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_tell_mission_incriminate_commander_fin_lord_pretalk
                If testValue = idValue Then
                    panReputationLord1.numIncriminateCommanderAccept.Enabled = True
                    ' Only the lord reputation value is loaded for accepting. Honour values for
                    ' this quest come from the reject and success entries.
                    Tweaks.ReputationLord.IncriminateCommanderAccept = DefineFields(line, Tweaks.ReputationLord.IncriminateCommanderAcceptField)
                Else
                    panReputationLord1.numIncriminateCommanderAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_tell_mission_incriminate_commander_rejected:lord_pretalk ") > 0 Then
                ' The rejected entry's ID gates both the reputation control on panReputationLord1
                ' and the honour control on panHonorQuests.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_tell_mission_incriminate_commander_rejected_lord_pretalk
                If testValue = idValue Then
                    panReputationLord1.numIncriminateCommanderReject.Enabled = True
                    panHonorQuests.numIncriminateReject.Enabled = True
                    ' A rejection here changes both honour and lord reputation. The two controls
                    ' are switched together so that they stay in step.
                    Tweaks.HonorQuests.IncriminateReject = DefineFields(line, Tweaks.HonorQuests.IncriminateRejectField)
                    Tweaks.ReputationLord.IncriminateCommanderReject = DefineFields(line, Tweaks.ReputationLord.IncriminateCommanderRejectField)
                Else
                    panReputationLord1.numIncriminateCommanderReject.Enabled = False
                    panHonorQuests.numIncriminateReject.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_start:lord_generic_mission_completed.1 ") > 0 Then
                ' IncriminateSuccess and IncriminateCommanderSuccess are loaded from this ".1"
                ' line when its ID matches.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_start_lord_generic_mission_completed_1
                If testValue = idValue Then
                    panReputationLord1.numIncriminateCommanderSuccess.Enabled = True
                    panHonorQuests.numIncriminateSuccess.Enabled = True
                    ' The key ends in ".1 ", which keeps this branch apart from
                    ' "lord_generic_mission_completed.2" further down. That line feeds
                    ' SerfsSuccess instead.
                    Tweaks.HonorQuests.IncriminateSuccess = DefineFields(line, Tweaks.HonorQuests.IncriminateSuccessField)
                    ' This reputation value is read after its honour partner. Both come from
                    ' different indexes on the same line.
                    Tweaks.ReputationLord.IncriminateCommanderSuccess = DefineFields(line, Tweaks.ReputationLord.IncriminateCommanderSuccessField)
                Else
                    panReputationLord1.numIncriminateCommanderSuccess.Enabled = False
                    panHonorQuests.numIncriminateSuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_start:close_window ") > 0 Then
                ' The unsuffixed "dlga_lord_start:close_window " is tested here, well before the
                ' ".1" key that feeds KillMerchantSuccess.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_start_close_window
                If testValue = idValue Then
                    panReputationLord1.numIncriminateCommanderFailed.Enabled = True
                    panHonorQuests.numIncriminateRefuseSacrifice1.Enabled = True
                    ' The key "close_window " does not match "close_window.1 ", which is handled
                    ' later for KillMerchantSuccess. Both settings here come from one line and are
                    ' switched together.
                    Tweaks.HonorQuests.IncriminateRefuseSacrifice1 = DefineFields(line, Tweaks.HonorQuests.IncriminateRefuseSacrifice1Field)
                    ' IncriminateCommanderFailed is loaded together with the first
                    ' refuse-sacrifice honour value.
                    Tweaks.ReputationLord.IncriminateCommanderFailed = DefineFields(line, Tweaks.ReputationLord.IncriminateCommanderFailedField)
                Else
                    panReputationLord1.numIncriminateCommanderFailed.Enabled = False
                    panHonorQuests.numIncriminateRefuseSacrifice1.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_mission_deal_with_bandits_accepted:close_window ") > 0 Then
                ' Accepting the bandits mission is matched by its own dialog name. Only a matching
                ' ID enables numDealWithBanditsAccept.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_mission_deal_with_bandits_accepted_close_window
                If testValue = idValue Then
                    panReputationLord1.numDealWithBanditsAccept.Enabled = True
                    ' There is no Else for the accept entry, unlike the matching success entry
                    ' below. A mismatch leaves the control as it was.
                    Tweaks.ReputationLord.DealWithBanditsAccept = DefineFields(line, Tweaks.ReputationLord.DealWithBanditsAcceptField)
                End If
            ElseIf InStr(line, "dlga_lord_start:lord_deal_with_bandits_completed ") > 0 Then
                ' The bandits completion entry disables its control on a mismatch, unlike the
                ' accept entry above.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_start_lord_deal_with_bandits_completed
                If testValue = idValue Then
                    panReputationLord1.numDealWithBanditsSuccess.Enabled = True
                    ' DealWithBanditsSuccess is loaded only on a match. The failure value comes
                    ' from the lord_pretalk ".1" or ".2" entry.
                    Tweaks.ReputationLord.DealWithBanditsSuccess = DefineFields(line, Tweaks.ReputationLord.DealWithBanditsSuccessField)
                Else
                    panReputationLord1.numDealWithBanditsSuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_start:lord_pretalk.1 ") > 0 Then
                ' This entry and "lord_pretalk.2" below both feed DealWithBanditsFailed.
                ' warbandModule picks which one is used: ".1" when it is True, ".2" when it is
                ' False. The other line is passed over without being parsed, so its ID field is
                ' never converted.
                If warbandModule = True Then
                    ' The ID of the ".1" line is converted only inside the warbandModule test, so
                    ' when warbandModule is False this line is passed over unparsed.
                    testValue = Convert.ToInt32(DefineFields(line, maxFields))
                    idValue = EFCs.Conversation.dlga_lord_start_lord_pretalk_1
                    If testValue = idValue Then
                        panReputationLord1.numDealWithBanditsFailed.Enabled = True
                        ' DealWithBanditsFailed is read with the same index constant in both the
                        ' ".1" and ".2" branches.
                        Tweaks.ReputationLord.DealWithBanditsFailed = DefineFields(line, Tweaks.ReputationLord.DealWithBanditsFailedField)
                    End If
                End If
            ElseIf InStr(line, "dlga_lord_start:lord_pretalk.2 ") > 0 Then
                ' This is the counterpart of the ".1" branch above and is used only when
                ' warbandModule is False. Neither branch has an Else, so a mismatch leaves
                ' numDealWithBanditsFailed in whatever state it already had.
                If warbandModule = False Then
                    ' When warbandModule is False this is the only place DealWithBanditsFailed is
                    ' loaded, and the ".1" line is ignored.
                    testValue = Convert.ToInt32(DefineFields(line, maxFields))
                    idValue = EFCs.Conversation.dlga_lord_start_lord_pretalk_2
                    If testValue = idValue Then
                        panReputationLord1.numDealWithBanditsFailed.Enabled = True
                        ' This writes the same property as the ".1" branch. So the value always
                        ' comes from the entry chosen by warbandModule.
                        Tweaks.ReputationLord.DealWithBanditsFailed = DefineFields(line, Tweaks.ReputationLord.DealWithBanditsFailedField)
                    End If
                End If

            ElseIf InStr(line, "dlga_lord_tell_mission_follow_spy_accepted:close_window ") > 0 Then
                ' Accepting the follow-spy mission is matched under its own dialog name. The four
                ' outcome entries below are matched under "dlga_lord_start:".
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_tell_mission_follow_spy_accepted_close_window
                If testValue = idValue Then
                    panReputationLord1.numFollowSpyAccept.Enabled = True
                    ' FollowSpyAccept is written only on a match, and a mismatch disables its
                    ' control.
                    Tweaks.ReputationLord.FollowSpyAccept = DefineFields(line, Tweaks.ReputationLord.FollowSpyAcceptField)
                Else
                    panReputationLord1.numFollowSpyAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_start:lord_follow_spy_completed ") > 0 Then
                ' Catching both the spy and the facilitator is the "completed" entry. The
                ' half-completed entries below cover catching only one of them.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_start_lord_follow_spy_completed
                If testValue = idValue Then
                    panReputationLord1.numFollowSpyCaptureBoth.Enabled = True
                    Tweaks.ReputationLord.FollowSpyCaptureBoth = DefineFields(line, Tweaks.ReputationLord.FollowSpyCaptureBothField)
                Else
                    panReputationLord1.numFollowSpyCaptureBoth.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_start:lord_follow_spy_half_completed ") > 0 Then
                ' "lord_follow_spy_half_completed " needs a space right after "completed", so the
                ' ".1" variant falls through to the next branch.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_start_lord_follow_spy_half_completed
                If testValue = idValue Then
                    panReputationLord1.numFollowSpyCaptureSpy.Enabled = True
                    Tweaks.ReputationLord.FollowSpyCaptureSpy = DefineFields(line, Tweaks.ReputationLord.FollowSpyCaptureSpyField)
                Else
                    panReputationLord1.numFollowSpyCaptureSpy.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_start:lord_follow_spy_half_completed.1 ") > 0 Then
                ' The ".1" half-completed entry feeds FollowSpyCaptureFacilitator, and the
                ' unsuffixed one feeds FollowSpyCaptureSpy.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_start_lord_follow_spy_half_completed_1
                If testValue = idValue Then
                    panReputationLord1.numFollowSpyCaptureFacilitator.Enabled = True
                    Tweaks.ReputationLord.FollowSpyCaptureFacilitator = DefineFields(line, Tweaks.ReputationLord.FollowSpyCaptureFacilitatorField)
                Else
                    panReputationLord1.numFollowSpyCaptureFacilitator.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_start:lord_follow_spy_failed ") > 0 Then
                ' The failed follow-spy entry feeds FollowSpyCaptureNeither, the fourth outcome of
                ' this quest.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_start_lord_follow_spy_failed
                If testValue = idValue Then
                    panReputationLord1.numFollowSpyCaptureNeither.Enabled = True
                    Tweaks.ReputationLord.FollowSpyCaptureNeither = DefineFields(line, Tweaks.ReputationLord.FollowSpyCaptureNeitherField)
                Else
                    panReputationLord1.numFollowSpyCaptureNeither.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_start:lord_generic_mission_completed.2 ") > 0 Then
                ' The ".2" generic completion feeds SerfsSuccess, while ".1" earlier in the chain
                ' feeds the incriminate values. Their trailing spaces keep the two apart.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_start_lord_generic_mission_completed_2
                If testValue = idValue Then
                    panReputationLord1.numSerfsSuccess.Enabled = True
                    Tweaks.ReputationLord.SerfsSuccess = DefineFields(line, Tweaks.ReputationLord.SerfsSuccessField)
                Else
                    panReputationLord1.numSerfsSuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_bring_back_runaway_serfs_failed_1a:lord_pretalk ") > 0 Then
                ' The "failed_1a" and "failed_1b" keys differ by one letter, and each continues
                ' with a different dialog name.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_bring_back_runaway_serfs_failed_1a_lord_pretalk
                If testValue = idValue Then
                    panReputationLord1.numSerfsFailed.Enabled = True
                    ' SerfsFailed is loaded only when the "1a" ID matches. A mismatch disables
                    ' numSerfsFailed.
                    Tweaks.ReputationLord.SerfsFailed = DefineFields(line, Tweaks.ReputationLord.SerfsFailedField)
                Else
                    panReputationLord1.numSerfsFailed.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_bring_back_runaway_serfs_failed_1b:close_window ") > 0 Then
                ' The "1b" entry feeds SerfsLetGo, the outcome where the serfs are released.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_bring_back_runaway_serfs_failed_1b_close_window
                If testValue = idValue Then
                    panReputationLord1.numSerfsLetGo.Enabled = True
                    Tweaks.ReputationLord.SerfsLetGo = DefineFields(line, Tweaks.ReputationLord.SerfsLetGoField)
                Else
                    panReputationLord1.numSerfsLetGo.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_tell_mission_collect_debt_accepted:close_window ") > 0 Then
                ' Collect-debt values go to panReputationLord2, where earlier lord entries used
                ' panReputationLord1. The tweak structure stays ReputationLord.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_tell_mission_collect_debt_accepted_close_window
                If testValue = idValue Then
                    panReputationLord2.numCollectDebtAccept.Enabled = True
                    Tweaks.ReputationLord.CollectDebtAccept = DefineFields(line, Tweaks.ReputationLord.CollectDebtAcceptField)
                Else
                    panReputationLord2.numCollectDebtAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_collect_debt_pay:lord_pretalk ") > 0 Then
                ' The debt payment entry is checked on its own. Its success value does not depend
                ' on the accept entry matching.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_collect_debt_pay_lord_pretalk
                If testValue = idValue Then
                    panReputationLord2.numCollectDebtSuccess.Enabled = True
                    Tweaks.ReputationLord.CollectDebtSuccess = DefineFields(line, Tweaks.ReputationLord.CollectDebtSuccessField)
                Else
                    panReputationLord2.numCollectDebtSuccess.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_start:close_window.1 ") > 0 Then
                ' The ".1" close_window line reaches here because the unsuffixed key above
                ' requires a space right after "close_window".
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_start_close_window_1
                If testValue = idValue Then
                    panReputationLord2.numKillMerchantSuccess.Enabled = True
                    ' There is no Else, so a mismatch does not disable numKillMerchantSuccess.
                    Tweaks.ReputationLord.KillMerchantSuccess = DefineFields(line, Tweaks.ReputationLord.KillMerchantSuccessField)
                End If
            ElseIf InStr(line, "dlga_lord_kill_local_merchant_let_go_2:lord_pretalk ") > 0 Then
                ' Letting the merchant go is a separate "let_go_2" entry with its own constant and
                ' control.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_kill_local_merchant_let_go_2_lord_pretalk
                If testValue = idValue Then
                    panReputationLord2.numKillMerchantLetGo.Enabled = True
                    ' There is no Else, so a mismatch does not disable numKillMerchantLetGo.
                    Tweaks.ReputationLord.KillMerchantLetGo = DefineFields(line, Tweaks.ReputationLord.KillMerchantLetGoField)
                End If

            ElseIf InStr(line, "dlga_lord_mission_deliver_message_rejected_rudely_3:close_window ") > 0 Then
                ' Only the third rude-rejection stage is matched for the deliver-message quest.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_mission_deliver_message_rejected_rudely_3_close_window
                If testValue = idValue Then
                    panReputationLord2.numDeliverMessageReject.Enabled = True
                    Tweaks.ReputationLord.DeliverMessageReject = DefineFields(line, Tweaks.ReputationLord.DeliverMessageRejectField)
                Else
                    panReputationLord2.numDeliverMessageReject.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_message_delivered:lord_pretalk ") > 0 Then
                ' The friendly delivery entry and the enemy delivery entry below feed separate
                ' success values.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_message_delivered_lord_pretalk
                If testValue = idValue Then
                    panReputationLord2.numDeliverMessageFriendSuccess.Enabled = True
                    Tweaks.ReputationLord.DeliverMessageFriendSuccess = DefineFields(line, Tweaks.ReputationLord.DeliverMessageFriendSuccessField)
                Else
                    panReputationLord2.numDeliverMessageFriendSuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_message_delivered_enemy:close_window ") > 0 Then
                ' The enemy delivery key ends in ":close_window ", while the friendly one ends in
                ' ":lord_pretalk ".
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_message_delivered_enemy_close_window
                If testValue = idValue Then
                    panReputationLord2.numDeliverMessageEnemySuccess.Enabled = True
                    Tweaks.ReputationLord.DeliverMessageEnemySuccess = DefineFields(line, Tweaks.ReputationLord.DeliverMessageEnemySuccessField)
                Else
                    panReputationLord2.numDeliverMessageEnemySuccess.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_mission_hunt_down_fugitive_accepted:close_window ") > 0 Then
                ' The fugitive quest has four matched entries: accept, reward accepted, reward
                ' rejected and failure.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_mission_hunt_down_fugitive_accepted_close_window
                If testValue = idValue Then
                    panReputationLord2.numKillFugitiveAccept.Enabled = True
                    Tweaks.ReputationLord.KillFugitiveAccept = DefineFields(line, Tweaks.ReputationLord.KillFugitiveAcceptField)
                Else
                    panReputationLord2.numKillFugitiveAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_hunt_down_fugitive_reward_accept:lord_pretalk ") > 0 Then
                ' Taking the reward feeds only lord reputation. Refusing it, handled next, also
                ' feeds honour.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_hunt_down_fugitive_reward_accept_lord_pretalk
                If testValue = idValue Then
                    panReputationLord2.numKillFugitiveSuccessReward.Enabled = True
                    ' KillFugitiveSuccessReward keeps its earlier value on a mismatch, and only
                    ' the control is disabled.
                    Tweaks.ReputationLord.KillFugitiveSuccessReward = DefineFields(line, Tweaks.ReputationLord.KillFugitiveSuccessRewardField)
                Else
                    panReputationLord2.numKillFugitiveSuccessReward.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_hunt_down_fugitive_reward_reject:lord_pretalk ") > 0 Then
                ' The reject-reward entry's two controls are on different panels but are switched
                ' by the same ID comparison.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_hunt_down_fugitive_reward_reject_lord_pretalk
                If testValue = idValue Then
                    panReputationLord2.numKillFugitiveSuccessNoReward.Enabled = True
                    panHonorQuests.numHuntDownFugitive.Enabled = True
                    ' The reject-reward line feeds both the honour value and the lord reputation
                    ' value. Its two controls are enabled and disabled together.
                    Tweaks.HonorQuests.HuntDownFugitive = DefineFields(line, Tweaks.HonorQuests.HuntDownFugitiveField)
                    Tweaks.ReputationLord.KillFugitiveSuccessNoReward = DefineFields(line, Tweaks.ReputationLord.KillFugitiveSuccessNoRewardField)
                Else
                    panReputationLord2.numKillFugitiveSuccessNoReward.Enabled = False
                    panHonorQuests.numHuntDownFugitive.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_hunt_down_fugitive_fail:lord_pretalk ") > 0 Then
                ' The failure entry is the last fugitive key. Its control is disabled on a
                ' mismatch.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_hunt_down_fugitive_fail_lord_pretalk
                If testValue = idValue Then
                    panReputationLord2.numKillFugitiveFailed.Enabled = True
                    Tweaks.ReputationLord.KillFugitiveFailed = DefineFields(line, Tweaks.ReputationLord.KillFugitiveFailedField)
                Else
                    panReputationLord2.numKillFugitiveFailed.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_ask_pardon_after_renounce_peace:lord_pretalk ") > 0 Then
                ' Asking pardon has an accepted entry here and a rejected-terms entry below, each
                ' with its own constant.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_ask_pardon_after_renounce_peace_lord_pretalk
                If testValue = idValue Then
                    panReputationLord2.numAskForPardonAccept.Enabled = True
                    Tweaks.ReputationLord.AskForPardonAccept = DefineFields(line, Tweaks.ReputationLord.AskForPardonAcceptField)
                Else
                    panReputationLord2.numAskForPardonAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_ask_pardon_terms_rejected:close_window ") > 0 Then
                ' The rejected-terms key belongs to a different dialog,
                ' "lord_ask_pardon_terms_rejected", not to the pardon dialog above.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_ask_pardon_terms_rejected_close_window
                If testValue = idValue Then
                    panReputationLord2.numAskForPardonReject.Enabled = True
                    Tweaks.ReputationLord.AskForPardonReject = DefineFields(line, Tweaks.ReputationLord.AskForPardonRejectField)
                Else
                    panReputationLord2.numAskForPardonReject.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_tell_mission_capture_enemy_hero_accepted:close_window ") > 0 Then
                ' The capture-hero accept and thank entries feed CaptureLordAccept and
                ' CaptureLordSuccess respectively.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_tell_mission_capture_enemy_hero_accepted_close_window
                If testValue = idValue Then
                    panReputationLord2.numCaptureLordAccept.Enabled = True
                    Tweaks.ReputationLord.CaptureLordAccept = DefineFields(line, Tweaks.ReputationLord.CaptureLordAcceptField)
                Else
                    panReputationLord2.numCaptureLordAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_capture_enemy_hero_thank:capture_enemy_hero_thank_2 ") > 0 Then
                ' The thank entry is matched by its "_2" continuation. Other stages of that thank
                ' dialog are not read.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_capture_enemy_hero_thank_capture_enemy_hero_thank_2
                If testValue = idValue Then
                    panReputationLord2.numCaptureLordSuccess.Enabled = True
                    Tweaks.ReputationLord.CaptureLordSuccess = DefineFields(line, Tweaks.ReputationLord.CaptureLordSuccessField)
                Else
                    panReputationLord2.numCaptureLordSuccess.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_mission_raise_troops_accepted:close_window ") > 0 Then
                ' Raising troops is accepted under "lord_mission_raise_troops_accepted" and
                ' completed under "lord_active_mission_2".
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_mission_raise_troops_accepted_close_window
                If testValue = idValue Then
                    panReputationLord2.numTrainTroopsAccept.Enabled = True
                    Tweaks.ReputationLord.TrainTroopsAccept = DefineFields(line, Tweaks.ReputationLord.TrainTroopsAcceptField)
                Else
                    panReputationLord2.numTrainTroopsAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_active_mission_2:lord_raise_troops_thank ") > 0 Then
                ' The completion key names "lord_raise_troops_thank" as its continuation, which
                ' separates it from other "lord_active_mission_2" lines.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_active_mission_2_lord_raise_troops_thank
                If testValue = idValue Then
                    panReputationLord2.numTrainTroopsSuccess.Enabled = True
                    Tweaks.ReputationLord.TrainTroopsSuccess = DefineFields(line, Tweaks.ReputationLord.TrainTroopsSuccessField)
                Else
                    panReputationLord2.numTrainTroopsSuccess.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_mission_collect_taxes_accepted:close_window ") > 0 Then
                ' The tax quest has accept, success and failure entries, each checked and disabled
                ' on its own.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_mission_collect_taxes_accepted_close_window
                If testValue = idValue Then
                    panReputationLord2.numCollectTaxesAccept.Enabled = True
                    Tweaks.ReputationLord.CollectTaxesAccept = DefineFields(line, Tweaks.ReputationLord.CollectTaxesAcceptField)
                Else
                    panReputationLord2.numCollectTaxesAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_collect_taxes_success:lord_pretalk ") > 0 Then
                ' CollectTaxesSuccess is loaded only when the success entry's ID matches.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_collect_taxes_success_lord_pretalk
                If testValue = idValue Then
                    panReputationLord2.numCollectTaxesSuccess.Enabled = True
                    Tweaks.ReputationLord.CollectTaxesSuccess = DefineFields(line, Tweaks.ReputationLord.CollectTaxesSuccessField)
                Else
                    panReputationLord2.numCollectTaxesSuccess.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_collect_taxes_fail:lord_pretalk ") > 0 Then
                ' The failure key differs from the success key only in "fail" versus "success"
                ' before ":lord_pretalk ".
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_collect_taxes_fail_lord_pretalk
                If testValue = idValue Then
                    panReputationLord2.numCollectTaxesFailed.Enabled = True
                    Tweaks.ReputationLord.CollectTaxesFailed = DefineFields(line, Tweaks.ReputationLord.CollectTaxesFailedField)
                Else
                    panReputationLord2.numCollectTaxesFailed.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_give_conclude_2:close_window ") > 0 Then
                ' On a matching ID for the give_conclude_2 entry, numJoinClaimant is enabled and
                ' JoinClaimant is loaded.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_give_conclude_2_close_window
                If testValue = idValue Then
                    ' On a match, numJoinClaimant is enabled and JoinClaimant is loaded from this
                    ' line.
                    panReputationLord3.numJoinClaimant.Enabled = True
                    Tweaks.ReputationLord.JoinClaimant = DefineFields(line, Tweaks.ReputationLord.JoinClaimantField)
                Else
                    okToChangePlayerKingdomColor = False
                End If

            ElseIf InStr(line, "dlga_lord_lend_companion_end:lord_pretalk.1 ") > 0 Then
                ' Only the ".1" continuation of lord_lend_companion_end is matched. An unsuffixed
                ' lord_pretalk line of that dialog is not read.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_lend_companion_end_lord_pretalk_1
                If testValue = idValue Then
                    panReputationLord3.numLendCompanion.Enabled = True
                    Tweaks.ReputationLord.LendCompanion = DefineFields(line, Tweaks.ReputationLord.LendCompanionField)
                Else
                    panReputationLord3.numLendCompanion.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_report_to_army_completed:close_window ") > 0 Then
                ' The report-to-army completion feeds ReportForCampaign. A mismatch disables
                ' numReportForCampaign.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_report_to_army_completed_close_window
                If testValue = idValue Then
                    panReputationLord3.numReportForCampaign.Enabled = True
                    Tweaks.ReputationLord.ReportForCampaign = DefineFields(line, Tweaks.ReputationLord.ReportForCampaignField)
                Else
                    panReputationLord3.numReportForCampaign.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_mission_told_deliver_cattle_to_army_accepted:close_window ") > 0 Then
                ' Cattle for an army is a lord quest, separate from the village elder cattle
                ' entries earlier, and it feeds ReputationLord.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_mission_told_deliver_cattle_to_army_accepted_close_window
                If testValue = idValue Then
                    panReputationLord3.numBringCattleAccept.Enabled = True
                    Tweaks.ReputationLord.BringCattleAccept = DefineFields(line, Tweaks.ReputationLord.BringCattleAcceptField)
                Else
                    panReputationLord3.numBringCattleAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_start:lord_deliver_cattle_to_army_thank ") > 0 Then
                ' The delivery thank entry sits under "dlga_lord_start:". Its ID decides whether
                ' BringCattleSuccess is loaded.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_start_lord_deliver_cattle_to_army_thank
                If testValue = idValue Then
                    panReputationLord3.numBringCattleSuccess.Enabled = True
                    Tweaks.ReputationLord.BringCattleSuccess = DefineFields(line, Tweaks.ReputationLord.BringCattleSuccessField)
                Else
                    panReputationLord3.numBringCattleSuccess.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_mission_told_scout_waypoints_accepted:close_window ") > 0 Then
                ' The scouting quest follows the accept-then-thank pattern of the cattle quest
                ' above.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_mission_told_scout_waypoints_accepted_close_window
                If testValue = idValue Then
                    panReputationLord3.numScoutAccept.Enabled = True
                    Tweaks.ReputationLord.ScoutAccept = DefineFields(line, Tweaks.ReputationLord.ScoutAcceptField)
                Else
                    panReputationLord3.numScoutAccept.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_start:lord_scout_waypoints_thank ") > 0 Then
                ' ScoutSuccess is loaded only from the "lord_scout_waypoints_thank" entry under
                ' "dlga_lord_start:".
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_start_lord_scout_waypoints_thank
                If testValue = idValue Then
                    panReputationLord3.numScoutSuccess.Enabled = True
                    Tweaks.ReputationLord.ScoutSuccess = DefineFields(line, Tweaks.ReputationLord.ScoutSuccessField)
                Else
                    panReputationLord3.numScoutSuccess.Enabled = False
                End If

            ElseIf InStr(line, "dlga_party_encounter_offer_dont_fight:close_window ") > 0 Then
                ' The battle entries come from party encounter and attack-verify dialogs. Each
                ' sets one BattleX value on panReputationLord3.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_party_encounter_offer_dont_fight_close_window
                If testValue = idValue Then
                    panReputationLord3.numBattleAvoid.Enabled = True
                    Tweaks.ReputationLord.BattleAvoid = DefineFields(line, Tweaks.ReputationLord.BattleAvoidField)
                Else
                    panReputationLord3.numBattleAvoid.Enabled = False
                End If
            ElseIf InStr(line, "dlga_party_encounter_lord_hostile_ultimatum_surrender:close_window ") > 0 Then
                ' Surrendering to a hostile lord's ultimatum feeds BattleSurrenderOrDie when the
                ' ID matches.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_party_encounter_lord_hostile_ultimatum_surrender_close_window
                If testValue = idValue Then
                    panReputationLord3.numBattleSurrenderOrDie.Enabled = True
                    Tweaks.ReputationLord.BattleSurrenderOrDie = DefineFields(line, Tweaks.ReputationLord.BattleSurrenderOrDieField)
                Else
                    panReputationLord3.numBattleSurrenderOrDie.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_attack_verify_cancel:close_window ") > 0 Then
                ' Cancelling and committing an attack are separate verify entries, with their own
                ' constants and controls.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_attack_verify_cancel_close_window
                If testValue = idValue Then
                    panReputationLord3.numBattleCallOffAttack.Enabled = True
                    Tweaks.ReputationLord.BattleCallOffAttack = DefineFields(line, Tweaks.ReputationLord.BattleCallOffAttackField)
                Else
                    panReputationLord3.numBattleCallOffAttack.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lord_attack_verify_commit:close_window ") > 0 Then
                ' BattleAttackFriend is loaded from the commit entry. A mismatch disables its
                ' control only.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_attack_verify_commit_close_window
                If testValue = idValue Then
                    panReputationLord3.numBattleAttackFriend.Enabled = True
                    Tweaks.ReputationLord.BattleAttackFriend = DefineFields(line, Tweaks.ReputationLord.BattleAttackFriendField)
                Else
                    panReputationLord3.numBattleAttackFriend.Enabled = False
                End If

            ElseIf InStr(line, "dlga_freed_lord_answer:freed_lord_answer_2 ") > 0 Then
                ' The answer_2 entry drives a reputation value and an honour value. The answer_1
                ' entry below drives only RescueLordPrisoner.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_freed_lord_answer_freed_lord_answer_2
                If testValue = idValue Then
                    ' The "freed_lord_answer_2" key is tested before "freed_lord_answer_1". Their
                    ' trailing spaces keep each from matching the other.
                    panReputationLord3.numRescueLordFree.Enabled = True
                    panHonorOther.numAllowPrisonerLordFree.Enabled = True
                    ' Freeing a rescued lord sets both a lord reputation value and an honour value
                    ' from one line. Both controls follow the same ID check.
                    Tweaks.HonorOther.AllowPrisonerLordFree = DefineFields(line, Tweaks.HonorOther.AllowPrisonerLordFreeField)
                    Tweaks.ReputationLord.RescueLordFree = DefineFields(line, Tweaks.ReputationLord.RescueLordFreeField)
                Else
                    panReputationLord3.numRescueLordFree.Enabled = False
                    panHonorOther.numAllowPrisonerLordFree.Enabled = False
                End If
            ElseIf InStr(line, "dlga_freed_lord_answer:freed_lord_answer_1 ") > 0 Then
                ' Keeping the freed lord prisoner feeds only lord reputation. A mismatch disables
                ' numRescueLordPrisoner.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_freed_lord_answer_freed_lord_answer_1
                If testValue = idValue Then
                    panReputationLord3.numRescueLordPrisoner.Enabled = True
                    Tweaks.ReputationLord.RescueLordPrisoner = DefineFields(line, Tweaks.ReputationLord.RescueLordPrisonerField)
                Else
                    panReputationLord3.numRescueLordPrisoner.Enabled = False
                End If
            ElseIf InStr(line, "dlga_defeat_lord_answer:defeat_lord_answer_1 ") > 0 Then
                ' Defeat-lord answer_1 feeds CaptureLordPrisoner and disables its control on a
                ' mismatch.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_defeat_lord_answer_defeat_lord_answer_1
                If testValue = idValue Then
                    panReputationLord3.numCaptureLordPrisoner.Enabled = True
                    Tweaks.ReputationLord.CaptureLordPrisoner = DefineFields(line, Tweaks.ReputationLord.CaptureLordPrisonerField)
                Else
                    panReputationLord3.numCaptureLordPrisoner.Enabled = False
                End If
            ElseIf InStr(line, "dlga_defeat_lord_answer:defeat_lord_answer_2 ") > 0 Then
                ' Defeat-lord answer_2 feeds both CaptureLordFree and the honour value
                ' AllowDefeatedLordFree from one ID check.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_defeat_lord_answer_defeat_lord_answer_2
                If testValue = idValue Then
                    panReputationLord3.numCaptureLordFree.Enabled = True
                    panHonorOther.numAllowDefeatedLordFree.Enabled = True
                    ' Unlike the "defeat_lord_answer_1" branch, there is no Else here. A mismatch
                    ' leaves numCaptureLordFree and numAllowDefeatedLordFree as they were.
                    Tweaks.HonorOther.AllowDefeatedLordFree = DefineFields(line, Tweaks.HonorOther.AllowDefeatedLordFreeField)
                    Tweaks.ReputationLord.CaptureLordFree = DefineFields(line, Tweaks.ReputationLord.CaptureLordFreeField)
                End If

            ElseIf InStr(line, "dlga_event_triggered:companion_rejoin_response.1 ") > 0 Then
                ' Only the odd continuations ".1", ".3" and ".5" of companion_rejoin_response
                ' under "dlga_event_triggered:" are matched. Lines with other suffixes fall
                ' through.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_event_triggered_companion_rejoin_response_1
                If testValue = idValue Then
                    ' Entries ".1", ".3" and ".5" all write CompanionReturnsSpreadWord, each from
                    ' the same field index. The last matching line in the file sets the final
                    ' value, and there is no Else, so a mismatch never disables the control.
                    panRightToRule.numCompanionReturnsSpreadWord.Enabled = True
                    Tweaks.RightToRule.CompanionReturnsSpreadWord = DefineFields(line, Tweaks.RightToRule.CompanionReturnsSpreadWordField)
                End If
            ElseIf InStr(line, "dlga_event_triggered:companion_rejoin_response.3 ") > 0 Then
                ' The ".3" entry writes the same property from the same index as ".1", so a later
                ' matching line in the file replaces the earlier value.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_event_triggered_companion_rejoin_response_3
                If testValue = idValue Then
                    panRightToRule.numCompanionReturnsSpreadWord.Enabled = True
                    Tweaks.RightToRule.CompanionReturnsSpreadWord = DefineFields(line, Tweaks.RightToRule.CompanionReturnsSpreadWordField)
                End If
            ElseIf InStr(line, "dlga_event_triggered:companion_rejoin_response.5 ") > 0 Then
                ' The ".5" entry is the third writer of CompanionReturnsSpreadWord, checked
                ' against its own constant.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_event_triggered_companion_rejoin_response_5
                If testValue = idValue Then
                    panRightToRule.numCompanionReturnsSpreadWord.Enabled = True
                    Tweaks.RightToRule.CompanionReturnsSpreadWord = DefineFields(line, Tweaks.RightToRule.CompanionReturnsSpreadWordField)
                End If
            ElseIf InStr(line, "dlga_companion_embassy_results:companion_rejoin_response ") > 0 Then
                ' The embassy-results key uses "companion_rejoin_response " with no suffix, and it
                ' sits under a different dialog prefix from the event entries.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_companion_embassy_results_companion_rejoin_response
                If testValue = idValue Then
                    panRightToRule.numCompanionReturnsWithLetter.Enabled = True
                    ' There is no Else, so numCompanionReturnsWithLetter is only ever enabled
                    ' here, never disabled.
                    Tweaks.RightToRule.CompanionReturnsWithLetter = DefineFields(line, Tweaks.RightToRule.CompanionReturnsWithLetterField)
                End If
            ElseIf InStr(line, "dlga_lord_recruit_7_decision:lord_recruit_pledge ") > 0 Then
                ' Recruiting a lord is read from the pledge step of the lord_recruit_7_decision
                ' dialog.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_recruit_7_decision_lord_recruit_pledge
                If testValue = idValue Then
                    panRightToRule.numRecruitLord.Enabled = True
                    ' There is no Else, so numRecruitLord is only ever enabled here, never
                    ' disabled.
                    Tweaks.RightToRule.RecruitLord = DefineFields(line, Tweaks.RightToRule.RecruitLordField)
                End If

            ElseIf InStr(line, "dlga_pretender_quit_rebel:close_window ") > 0 Then
                ' Abandoning a pretender's cause is matched by the
                ' "pretender_quit_rebel:close_window " key.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_pretender_quit_rebel_close_window
                If testValue = idValue Then
                    panHonorOther.numAbandonCauseOfPretender.Enabled = True
                    ' There is no Else, so numAbandonCauseOfPretender is only ever enabled here,
                    ' never disabled.
                    Tweaks.HonorOther.AbandonCauseOfPretender = DefineFields(line, Tweaks.HonorOther.AbandonCauseOfPretenderField)
                End If

            ElseIf InStr(line, "dlga_intrigue_quest_state_complaint_failed:intrigue_quest_state_accept_blame ") > 0 Then
                ' Accept-blame and deflect-blame feed separate honour values, IntrigueAcceptBlame
                ' and IntrigueDeflectBlame.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_intrigue_quest_state_complaint_failed_intrigue_quest_state_accept_blame
                If testValue = idValue Then
                    panHonorQuests.numIntrigueAcceptBlame.Enabled = True
                    ' The accept-blame and deflect-blame entries share the prefix
                    ' "intrigue_quest_state_complaint_failed:". Each is matched by its full name
                    ' and trailing space. Neither has an Else.
                    Tweaks.HonorQuests.IntrigueAcceptBlame = DefineFields(line, Tweaks.HonorQuests.IntrigueAcceptBlameField)
                End If
            ElseIf InStr(line, "dlga_intrigue_quest_state_complaint_failed:intrigue_quest_state_deflect_blame ") > 0 Then
                ' Deflect-blame is checked against its own constant. A mismatch leaves
                ' numIntrigueDeflectBlame and IntrigueDeflectBlame as they were.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_intrigue_quest_state_complaint_failed_intrigue_quest_state_deflect_blame
                If testValue = idValue Then
                    panHonorQuests.numIntrigueDeflectBlame.Enabled = True
                    Tweaks.HonorQuests.IntrigueDeflectBlame = DefineFields(line, Tweaks.HonorQuests.IntrigueDeflectBlameField)
                End If

            ElseIf InStr(line, "dlga_lady_captive_confirm:close_window.1 ") > 0 Then
                ' Only the ".1" close_window line of lady_captive_confirm is matched. It feeds
                ' ConfirmRansomDemand and disables its control on a mismatch.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lady_captive_confirm_close_window_1
                If testValue = idValue Then
                    panHonorOther.numConfirmRansomDemand.Enabled = True
                    Tweaks.HonorOther.ConfirmRansomDemand = DefineFields(line, Tweaks.HonorOther.ConfirmRansomDemandField)
                Else
                    panHonorOther.numConfirmRansomDemand.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lady_duel_lost_flaunt_conventions:close_window ") > 0 Then
                ' This flaunt-conventions entry feeds HonorQuests.DuelFailed, distinct from
                ' ReputationLady.DuelFailed loaded earlier.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lady_duel_lost_flaunt_conventions_close_window
                If testValue = idValue Then
                    panHonorQuests.numDuelFailed.Enabled = True
                    Tweaks.HonorQuests.DuelFailed = DefineFields(line, Tweaks.HonorQuests.DuelFailedField)
                Else
                    panHonorQuests.numDuelFailed.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lady_qst_duel_for_lady_succeeded_1:lady_qst_duel_for_lady_succeeded_2.1 ") > 0 Then
                ' The ".2.1" entry feeds DuelSuccessReward, the honour value for taking a reward
                ' after the duel.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lady_qst_duel_for_lady_succeeded_1_lady_qst_duel_for_lady_succeeded_2_1
                If testValue = idValue Then
                    panHonorQuests.numDuelSuccessReward.Enabled = True
                    ' The ".2.1 " and ".2.2 " keys differ only in their last digit. The trailing
                    ' space keeps each one from matching a longer suffix.
                    Tweaks.HonorQuests.DuelSuccessReward = DefineFields(line, Tweaks.HonorQuests.DuelSuccessRewardField)
                Else
                    panHonorQuests.numDuelSuccessReward.Enabled = False
                End If
            ElseIf InStr(line, "dlga_lady_qst_duel_for_lady_succeeded_1:lady_qst_duel_for_lady_succeeded_2.2 ") > 0 Then
                ' The ".2.2" entry feeds DuelSuccessNoReward, the honour value for declining it.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lady_qst_duel_for_lady_succeeded_1_lady_qst_duel_for_lady_succeeded_2_2
                If testValue = idValue Then
                    panHonorQuests.numDuelSuccessNoReward.Enabled = True
                    Tweaks.HonorQuests.DuelSuccessNoReward = DefineFields(line, Tweaks.HonorQuests.DuelSuccessNoRewardField)
                Else
                    panHonorQuests.numDuelSuccessNoReward.Enabled = False
                End If

            ElseIf InStr(line, "dlga_sacrificed_messenger_cancel_2:sacrificed_messenger_cancel_3 ") > 0 Then
                ' The sacrificed-messenger entry is matched by
                ' "cancel_2:sacrificed_messenger_cancel_3 ", and its control is disabled on a
                ' mismatch.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_sacrificed_messenger_cancel_2_sacrificed_messenger_cancel_3
                If testValue = idValue Then
                    ' This is the second of two refuse-sacrifice values. The first comes from the
                    ' "dlga_lord_start:close_window " entry, together with
                    ' IncriminateCommanderFailed.
                    panHonorQuests.numIncriminateRefuseSacrifice2.Enabled = True
                    Tweaks.HonorQuests.IncriminateRefuseSacrifice2 = DefineFields(line, Tweaks.HonorQuests.IncriminateRefuseSacrifice2Field)
                Else
                    panHonorQuests.numIncriminateRefuseSacrifice2.Enabled = False
                End If

            ElseIf InStr(line, "dlga_lord_mercenary_service_verify_2:lord_mercenary_service_accept_3 ") > 0 Then
                ' The mercenary contract entry is the only one here that feeds panMisc.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_lord_mercenary_service_verify_2_lord_mercenary_service_accept_3
                If testValue = idValue Then
                    ' Only the initial mercenary contract length is read here, and it is disabled
                    ' on a mismatch.
                    panMisc.numMercenaryContractLengthInitial.Enabled = True
                    Tweaks.Misc.MercenaryContractLengthInitial = DefineFields(line, Tweaks.Misc.MercenaryContractLengthInitialField)
                Else
                    panMisc.numMercenaryContractLengthInitial.Enabled = False
                End If

            ElseIf InStr(line, "dlga_mayor_investment_possible:mayor_pretalk.1 ") > 0 Then
                ' The four enterprise keys share "dlga_mayor_investment" and differ after it. Two
                ' of them differ only in ".1" versus ".2".
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_mayor_investment_possible_mayor_pretalk_1
                If testValue = idValue Then
                    panEnterpriseStart.numRelationshipFaction.Enabled = True
                    ' None of the four enterprise entries has an Else. Their controls are only
                    ' ever enabled here, never disabled.
                    Tweaks.EnterpriseStart.RelationshipFaction = DefineFields(line, Tweaks.EnterpriseStart.RelationshipFactionField)
                End If
            ElseIf InStr(line, "dlga_mayor_investment_possible:mayor_investment ") > 0 Then
                ' RelationshipLord comes from the "mayor_investment " continuation, checked
                ' against its own constant.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_mayor_investment_possible_mayor_investment
                If testValue = idValue Then
                    panEnterpriseStart.numRelationshipLord.Enabled = True
                    Tweaks.EnterpriseStart.RelationshipLord = DefineFields(line, Tweaks.EnterpriseStart.RelationshipLordField)
                End If
            ElseIf InStr(line, "dlga_mayor_investment_possible:mayor_pretalk.2 ") > 0 Then
                ' RelationshipTown is read from the ".2" mayor_pretalk line once its ID matches.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_mayor_investment_possible_mayor_pretalk_2
                If testValue = idValue Then
                    panEnterpriseStart.numRelationshipTown.Enabled = True
                    ' The trailing space in "mayor_pretalk.1 " above keeps that branch from
                    ' catching this ".2" line.
                    Tweaks.EnterpriseStart.RelationshipTown = DefineFields(line, Tweaks.EnterpriseStart.RelationshipTownField)
                End If
            ElseIf InStr(line, "dlga_mayor_investment_confirm:mayor_investment_purchase ") > 0 Then
                ' The purchase confirmation is the last key in the chain. A line matching none of
                ' the keys leaves every control and tweak unchanged.
                testValue = Convert.ToInt32(DefineFields(line, maxFields))
                idValue = EFCs.Conversation.dlga_mayor_investment_confirm_mayor_investment_purchase
                If testValue = idValue Then
                    panEnterpriseStart.numTimeToStart.Enabled = True
                    Tweaks.EnterpriseStart.TimeToStart = DefineFields(line, Tweaks.EnterpriseStart.TimeToStartField)
                End If

            End If

        Loop 'line Is Nothing

        Finally
        ' This runs when the loop ends on Nothing, and also when an exception thrown while a
        ' line is parsed leaves the method.
        f2.Close()
        End Try

    End Sub

End Class
End Namespace
