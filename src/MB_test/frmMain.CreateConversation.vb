Imports System.IO
Imports System.IO.File


Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Limits And Validation Error Checking"

#Region "Settlements"


    ''' <summary>
    ''' Copies conversation.txt from modulePath into conversationTEMP.txt line by line. A line is
    ''' changed only when it contains one of the keys below and the matching control allows it; all
    ''' other lines are copied unchanged. Each line read is written once, except where the prisoner
    ''' dialogue line is inserted or removed.
    ''' </summary>
    Public Sub CreateCONVERSATION()

        ' textLINE carries one line from the moment it is read until the write at the bottom of
        ' the loop. Every branch below may replace it, and whatever it holds when the loop reaches
        ' that write is what lands in conversationTEMP.txt. writerCONVERSATION receives every
        ' output line, including the anchor lines that the prisoner branches write early.
        Dim writerCONVERSATION As StreamWriter, textLINE As String
        ' File.OpenText opens conversation.txt for reading as UTF-8 and throws if the file is
        ' missing or cannot be opened. That happens before the writer is created, so no
        ' conversationTEMP.txt is made in that case. Both paths are built by joining modulePath
        ' with a literal backslash.
        Dim fileCONVERSATION As StreamReader = File.OpenText(modulePath + "\conversation.txt")
        ' This StreamWriter replaces any existing conversationTEMP.txt and writes UTF-8.
        ' conversation.txt itself is only read here.
        writerCONVERSATION = New StreamWriter(modulePath + "\conversationTEMP.txt")
        ' Any exception from ReadLine, UpdateFields, a control property or WriteLine leaves the
        ' loop at once. The Finally still closes both streams, so conversationTEMP.txt keeps
        ' exactly the lines written before the failure. The caller sees the exception, because
        ' there is no Catch here.
        Try
        ' The first line is copied before any key is tested. A tweak key on the very first line
        ' would therefore never be matched and would pass through as read.
        textLINE = fileCONVERSATION.ReadLine
        writerCONVERSATION.WriteLine(textLINE) 'skip past start_of_frame

        ' The body runs once for each line after the first, plus one final pass in which ReadLine
        ' returns Nothing. For example, a three-line file gives three passes: lines two and three,
        ' then Nothing. The prisoner removal branch reads an extra line, so it shortens this count
        ' by one.
        Do Until textLINE Is Nothing
            ' ReadLine returns Nothing at end of file. That Nothing still goes through the chain,
            ' but InStr gives 0 for Nothing, so no branch matches, and it is not written before
            ' the Do Until test stops the loop. For an empty input file, copying the first line
            ' writes one empty line and the loop body never runs.
            textLINE = fileCONVERSATION.ReadLine

            ' Every key ends with a space so that a key cannot match a longer key that starts the
            ' same way. For example, "dlga_mayor_begin:close_window " does not match the ".1" line
            ' of the same dialogue. Without the space, the shorter key, which is tested first,
            ' would take the longer key's line. Only the first matching branch in this chain runs
            ' for a line.
            If InStr(textLINE, "dlga_village_elder_request_mission_ask:village_elder_pretalk.1 ") > 0 Then
                ' A tweak is written only while its control is enabled; a disabled control leaves
                ' the line exactly as read. When checked, "2" goes into the elders repeat field;
                ' when unchecked, "1".
                If panQuestsVillage.chkEldersRepeat.Enabled = True Then
                    ' Both outcomes write a value, so an enabled control always sets this field,
                    ' either to "2" or to "1". Only Enabled decides whether the line is touched at
                    ' all.
                    If panQuestsVillage.chkEldersRepeat.Checked = True Then
                        ' UpdateFields returns the edited line, and the result goes back into
                        ' textLINE. That assignment is what carries the change to the writer. It
                        ' also means any later UpdateFields call in the same branch starts from
                        ' the edited text, not from the line as read.
                        textLINE = UpdateFields(textLINE, Tweaks.QuestRepeatTimersVillage.EldersRepeatField, "2")
                    Else
                        textLINE = UpdateFields(textLINE, Tweaks.QuestRepeatTimersVillage.EldersRepeatField, "1")
                    End If
                End If
            ElseIf InStr(textLINE, "dlga_arena_master_fight_result:arena_master_pre_talk.1 ") > 0 Then
                ' Each arena pre_talk line carries its own set of fields. Line .1 has round 1's
                ' ToDefeat value. Lines .2 to .4 have the reward of round N-1 and the ToDefeat
                ' value of round N. Line .5 has only round 4's reward, and .6 has only round 5's
                ' reward.
                If panArena.numMeleeToDefeat1.Enabled = True Then
                    ' Format with "0" writes the control's decimal Value as whole-number text with
                    ' no decimal places, for example 150 as "150" and -5 as "-5". Every numeric
                    ' field in this chain is written this way.
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round1ToDefeatField, Format(panArena.numMeleeToDefeat1.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_arena_master_fight_result:arena_master_pre_talk.2 ") > 0 Then
                ' The reward field and its after-win display field get the same number, so both
                ' parts of the line change together.
                If panArena.numMeleeReward1.Enabled = True Then
                    ' numMeleeReward1 is read on three lines: here for the reward and after-win
                    ' fields, and on the intro_2 and melee_pretalk lines for their display fields.
                    ' A single control value therefore changes four fields across three lines.
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round1RewardField, Format(panArena.numMeleeReward1.Value, "0"))
                    ' This second call edits the line already returned by the first call, not the
                    ' line as read. Keep the two calls in sequence on textLINE; using the original
                    ' text for the second would drop the first change.
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round1RewardDisplayAfterWinField, Format(panArena.numMeleeReward1.Value, "0"))
                End If
                ' The ToDefeat check is separate from the reward check above. With numMeleeReward1
                ' disabled, round 2's ToDefeat value is still written, and the reverse also holds.
                If panArena.numMeleeToDefeat2.Enabled = True Then
                    ' Round2ToDefeatField receives the same numMeleeToDefeat2 value here and on
                    ' the intro_2 and melee_pretalk lines, so the three lines stay consistent
                    ' whenever the control is enabled.
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round2ToDefeatField, Format(panArena.numMeleeToDefeat2.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_arena_master_fight_result:arena_master_pre_talk.3 ") > 0 Then
                ' The pattern is the same as on line .2, moved on by one round: round 2's reward
                ' and its after-win display, then round 3's ToDefeat.
                If panArena.numMeleeReward2.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round2RewardField, Format(panArena.numMeleeReward2.Value, "0"))
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round2RewardDisplayAfterWinField, Format(panArena.numMeleeReward2.Value, "0"))
                End If
                ' Round 3's ToDefeat is guarded only by its own control. The reward block above
                ' has no effect on whether this field is written.
                If panArena.numMeleeToDefeat3.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round3ToDefeatField, Format(panArena.numMeleeToDefeat3.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_arena_master_fight_result:arena_master_pre_talk.4 ") > 0 Then
                ' This is round 3's reward and its after-win display. It is the last pre_talk line
                ' that also carries a ToDefeat value, because numMeleeToDefeat4 is the highest
                ' ToDefeat control this method reads.
                If panArena.numMeleeReward3.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round3RewardField, Format(panArena.numMeleeReward3.Value, "0"))
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round3RewardDisplayAfterWinField, Format(panArena.numMeleeReward3.Value, "0"))
                End If
                ' Round 4's ToDefeat is written here and on the two intro-style lines. No pre_talk
                ' line after this one has a ToDefeat field.
                If panArena.numMeleeToDefeat4.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round4ToDefeatField, Format(panArena.numMeleeToDefeat4.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_arena_master_fight_result:arena_master_pre_talk.5 ") > 0 Then
                ' Only the reward control is read on line .5. No ToDefeat control is consulted, so
                ' enabling or disabling ToDefeat values has no effect on this line.
                If panArena.numMeleeReward4.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round4RewardField, Format(panArena.numMeleeReward4.Value, "0"))
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round4RewardDisplayAfterWinField, Format(panArena.numMeleeReward4.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_arena_master_fight_result:arena_master_pre_talk.6 ") > 0 Then
                ' No numMeleeToDefeat5 control appears anywhere in this method, so round 5 has a
                ' reward and its after-win display but never a ToDefeat value.
                If panArena.numMeleeReward5.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round5RewardField, Format(panArena.numMeleeReward5.Value, "0"))
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round5RewardDisplayAfterWinField, Format(panArena.numMeleeReward5.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_arena_training_melee_intro_reward:arena_training_melee_intro_2 ") > 0 Then
                ' This intro line holds all five rewards and the first four ToDefeat values. Each
                ' control and field pair is applied on its own, so a disabled control leaves its
                ' part of the line as read while the others still change. The ToDefeat fields are
                ' the same ones written on the pre_talk lines.
                If panArena.numMeleeReward1.Enabled = True Then
                    ' The calls go round by round, reward then ToDefeat, each on the line the
                    ' previous call returned. Example: with numMeleeReward2 disabled and the other
                    ' eight controls enabled, eight fields change and
                    ' Round2RewardDisplayIntroField keeps the value read from the file.
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round1RewardDisplayIntroField, Format(panArena.numMeleeReward1.Value, "0"))
                End If
                If panArena.numMeleeToDefeat1.Enabled = True Then
                    ' Round1ToDefeatField is the same field name used on pre_talk.1, so the intro
                    ' and the pre_talk line receive the same number from numMeleeToDefeat1.
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round1ToDefeatField, Format(panArena.numMeleeToDefeat1.Value, "0"))
                End If
                If panArena.numMeleeReward2.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round2RewardDisplayIntroField, Format(panArena.numMeleeReward2.Value, "0"))
                End If
                If panArena.numMeleeToDefeat2.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round2ToDefeatField, Format(panArena.numMeleeToDefeat2.Value, "0"))
                End If
                If panArena.numMeleeReward3.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round3RewardDisplayIntroField, Format(panArena.numMeleeReward3.Value, "0"))
                End If
                If panArena.numMeleeToDefeat3.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round3ToDefeatField, Format(panArena.numMeleeToDefeat3.Value, "0"))
                End If
                If panArena.numMeleeReward4.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round4RewardDisplayIntroField, Format(panArena.numMeleeReward4.Value, "0"))
                End If
                If panArena.numMeleeToDefeat4.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round4ToDefeatField, Format(panArena.numMeleeToDefeat4.Value, "0"))
                End If
                ' Round 5 ends the list with its reward display alone. The most this line can get
                ' is nine UpdateFields calls: five rewards and four ToDefeat values.
                If panArena.numMeleeReward5.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round5RewardDisplayIntroField, Format(panArena.numMeleeReward5.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_arena_training_melee_explain_reward:arena_master_melee_pretalk ") > 0 Then
                ' This line has the same layout as the intro line above, but uses the Intro2
                ' display fields for the rewards.
                If panArena.numMeleeReward1.Enabled = True Then
                    ' The Intro2 fields are separate names from the Intro fields used on
                    ' arena_training_melee_intro_2. The same reward control therefore updates a
                    ' different named field on each of these two lines.
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round1RewardDisplayIntro2Field, Format(panArena.numMeleeReward1.Value, "0"))
                End If
                If panArena.numMeleeToDefeat1.Enabled = True Then
                    ' The ToDefeat values on this line use the same fields and controls as on the
                    ' intro line. A change to numMeleeToDefeat1 reaches pre_talk.1, intro_2 and
                    ' this line alike.
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round1ToDefeatField, Format(panArena.numMeleeToDefeat1.Value, "0"))
                End If
                If panArena.numMeleeReward2.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round2RewardDisplayIntro2Field, Format(panArena.numMeleeReward2.Value, "0"))
                End If
                If panArena.numMeleeToDefeat2.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round2ToDefeatField, Format(panArena.numMeleeToDefeat2.Value, "0"))
                End If
                If panArena.numMeleeReward3.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round3RewardDisplayIntro2Field, Format(panArena.numMeleeReward3.Value, "0"))
                End If
                If panArena.numMeleeToDefeat3.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round3ToDefeatField, Format(panArena.numMeleeToDefeat3.Value, "0"))
                End If
                If panArena.numMeleeReward4.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round4RewardDisplayIntro2Field, Format(panArena.numMeleeReward4.Value, "0"))
                End If
                If panArena.numMeleeToDefeat4.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round4ToDefeatField, Format(panArena.numMeleeToDefeat4.Value, "0"))
                End If
                ' As on the intro line, round 5 closes the list with a reward display and no
                ' ToDefeat partner. Nine updates at most are applied here.
                If panArena.numMeleeReward5.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ArenaMeleeRewards.Round5RewardDisplayIntro2Field, Format(panArena.numMeleeReward5.Value, "0"))
                End If
            ElseIf (InStr(textLINE, "dlga_tavernkeeper_buy_drinks_2:tavernkeeper_pretalk ") > 0 And warbandModule = False) Then
                ' The module test sits on the ElseIf, so this anchor is used only when
                ' warbandModule is False. VB's And evaluates both sides, so InStr runs even for
                ' Warband modules. For those modules, a line with this key fails this test, goes
                ' on to the later keys and, matching none of them, is written as read.
                If panPrisoners.chkTavernKeepersBuyPrisoners.Checked = True And Tweaks.Prisoners.TavernKeepersBuyPrisoners = False Then
                    ' The anchor line is written here first, and textLINE then holds the inserted
                    ' dialogue. The write at the bottom of the loop therefore puts the new line
                    ' directly after the anchor.
                    writerCONVERSATION.WriteLine(textLINE)
                    ' The inserted text comes from Tweaks.Prisoners. It is never compared with any
                    ' key in this pass, because the next thing that happens to it is the write at
                    ' the bottom of the loop. A key inside that text would not trigger a branch.
                    textLINE = Tweaks.Prisoners.TavernKeepersBuyPrisonersText
                    ' Setting the flag after inserting stops a second match of an anchor from
                    ' inserting the line again. Insertion needs the flag to be False, and in this
                    ' method only the removal branch sets it back to False.
                    Tweaks.Prisoners.TavernKeepersBuyPrisoners = True
                End If
            ElseIf (InStr(textLINE, "dlga_tavernkeeper_job_result_2:close_window ") > 0 And warbandModule = True) Then
                ' This is the Warband anchor, a different dialogue line from the one above. The
                ' flag is shared by both anchors. Within this method it is cleared only when the
                ' box is unchecked, so a call made with the box checked inserts the text at most
                ' once.
                If panPrisoners.chkTavernKeepersBuyPrisoners.Checked = True And Tweaks.Prisoners.TavernKeepersBuyPrisoners = False Then
                    writerCONVERSATION.WriteLine(textLINE)
                    textLINE = Tweaks.Prisoners.TavernKeepersBuyPrisonersText
                    Tweaks.Prisoners.TavernKeepersBuyPrisoners = True
                End If
            ElseIf InStr(textLINE, "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners ") > 0 Then
                ' The prisoner branches read only Checked, not Enabled, unlike the other tweaks in
                ' this chain.
                If panPrisoners.chkTavernKeepersBuyPrisoners.Checked = False Then
                    ' Removal reads the next line over the matched one, so the matched line is
                    ' never written. The line read in its place is written without being tested
                    ' against any key. If the removed line was the last one, the Nothing read here
                    ' is not written and the loop ends.
                    textLINE = fileCONVERSATION.ReadLine
                    ' The flag is cleared only when this dialogue line is actually found in the
                    ' input and the box is unchecked. If the line is absent, the flag keeps the
                    ' value it had before the call. Clearing it lets a later call with the box
                    ' checked insert the text again.
                    Tweaks.Prisoners.TavernKeepersBuyPrisoners = False
                End If
            ElseIf InStr(textLINE, "dlga_companion_quitting_response:companion_quitting_no ") > 0 Then
                ' Enabled gates the whole branch. When the control is disabled, the deserter field
                ' keeps whatever value the file already had, whether the box is checked or not.
                If panCompanionManagement.chkWeHangDeserters.Enabled = True Then
                    ' Checked writes "1" and unchecked writes "0", a different pair from the
                    ' elders repeat field.
                    If panCompanionManagement.chkWeHangDeserters.Checked = True Then
                        textLINE = UpdateFields(textLINE, Tweaks.CompanionManagement.WeHangDesertersField, "1")
                    Else
                        textLINE = UpdateFields(textLINE, Tweaks.CompanionManagement.WeHangDesertersField, "0")
                    End If
                End If
            ElseIf InStr(textLINE, "dlga_village_elder_deliver_grain_mission_accept:close_window ") > 0 Then
                ' Grain delivery is split across two dialogue lines. The accept line takes only
                ' numDeliverGrainAccept. The thank line below takes a reputation value and a
                ' prosperity value.
                If panReputationVillage.numDeliverGrainAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationVillage.DeliverGrainAcceptField, Format(panReputationVillage.numDeliverGrainAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_village_elder_deliver_grain_thank:village_elder_deliver_grain_thank_2 ") > 0 Then
                If panReputationVillage.numDeliverGrainSuccess.Enabled = True Then
                    ' The reputation field is written first. The prosperity call that follows then
                    ' works on the line already carrying the new reputation value.
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationVillage.DeliverGrainSuccessField, Format(panReputationVillage.numDeliverGrainSuccess.Value, "0"))
                End If
                ' numCompleteDeliverGrain comes from panProsperityVillage rather than
                ' panReputationVillage. It is guarded by its own Enabled state, so prosperity can
                ' change while reputation stays as read.
                If panProsperityVillage.numCompleteDeliverGrain.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ProsperityVillage.CompleteDeliverGrainField, Format(panProsperityVillage.numCompleteDeliverGrain.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_village_elder_deliver_cattle_mission_accept:close_window ") > 0 Then
                ' Cattle delivery mirrors grain delivery: one accept line and one thank line.
                ' Here, though, the thank line is found by a dlga_start key rather than by a thank
                ' dialogue of its own.
                If panReputationVillage.numDeliverCattleAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationVillage.DeliverCattleAcceptField, Format(panReputationVillage.numDeliverCattleAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_start:village_elder_deliver_cattle_thank ") > 0 Then
                ' The success reputation and the completion prosperity for cattle share this one
                ' dlga_start line. They are applied in that order, each under its own control.
                If panReputationVillage.numDeliverCattleSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationVillage.DeliverCattleSuccessField, Format(panReputationVillage.numDeliverCattleSuccess.Value, "0"))
                End If
                If panProsperityVillage.numCompleteDeliverCattle.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ProsperityVillage.CompleteDeliverCattleField, Format(panProsperityVillage.numCompleteDeliverCattle.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_village_elder_train_peasants_against_bandits_mission_accept:close_window ") > 0 Then
                ' Training peasants has only an accept value in this method. No success or failure
                ' line for it is matched here.
                If panReputationVillage.numTrainPeasantsAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationVillage.TrainPeasantsAcceptField, Format(panReputationVillage.numTrainPeasantsAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_tavernkeeper_deliver_wine:tavernkeeper_pretalk ") > 0 Then
                ' Wine delivery has only a success value. It sits on the tavernkeeper_pretalk
                ' response of deliver_wine, which is a different key from the buy_drinks lines
                ' used for prisoners and drinks.
                If panReputationTown.numDeliverWineSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationTown.DeliverWineSuccessField, Format(panReputationTown.numDeliverWineSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_mayor_begin:lord_deal_with_night_bandits_completed ") > 0 Then
                ' This is the night bandits completion line under dlga_mayor_begin. Its key names
                ' a lord dialogue, but the value still comes from panReputationTown.
                If panReputationTown.numNightBanditsSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationTown.NightBanditsSuccessField, Format(panReputationTown.numNightBanditsSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_mayor_looters_quest_destroyed_2:close_window ") > 0 Then
                If panReputationTown.numLootersSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationTown.LootersSuccessField, Format(panReputationTown.numLootersSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_mayor_begin:mayor_friendly_pretalk ") > 0 Then
                If panReputationTown.numTroublesomeBanditsSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationTown.TroublesomeBanditsSuccessField, Format(panReputationTown.numTroublesomeBanditsSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_mayor_begin:close_window ") > 0 Then
                ' This dlga_mayor_begin:close_window line carries the move cattle value. The
                ' kidnapped girl value is on the numbered .1 line, which the next branch handles.
                If panReputationTown.numMoveCattleSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationTown.MoveCattleSuccessField, Format(panReputationTown.numMoveCattleSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_mayor_begin:close_window.1 ") > 0 Then
                If panReputationTown.numKidnappedGirlSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationTown.KidnappedGirlSuccessField, Format(panReputationTown.numKidnappedGirlSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_start:close_window.36 ") > 0 Then
                ' close_window.36 is the only numbered close_window key under dlga_start in this
                ' chain. Other numbered dlga_start close_window lines pass through as read.
                If panReputationTown.numEscortCaravanSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationTown.EscortCaravanSuccessField, Format(panReputationTown.numEscortCaravanSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_tavernkeeper_buy_drinks_end:tavernkeeper_pretalk ") > 0 Then
                ' The buy_drinks_end line is handled separately from buy_drinks_2, which is the
                ' non-Warband prisoner anchor. Only this one takes a reputation value.
                If panReputationTown.numBuyDrinks.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationTown.BuyDrinksField, Format(panReputationTown.numBuyDrinks.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_persuade_lords_to_make_peace_pay:close_window ") > 0 Then
                ' The peace persuasion has two outcome lines. The pay line takes only the
                ' accept-money reputation value, while the no_pay line below also carries an honor
                ' value.
                If panReputationTown.numBringPeaceAcceptMoney.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationTown.BringPeaceAcceptMoneyField, Format(panReputationTown.numBringPeaceAcceptMoney.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_persuade_lords_to_make_peace_no_pay:close_window ") > 0 Then
                If panReputationTown.numBringPeaceDeclineMoney.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationTown.BringPeaceDeclineMoneyField, Format(panReputationTown.numBringPeaceDeclineMoney.Value, "0"))
                End If
                ' When one line carries values from two panels, each value is applied separately
                ' under its own control's Enabled state, in the order shown.
                If panHonorQuests.numMakePeace.Enabled = True Then
                    ' The honor value is applied after the decline-money reputation, on the line
                    ' that call returned.
                    textLINE = UpdateFields(textLINE, Tweaks.HonorQuests.MakePeaceField, Format(panHonorQuests.numMakePeace.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_start:lady_escort_lady_succeeded ") > 0 Then
                If panReputationLady.numEscortLadySuccess.Enabled = True Then
                    ' The lady escort success line takes a single value from panReputationLady.
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLady.EscortLadySuccessField, Format(panReputationLady.numEscortLadySuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_start:lady_generic_mission_succeeded ") > 0 Then
                ' numRescueLordSuccess also feeds RescueLordSuccess_2Field on the two
                ' rescue_prisoner_succeed lines below, so one setting changes three lines.
                If panReputationLady.numRescueLordSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLady.RescueLordSuccessField, Format(panReputationLady.numRescueLordSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_start:rescue_prisoner_succeed_1 ") > 0 Or InStr(textLINE, "dlga_start:rescue_prisoner_succeed_2 ") > 0 Then
                ' VB's Or evaluates both InStr calls. A line matching either numbered variant gets
                ' the same field set to the same control value.
                If panReputationLady.numRescueLordSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLady.RescueLordSuccess_2Field, Format(panReputationLady.numRescueLordSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lady_quest_duel_for_lady_3_accepted:close_window ") > 0 Then
                ' The four duel outcomes (accept, reject, success and failure) each have their own
                ' line and their own panReputationLady control. The honor panel's duel values sit
                ' on different lines further down.
                If panReputationLady.numDuelAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLady.DuelAcceptField, Format(panReputationLady.numDuelAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lady_quest_duel_for_lady_3_rejected:close_window ") > 0 Then
                If panReputationLady.numDuelReject.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLady.DuelRejectField, Format(panReputationLady.numDuelReject.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lady_qst_duel_for_lady_succeeded_2:lady_pretalk ") > 0 Then
                If panReputationLady.numDuelSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLady.DuelSuccessField, Format(panReputationLady.numDuelSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lady_qst_duel_for_lady_failed_2:lady_pretalk ") > 0 Then
                If panReputationLady.numDuelFailed.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLady.DuelFailedField, Format(panReputationLady.numDuelFailed.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:lord_pretalk ") > 0 Then
                ' This branch comes before the lord_pretalk.1 and .2 branches. Those lines still
                ' reach their own branches because this key needs a space right after
                ' lord_pretalk. The one line carries the raid caravan reputation and the
                ' provocation honor value.
                If panReputationLord1.numRaidCaravanSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.RaidCaravanSuccessField, Format(panReputationLord1.numRaidCaravanSuccess.Value, "0"))
                End If
                If panHonorQuests.numCauseProvocation.Enabled = True Then
                    ' CauseProvocationField is edited on the line already holding the new raid
                    ' caravan value. Each of the two controls is checked on its own.
                    textLINE = UpdateFields(textLINE, Tweaks.HonorQuests.CauseProvocationField, Format(panHonorQuests.numCauseProvocation.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_quest_meet_spy_in_enemy_town_accepted:quest_meet_spy_in_enemy_town_accepted_response ") > 0 Then
                ' The spy meeting has an accept value here and a success value on the completed_2
                ' line below. No failure line for it is matched.
                If panReputationLord1.numMeetSpyAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.MeetSpyAcceptField, Format(panReputationLord1.numMeetSpyAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_quest_meet_spy_in_enemy_town_completed_2:lord_pretalk ") > 0 Then
                If panReputationLord1.numMeetSpySuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.MeetSpySuccessField, Format(panReputationLord1.numMeetSpySuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_tell_mission_incriminate_commander_fin:lord_pretalk ") > 0 Then
                ' The accept value for incriminating a commander sits on the line whose key ends
                ' in _fin. The rejected line below has a reputation value and an honor value.
                If panReputationLord1.numIncriminateCommanderAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.IncriminateCommanderAcceptField, Format(panReputationLord1.numIncriminateCommanderAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_tell_mission_incriminate_commander_rejected:lord_pretalk ") > 0 Then
                If panReputationLord1.numIncriminateCommanderReject.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.IncriminateCommanderRejectField, Format(panReputationLord1.numIncriminateCommanderReject.Value, "0"))
                End If
                If panHonorQuests.numIncriminateReject.Enabled = True Then
                    ' The honor value for rejecting is applied second, on the line the reputation
                    ' call returned.
                    textLINE = UpdateFields(textLINE, Tweaks.HonorQuests.IncriminateRejectField, Format(panHonorQuests.numIncriminateReject.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:lord_generic_mission_completed.1 ") > 0 Then
                ' The generic_mission_completed.1 line carries the incriminate success values from
                ' two panels. The .2 line is a separate branch further down that takes the serfs
                ' success value instead.
                If panReputationLord1.numIncriminateCommanderSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.IncriminateCommanderSuccessField, Format(panReputationLord1.numIncriminateCommanderSuccess.Value, "0"))
                End If
                If panHonorQuests.numIncriminateSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.HonorQuests.IncriminateSuccessField, Format(panHonorQuests.numIncriminateSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:close_window ") > 0 Then
                ' dlga_lord_start:close_window carries the failure reputation and the first
                ' refuse-sacrifice honor value. The numbered close_window.1 line is handled later,
                ' with the kill merchant value.
                If panReputationLord1.numIncriminateCommanderFailed.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.IncriminateCommanderFailedField, Format(panReputationLord1.numIncriminateCommanderFailed.Value, "0"))
                End If
                If panHonorQuests.numIncriminateRefuseSacrifice1.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.HonorQuests.IncriminateRefuseSacrifice1Field, Format(panHonorQuests.numIncriminateRefuseSacrifice1.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_mission_deal_with_bandits_accepted:close_window ") > 0 Then
                ' Dealing with bandits takes its accept, success and failure values from three
                ' lines. The failure line depends on the module type.
                If panReputationLord1.numDealWithBanditsAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.DealWithBanditsAcceptField, Format(panReputationLord1.numDealWithBanditsAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:lord_deal_with_bandits_completed ") > 0 Then
                If panReputationLord1.numDealWithBanditsSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.DealWithBanditsSuccessField, Format(panReputationLord1.numDealWithBanditsSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:lord_pretalk.1 ") > 0 Then
                ' Warband modules carry this value on lord_pretalk.1, and other modules carry it
                ' on lord_pretalk.2. The line for the other module type is matched here but
                ' written unchanged.
                If warbandModule = True Then
                    ' On a Warband module, numDealWithBanditsFailed is written to lord_pretalk.1.
                    ' The .2 line then takes the next branch and, finding the module type wrong
                    ' there, is written as read.
                    If panReputationLord1.numDealWithBanditsFailed.Enabled = True Then
                        textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.DealWithBanditsFailedField, Format(panReputationLord1.numDealWithBanditsFailed.Value, "0"))
                    End If
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:lord_pretalk.2 ") > 0 Then
                ' The control and field are the same as above. Only which numbered line receives
                ' them depends on warbandModule.
                If warbandModule = False Then
                    If panReputationLord1.numDealWithBanditsFailed.Enabled = True Then
                        textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.DealWithBanditsFailedField, Format(panReputationLord1.numDealWithBanditsFailed.Value, "0"))
                    End If
                End If
            ElseIf InStr(textLINE, "dlga_lord_tell_mission_follow_spy_accepted:close_window ") > 0 Then
                ' The follow spy quest maps its outcomes to four lines: completed for both
                ' captured, half_completed for the spy alone, half_completed.1 for the
                ' facilitator, and failed for neither. The accept value is on this line.
                If panReputationLord1.numFollowSpyAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.FollowSpyAcceptField, Format(panReputationLord1.numFollowSpyAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:lord_follow_spy_completed ") > 0 Then
                If panReputationLord1.numFollowSpyCaptureBoth.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.FollowSpyCaptureBothField, Format(panReputationLord1.numFollowSpyCaptureBoth.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:lord_follow_spy_half_completed ") > 0 Then
                If panReputationLord1.numFollowSpyCaptureSpy.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.FollowSpyCaptureSpyField, Format(panReputationLord1.numFollowSpyCaptureSpy.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:lord_follow_spy_half_completed.1 ") > 0 Then
                ' half_completed.1 reaches this branch because the half_completed key above needs
                ' a space right after its name.
                If panReputationLord1.numFollowSpyCaptureFacilitator.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.FollowSpyCaptureFacilitatorField, Format(panReputationLord1.numFollowSpyCaptureFacilitator.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:lord_follow_spy_failed ") > 0 Then
                If panReputationLord1.numFollowSpyCaptureNeither.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.FollowSpyCaptureNeitherField, Format(panReputationLord1.numFollowSpyCaptureNeither.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:lord_generic_mission_completed.2 ") > 0 Then
                ' This is the .2 numbered generic_mission_completed line. It takes only the serfs
                ' success value, separate from the two-panel .1 line.
                If panReputationLord1.numSerfsSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.SerfsSuccessField, Format(panReputationLord1.numSerfsSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_bring_back_runaway_serfs_failed_1a:lord_pretalk ") > 0 Then
                ' The runaway serfs outcomes are split between the 1a and 1b failure lines. The 1a
                ' line takes the failed value and the 1b line takes the let-go value.
                If panReputationLord1.numSerfsFailed.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.SerfsFailedField, Format(panReputationLord1.numSerfsFailed.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_bring_back_runaway_serfs_failed_1b:close_window ") > 0 Then
                If panReputationLord1.numSerfsLetGo.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.SerfsLetGoField, Format(panReputationLord1.numSerfsLetGo.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_tell_mission_collect_debt_accepted:close_window ") > 0 Then
                ' From here the controls come from panReputationLord2, but the fields are still on
                ' Tweaks.ReputationLord, just like those taken from panReputationLord1 above.
                If panReputationLord2.numCollectDebtAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.CollectDebtAcceptField, Format(panReputationLord2.numCollectDebtAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_collect_debt_pay:lord_pretalk ") > 0 Then
                If panReputationLord2.numCollectDebtSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.CollectDebtSuccessField, Format(panReputationLord2.numCollectDebtSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:close_window.1 ") > 0 Then
                ' This is the close_window.1 line of dlga_lord_start. It carries only the kill
                ' merchant success value.
                If panReputationLord2.numKillMerchantSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.KillMerchantSuccessField, Format(panReputationLord2.numKillMerchantSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_kill_local_merchant_let_go_2:lord_pretalk ") > 0 Then
                If panReputationLord2.numKillMerchantLetGo.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.KillMerchantLetGoField, Format(panReputationLord2.numKillMerchantLetGo.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_mission_deliver_message_rejected_rudely_3:close_window ") > 0 Then
                ' Message delivery has three outcome lines: a rude rejection, delivery to a friend
                ' and delivery to an enemy. Each has its own control.
                If panReputationLord2.numDeliverMessageReject.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.DeliverMessageRejectField, Format(panReputationLord2.numDeliverMessageReject.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_message_delivered:lord_pretalk ") > 0 Then
                If panReputationLord2.numDeliverMessageFriendSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.DeliverMessageFriendSuccessField, Format(panReputationLord2.numDeliverMessageFriendSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_message_delivered_enemy:close_window ") > 0 Then
                If panReputationLord2.numDeliverMessageEnemySuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.DeliverMessageEnemySuccessField, Format(panReputationLord2.numDeliverMessageEnemySuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_mission_hunt_down_fugitive_accepted:close_window ") > 0 Then
                If panReputationLord2.numKillFugitiveAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.KillFugitiveAcceptField, Format(panReputationLord2.numKillFugitiveAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_hunt_down_fugitive_reward_accept:lord_pretalk ") > 0 Then
                ' Hunting the fugitive has separate lines for taking the reward and for refusing
                ' it. Only the refusal line also carries an honor value.
                If panReputationLord2.numKillFugitiveSuccessReward.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.KillFugitiveSuccessRewardField, Format(panReputationLord2.numKillFugitiveSuccessReward.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_hunt_down_fugitive_reward_reject:lord_pretalk ") > 0 Then
                If panReputationLord2.numKillFugitiveSuccessNoReward.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.KillFugitiveSuccessNoRewardField, Format(panReputationLord2.numKillFugitiveSuccessNoReward.Value, "0"))
                End If
                If panHonorQuests.numHuntDownFugitive.Enabled = True Then
                    ' HuntDownFugitiveField comes from panHonorQuests and is applied after the
                    ' no-reward reputation value, under its own Enabled state.
                    textLINE = UpdateFields(textLINE, Tweaks.HonorQuests.HuntDownFugitiveField, Format(panHonorQuests.numHuntDownFugitive.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_hunt_down_fugitive_fail:lord_pretalk ") > 0 Then
                If panReputationLord2.numKillFugitiveFailed.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.KillFugitiveFailedField, Format(panReputationLord2.numKillFugitiveFailed.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_ask_pardon_after_renounce_peace:lord_pretalk ") > 0 Then
                If panReputationLord2.numAskForPardonAccept.Enabled = True Then
                    ' Asking for pardon has an accept value here and a reject value on the
                    ' terms_rejected close_window line below.
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.AskForPardonAcceptField, Format(panReputationLord2.numAskForPardonAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_ask_pardon_terms_rejected:close_window ") > 0 Then
                If panReputationLord2.numAskForPardonReject.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.AskForPardonRejectField, Format(panReputationLord2.numAskForPardonReject.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_tell_mission_capture_enemy_hero_accepted:close_window ") > 0 Then
                If panReputationLord2.numCaptureLordAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.CaptureLordAcceptField, Format(panReputationLord2.numCaptureLordAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_capture_enemy_hero_thank:capture_enemy_hero_thank_2 ") > 0 Then
                If panReputationLord2.numCaptureLordSuccess.Enabled = True Then
                    ' The capture success value goes on the capture_enemy_hero_thank_2 response.
                    ' The accept value is on the tell_mission line above.
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.CaptureLordSuccessField, Format(panReputationLord2.numCaptureLordSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_mission_raise_troops_accepted:close_window ") > 0 Then
                If panReputationLord2.numTrainTroopsAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.TrainTroopsAcceptField, Format(panReputationLord2.numTrainTroopsAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_active_mission_2:lord_raise_troops_thank ") > 0 Then
                If panReputationLord2.numTrainTroopsSuccess.Enabled = True Then
                    ' Troop training success is matched on a lord_active_mission_2 line rather
                    ' than on the mission's own dialogue.
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.TrainTroopsSuccessField, Format(panReputationLord2.numTrainTroopsSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_mission_collect_taxes_accepted:close_window ") > 0 Then
                If panReputationLord2.numCollectTaxesAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.CollectTaxesAcceptField, Format(panReputationLord2.numCollectTaxesAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_collect_taxes_success:lord_pretalk ") > 0 Then
                If panReputationLord2.numCollectTaxesSuccess.Enabled = True Then
                    ' Tax collection has accept, success and failure lines. Each takes only its
                    ' own panReputationLord2 control.
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.CollectTaxesSuccessField, Format(panReputationLord2.numCollectTaxesSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_collect_taxes_fail:lord_pretalk ") > 0 Then
                If panReputationLord2.numCollectTaxesFailed.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.CollectTaxesFailedField, Format(panReputationLord2.numCollectTaxesFailed.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_give_conclude_2:close_window ") > 0 Then
                If panReputationLord3.numJoinClaimant.Enabled = True Then
                    ' JoinClaimantField is written before the colour field, so the colour update
                    ' works on the line that already holds the new reputation value.
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.JoinClaimantField, Format(panReputationLord3.numJoinClaimant.Value, "0"))
                    ' The player kingdom colour is written into this line only when
                    ' okToChangePlayerKingdomColor is True. Because it sits inside this block,
                    ' numJoinClaimant must also be enabled. The colour box's BackColor goes
                    ' through ConvertColorToInt and is written as whole-number text.
                    If okToChangePlayerKingdomColor = True Then
                        textLINE = UpdateFields(textLINE, Tweaks.FactionColors.PlayerKingdomColor_ConversationField, Format(Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorPlayerKingdomBox.BackColor), "0"), ""))
                    End If
                End If
            ElseIf InStr(textLINE, "dlga_lord_lend_companion_end:lord_pretalk.1 ") > 0 Then
                If panReputationLord3.numLendCompanion.Enabled = True Then
                    ' With panReputationLord3, the fields still live on Tweaks.ReputationLord. The
                    ' lend_companion_end key names its .1 numbered response.
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.LendCompanionField, Format(panReputationLord3.numLendCompanion.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_report_to_army_completed:close_window ") > 0 Then
                If panReputationLord3.numReportForCampaign.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.ReportForCampaignField, Format(panReputationLord3.numReportForCampaign.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_mission_told_deliver_cattle_to_army_accepted:close_window ") > 0 Then
                If panReputationLord3.numBringCattleAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.BringCattleAcceptField, Format(panReputationLord3.numBringCattleAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:lord_deliver_cattle_to_army_thank ") > 0 Then
                If panReputationLord3.numBringCattleSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.BringCattleSuccessField, Format(panReputationLord3.numBringCattleSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_mission_told_scout_waypoints_accepted:close_window ") > 0 Then
                If panReputationLord3.numScoutAccept.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.ScoutAcceptField, Format(panReputationLord3.numScoutAccept.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_start:lord_scout_waypoints_thank ") > 0 Then
                If panReputationLord3.numScoutSuccess.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.ScoutSuccessField, Format(panReputationLord3.numScoutSuccess.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_party_encounter_offer_dont_fight:close_window ") > 0 Then
                ' The battle outcomes (avoiding a fight, the surrender ultimatum, calling off an
                ' attack and attacking a friend) each sit on their own close_window line with one
                ' control apiece.
                If panReputationLord3.numBattleAvoid.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.BattleAvoidField, Format(panReputationLord3.numBattleAvoid.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_party_encounter_lord_hostile_ultimatum_surrender:close_window ") > 0 Then
                If panReputationLord3.numBattleSurrenderOrDie.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.BattleSurrenderOrDieField, Format(panReputationLord3.numBattleSurrenderOrDie.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_attack_verify_cancel:close_window ") > 0 Then
                If panReputationLord3.numBattleCallOffAttack.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.BattleCallOffAttackField, Format(panReputationLord3.numBattleCallOffAttack.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_attack_verify_commit:close_window ") > 0 Then
                If panReputationLord3.numBattleAttackFriend.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.BattleAttackFriendField, Format(panReputationLord3.numBattleAttackFriend.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_freed_lord_answer:freed_lord_answer_2 ") > 0 Then
                If panReputationLord3.numRescueLordFree.Enabled = True Then
                    ' This freed-lord answer carries the release reputation from
                    ' panReputationLord3 and an honor value from panHonorOther. They are applied
                    ' in that order.
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.RescueLordFreeField, Format(panReputationLord3.numRescueLordFree.Value, "0"))
                End If
                If panHonorOther.numAllowPrisonerLordFree.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.HonorOther.AllowPrisonerLordFreeField, Format(panHonorOther.numAllowPrisonerLordFree.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_freed_lord_answer:freed_lord_answer_1 ") > 0 Then
                If panReputationLord3.numRescueLordPrisoner.Enabled = True Then
                    ' freed_lord_answer_1 takes only the prisoner reputation value. Its key
                    ' differs from answer_2 only in the final digit.
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.RescueLordPrisonerField, Format(panReputationLord3.numRescueLordPrisoner.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_defeat_lord_answer:defeat_lord_answer_1 ") > 0 Then
                If panReputationLord3.numCaptureLordPrisoner.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.CaptureLordPrisonerField, Format(panReputationLord3.numCaptureLordPrisoner.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_defeat_lord_answer:defeat_lord_answer_2 ") > 0 Then
                If panReputationLord3.numCaptureLordFree.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.ReputationLord.CaptureLordFreeField, Format(panReputationLord3.numCaptureLordFree.Value, "0"))
                End If
                If panHonorOther.numAllowDefeatedLordFree.Enabled = True Then
                    ' defeat_lord_answer_2, like freed_lord_answer_2, pairs a release reputation
                    ' value with a panHonorOther value.
                    textLINE = UpdateFields(textLINE, Tweaks.HonorOther.AllowDefeatedLordFreeField, Format(panHonorOther.numAllowDefeatedLordFree.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_event_triggered:companion_rejoin_response.1 ") > 0 Then
                ' Besides the control being enabled, the counter for this response line must be
                ' above zero. At zero or below, the line is written as read. The same value goes
                ' to lines .1, .3 and .5, each guarded by its own counter.
                If panRightToRule.numCompanionReturnsSpreadWord.Enabled = True And EFCs.Conversation.dlga_event_triggered_companion_rejoin_response_1 > 0 Then
                    textLINE = UpdateFields(textLINE, Tweaks.RightToRule.CompanionReturnsSpreadWordField, Format(panRightToRule.numCompanionReturnsSpreadWord.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_event_triggered:companion_rejoin_response.3 ") > 0 Then
                ' Each numbered response has its own counter in EFCs.Conversation. Example: with
                ' the control enabled and counters of 1, 0 and 2 for .1, .3 and .5, lines .1 and
                ' .5 change and .3 is written as read.
                If panRightToRule.numCompanionReturnsSpreadWord.Enabled = True And EFCs.Conversation.dlga_event_triggered_companion_rejoin_response_3 > 0 Then
                    textLINE = UpdateFields(textLINE, Tweaks.RightToRule.CompanionReturnsSpreadWordField, Format(panRightToRule.numCompanionReturnsSpreadWord.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_event_triggered:companion_rejoin_response.5 ") > 0 Then
                If panRightToRule.numCompanionReturnsSpreadWord.Enabled = True And EFCs.Conversation.dlga_event_triggered_companion_rejoin_response_5 > 0 Then
                    textLINE = UpdateFields(textLINE, Tweaks.RightToRule.CompanionReturnsSpreadWordField, Format(panRightToRule.numCompanionReturnsSpreadWord.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_companion_embassy_results:companion_rejoin_response ") > 0 Then
                ' The companion's return with a letter is a separate response with its own
                ' control. It is not guarded by any counter.
                If panRightToRule.numCompanionReturnsWithLetter.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.RightToRule.CompanionReturnsWithLetterField, Format(panRightToRule.numCompanionReturnsWithLetter.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_recruit_7_decision:lord_recruit_pledge ") > 0 Then
                ' The recruit lord value is written on the pledge line of the seventh recruit
                ' decision dialogue.
                If panRightToRule.numRecruitLord.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.RightToRule.RecruitLordField, Format(panRightToRule.numRecruitLord.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_pretender_quit_rebel:close_window ") > 0 Then
                ' Here the colour depends only on okToChangePlayerKingdomColor, not on any control
                ' being enabled.
                If okToChangePlayerKingdomColor = True Then
                    ' The inner Format makes whole-number text from the integer that
                    ' ConvertColorToInt returns. The outer Format with an empty pattern passes
                    ' that text on, so the field receives something like "16711680" for a colour
                    ' whose integer is 16711680.
                    textLINE = UpdateFields(textLINE, Tweaks.FactionColors.PlayerKingdomColor_Conversation2Field, Format(Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorPlayerKingdomBox.BackColor), "0"), ""))
                End If
                If panHonorOther.numAbandonCauseOfPretender.Enabled = True Then
                    ' The abandon-pretender honor value is applied after the colour, on the line
                    ' that call returned, under its own control.
                    textLINE = UpdateFields(textLINE, Tweaks.HonorOther.AbandonCauseOfPretenderField, Format(panHonorOther.numAbandonCauseOfPretender.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_intrigue_quest_state_complaint_failed:intrigue_quest_state_accept_blame ") > 0 Then
                If panHonorQuests.numIntrigueAcceptBlame.Enabled = True Then
                    ' The intrigue complaint failure has two responses, accepting blame and
                    ' deflecting it. Each has its own panHonorQuests control.
                    textLINE = UpdateFields(textLINE, Tweaks.HonorQuests.IntrigueAcceptBlameField, Format(panHonorQuests.numIntrigueAcceptBlame.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_intrigue_quest_state_complaint_failed:intrigue_quest_state_deflect_blame ") > 0 Then
                If panHonorQuests.numIntrigueDeflectBlame.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.HonorQuests.IntrigueDeflectBlameField, Format(panHonorQuests.numIntrigueDeflectBlame.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lady_captive_confirm:close_window.1 ") > 0 Then
                If panHonorOther.numConfirmRansomDemand.Enabled = True Then
                    ' The ransom demand confirmation is on the .1 numbered close_window line of
                    ' lady_captive_confirm.
                    textLINE = UpdateFields(textLINE, Tweaks.HonorOther.ConfirmRansomDemandField, Format(panHonorOther.numConfirmRansomDemand.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lady_duel_lost_flaunt_conventions:close_window ") > 0 Then
                If panHonorQuests.numDuelFailed.Enabled = True Then
                    ' This honor duel failure is separate from the panReputationLady duel failure,
                    ' and its field is on Tweaks.HonorQuests.
                    textLINE = UpdateFields(textLINE, Tweaks.HonorQuests.DuelFailedField, Format(panHonorQuests.numDuelFailed.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lady_qst_duel_for_lady_succeeded_1:lady_qst_duel_for_lady_succeeded_2.1 ") > 0 Then
                If panHonorQuests.numDuelSuccessReward.Enabled = True Then
                    ' The two succeeded_2 responses, .1 and .2, carry the with-reward and
                    ' without-reward honor values. The key's trailing space keeps them apart.
                    textLINE = UpdateFields(textLINE, Tweaks.HonorQuests.DuelSuccessRewardField, Format(panHonorQuests.numDuelSuccessReward.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lady_qst_duel_for_lady_succeeded_1:lady_qst_duel_for_lady_succeeded_2.2 ") > 0 Then
                If panHonorQuests.numDuelSuccessNoReward.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.HonorQuests.DuelSuccessNoRewardField, Format(panHonorQuests.numDuelSuccessNoReward.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_sacrificed_messenger_cancel_2:sacrificed_messenger_cancel_3 ") > 0 Then
                If panHonorQuests.numIncriminateRefuseSacrifice2.Enabled = True Then
                    ' The second refuse-sacrifice value belongs with the first one on
                    ' dlga_lord_start:close_window. This line holds only the second.
                    textLINE = UpdateFields(textLINE, Tweaks.HonorQuests.IncriminateRefuseSacrifice2Field, Format(panHonorQuests.numIncriminateRefuseSacrifice2.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_lord_mercenary_service_verify_2:lord_mercenary_service_accept_3 ") > 0 Then
                If panMisc.numMercenaryContractLengthInitial.Enabled = True Then
                    ' The initial mercenary contract length is written as whole-number text like
                    ' the other numeric fields. A Value of 12.6 would become "13".
                    textLINE = UpdateFields(textLINE, Tweaks.Misc.MercenaryContractLengthInitialField, Format(panMisc.numMercenaryContractLengthInitial.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_mayor_investment_possible:mayor_pretalk.1 ") > 0 Then
                If panEnterpriseStart.numRelationshipFaction.Enabled = True Then
                    ' Three relationship values land on three mayor_investment_possible lines: .1
                    ' takes the faction value, mayor_investment takes the lord value and .2 takes
                    ' the town value.
                    textLINE = UpdateFields(textLINE, Tweaks.EnterpriseStart.RelationshipFactionField, Format(panEnterpriseStart.numRelationshipFaction.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_mayor_investment_possible:mayor_investment ") > 0 Then
                If panEnterpriseStart.numRelationshipLord.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.EnterpriseStart.RelationshipLordField, Format(panEnterpriseStart.numRelationshipLord.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_mayor_investment_possible:mayor_pretalk.2 ") > 0 Then
                If panEnterpriseStart.numRelationshipTown.Enabled = True Then
                    textLINE = UpdateFields(textLINE, Tweaks.EnterpriseStart.RelationshipTownField, Format(panEnterpriseStart.numRelationshipTown.Value, "0"))
                End If
            ElseIf InStr(textLINE, "dlga_mayor_investment_confirm:mayor_investment_purchase ") > 0 Then
                If panEnterpriseStart.numTimeToStart.Enabled = True Then
                    ' This is the last key in the chain. A line that matches none of the keys
                    ' above goes straight to the write with its text as read.
                    textLINE = UpdateFields(textLINE, Tweaks.EnterpriseStart.TimeToStartField, Format(panEnterpriseStart.numTimeToStart.Value, "0"))
                End If
            End If

            ' Every line, changed or not, is written here. A branch that inserts a line has
            ' already written its anchor before reaching this point.
            If textLINE IsNot Nothing Then writerCONVERSATION.WriteLine(textLINE)
        Loop

        Finally
        ' Closing the reader releases conversation.txt. It runs on both normal completion and
        ' failure.
        fileCONVERSATION.Close()
        ' Closing the writer flushes its buffer; until then conversationTEMP.txt may be
        ' incomplete.
        writerCONVERSATION.Close()
        End Try

    End Sub




#End Region



#End Region


End Class
End Namespace
