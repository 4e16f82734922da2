' Rewrites two text data files from the module folder, triggers.txt and skills.txt, into TEMP
' copies whose selected numeric fields take values from the form's merchant and skill panels. Both
' methods stream line by line. The first line is copied as is, and each later line is tested for a
' marker string. A matching line is passed through UpdateFields once for each enabled control
' before being written, while disabled controls leave the file's existing values in place. The two
' methods share only modulePath and the panels, neither calls the other, and neither writes to its
' source file.
Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Create Files Code"

    ''' <summary>
    ''' Copies triggers.txt to triggersTEMP.txt, editing the threshold, minimum and maximum fields
    ''' of the goods, armor, weapons and horse merchant lines found by the LineIDs.Triggers markers;
    ''' every other line passes through unchanged.
    ''' </summary>
    Public Sub CreateTRIGGERS()
        Dim sIn As System.IO.StreamReader
        ' Starts as Nothing so the Finally block can tell whether the writer was ever created; if
        ' the StreamWriter constructor throws, only the reader is closed.
        Dim sOut As System.IO.StreamWriter = Nothing
        ' Holds the line currently being copied and becomes Nothing once ReadLine reaches the end
        ' of the file, which is what ends the loop.
        Dim sLine As String

        ' Opened before the Try, so a missing or unreadable triggers.txt throws straight to the
        ' caller with nothing left open to close.
        sIn = System.IO.File.OpenText(modulePath & "\triggers.txt")
        Try

        ' Constructing a StreamWriter from a path creates triggersTEMP.txt or overwrites an
        ' existing one, so output from a previous run is replaced rather than appended to.
        sOut = New System.IO.StreamWriter(modulePath & "\triggersTEMP.txt")

        ' The first line is written back without being tested against any marker, so it is never
        ' edited even if it happens to contain one.
        sLine = sIn.ReadLine
        sOut.WriteLine(sLine)

        ' The condition is checked before each read, so the pass that reads the final Nothing
        ' still runs; InStr returns 0 when given Nothing, so no branch matches on that pass.
        Do Until (sLine Is Nothing)
            sLine = sIn.ReadLine()

            ' InStr returns the 1-based position of the marker or 0, so a line matches if the
            ' marker appears anywhere in it; because of the ElseIf chain a line receives at most
            ' one category's edits, from the first marker in the chain that it contains.
            If InStr(sLine, LineIDs.Triggers.MerchantGoods) > 0 Then
                ' Each UpdateFields call receives the line returned by the previous one, so the
                ' threshold, min and max edits stack on the same line; Format with "0" turns the
                ' Decimal Value into a whole-number string, e.g. 40 becomes "40" and 7.6 is
                ' rounded to "8".
                If panMerchants.numGoodsThreshold.Enabled Then sLine = UpdateFields(sLine, Tweaks.Merchants.GoodsThresholdField, Format(panMerchants.numGoodsThreshold.Value, "0"))
                If panMerchants.numGoodsMin.Enabled Then sLine = UpdateFields(sLine, Tweaks.Merchants.GoodsMinField, Format(panMerchants.numGoodsMin.Value, "0"))
                If panMerchants.numGoodsMax.Enabled Then sLine = UpdateFields(sLine, Tweaks.Merchants.GoodsMaxField, Format(panMerchants.numGoodsMax.Value, "0"))
            ElseIf InStr(sLine, LineIDs.Triggers.MerchantArmor) > 0 Then
                ' Same pattern as the goods line: a control that is disabled is skipped, so its
                ' field keeps whatever value the source file already has.
                If panMerchants.numArmorThreshold.Enabled Then sLine = UpdateFields(sLine, Tweaks.Merchants.ArmorThresholdField, Format(panMerchants.numArmorThreshold.Value, "0"))
                If panMerchants.numArmorMin.Enabled Then sLine = UpdateFields(sLine, Tweaks.Merchants.ArmorMinField, Format(panMerchants.numArmorMin.Value, "0"))
                If panMerchants.numArmorMax.Enabled Then sLine = UpdateFields(sLine, Tweaks.Merchants.ArmorMaxField, Format(panMerchants.numArmorMax.Value, "0"))
            ElseIf InStr(sLine, LineIDs.Triggers.MerchantWeapons) > 0 Then
                If panMerchants.numWeaponsThreshold.Enabled Then sLine = UpdateFields(sLine, Tweaks.Merchants.WeaponsThresholdField, Format(panMerchants.numWeaponsThreshold.Value, "0"))
                If panMerchants.numWeaponsMin.Enabled Then sLine = UpdateFields(sLine, Tweaks.Merchants.WeaponsMinField, Format(panMerchants.numWeaponsMin.Value, "0"))
                If panMerchants.numWeaponsMax.Enabled Then sLine = UpdateFields(sLine, Tweaks.Merchants.WeaponsMaxField, Format(panMerchants.numWeaponsMax.Value, "0"))
            ElseIf InStr(sLine, LineIDs.Triggers.MerchantHorses) > 0 Then
                ' The horse controls are named numHorse rather than numHorses, unlike the marker,
                ' so take care to use these exact names when adding or renaming fields.
                If panMerchants.numHorseThreshold.Enabled Then sLine = UpdateFields(sLine, Tweaks.Merchants.HorseThresholdField, Format(panMerchants.numHorseThreshold.Value, "0"))
                If panMerchants.numHorseMin.Enabled Then sLine = UpdateFields(sLine, Tweaks.Merchants.HorseMinField, Format(panMerchants.numHorseMin.Value, "0"))
                If panMerchants.numHorseMax.Enabled Then sLine = UpdateFields(sLine, Tweaks.Merchants.HorseMaxField, Format(panMerchants.numHorseMax.Value, "0"))

            End If

            ' Every line read is written, edited or not, so the output keeps the source's line
            ' order.
            sOut.WriteLine(sLine)

        Loop

        Finally
            ' Closing the writer flushes its buffered text into triggersTEMP.txt; the reader needs
            ' no Nothing check because it was opened before the Try.
            If sOut IsNot Nothing Then sOut.Close()
            sIn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Performs the same streaming copy as CreateTRIGGERS, but from skills.txt to skillsTEMP.txt,
    ''' matching each line against a literal skill identifier and editing two fields per skill: a
    ''' value from a numeric control and a base stat taken from a combo box's text.
    ''' </summary>
    Public Sub CreateSKILLS()
        Dim sIn As System.IO.StreamReader
        Dim sOut As System.IO.StreamWriter = Nothing
        Dim sLine As String

        ' As in CreateTRIGGERS, a failure to open the file escapes before the Try and leaves
        ' nothing open.
        sIn = System.IO.File.OpenText(modulePath & "\skills.txt")
        Try

        sOut = New System.IO.StreamWriter(modulePath & "\skillsTEMP.txt")

        ' The first line is copied verbatim and never checked against the skill identifiers.
        sLine = sIn.ReadLine
        sOut.WriteLine(sLine)

        Do Until (sLine Is Nothing)
            sLine = sIn.ReadLine()

            ' Each identifier ends with a space, so only the whole identifier followed by a space
            ' matches; without it, a marker such as skl_trade would also hit any longer identifier
            ' that starts with the same characters, and the ElseIf order would decide which branch
            ' won.
            If InStr(sLine, "skl_ironflesh ") > 0 Then
                If panSkills.numIronflesh.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.IronfleshField, Format(panSkills.numIronflesh.Value, "0"))
                ' The combo's displayed text is converted by ConvertSkillTextToNum and the result
                ' is written as the base stat field; this call runs after the numeric edit, so it
                ' works on a line that already holds the new skill value.
                If panSkills.cboIronflesh.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.IronfleshBaseStatField, ConvertSkillTextToNum(panSkills.cboIronflesh.Text, False))
            ElseIf InStr(sLine, "skl_power_strike ") > 0 Then
                If panSkills.numPowerStrike.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.PowerStrikeField, Format(panSkills.numPowerStrike.Value, "0"))
                If panSkills.cboPowerStrike.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.PowerStrikeBaseStatField, ConvertSkillTextToNum(panSkills.cboPowerStrike.Text, False))
            ElseIf InStr(sLine, "skl_power_throw ") > 0 Then
                If panSkills.numPowerThrow.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.PowerThrowField, Format(panSkills.numPowerThrow.Value, "0"))
                If panSkills.cboPowerThrow.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.PowerThrowBaseStatField, ConvertSkillTextToNum(panSkills.cboPowerThrow.Text, False))
            ElseIf InStr(sLine, "skl_power_draw ") > 0 Then
                If panSkills.numPowerDraw.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.PowerDrawField, Format(panSkills.numPowerDraw.Value, "0"))
                If panSkills.cboPowerDraw.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.PowerDrawBaseStatField, ConvertSkillTextToNum(panSkills.cboPowerDraw.Text, False))
            ElseIf InStr(sLine, "skl_weapon_master ") > 0 Then
                If panSkills.numWeaponMaster.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.WeaponMasterField, Format(panSkills.numWeaponMaster.Value, "0"))
                If panSkills.cboWeaponMaster.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.WeaponMasterBaseStatField, ConvertSkillTextToNum(panSkills.cboWeaponMaster.Text, False))
            ElseIf InStr(sLine, "skl_shield ") > 0 Then
                If panSkills.numShield.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.ShieldField, Format(panSkills.numShield.Value, "0"))
                If panSkills.cboShield.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.ShieldBaseStatField, ConvertSkillTextToNum(panSkills.cboShield.Text, False))
            ElseIf InStr(sLine, "skl_athletics ") > 0 Then
                If panSkills.numAthletics.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.AthleticsField, Format(panSkills.numAthletics.Value, "0"))
                If panSkills.cboAthletics.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.AthleticsBaseStatField, ConvertSkillTextToNum(panSkills.cboAthletics.Text, False))
            ElseIf InStr(sLine, "skl_riding ") > 0 Then
                If panSkills.numRiding.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.RidingField, Format(panSkills.numRiding.Value, "0"))
                If panSkills.cboRiding.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.RidingBaseStatField, ConvertSkillTextToNum(panSkills.cboRiding.Text, False))
            ElseIf InStr(sLine, "skl_horse_archery ") > 0 Then
                If panSkills.numHorseArchery.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.HorseArcheryField, Format(panSkills.numHorseArchery.Value, "0"))
                If panSkills.cboHorseArchery.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.HorseArcheryBaseStatField, ConvertSkillTextToNum(panSkills.cboHorseArchery.Text, False))
            ElseIf InStr(sLine, "skl_looting ") > 0 Then
                If panSkills.numLooting.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.LootingField, Format(panSkills.numLooting.Value, "0"))
                ' The second argument to ConvertSkillTextToNum differs from skill to skill: it is
                ' True for looting, tracking, tactics, pathfinding, spotting, wound treatment,
                ' surgery, first aid, engineer and trade, and False for the others, so a new skill
                ' branch needs its flag chosen to match.
                If panSkills.cboLooting.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.LootingBaseStatField, ConvertSkillTextToNum(panSkills.cboLooting.Text, True))
            ElseIf InStr(sLine, "skl_trainer ") > 0 Then
                If panSkills.numTrainer.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.TrainerField, Format(panSkills.numTrainer.Value, "0"))
                If panSkills.cboTrainer.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.TrainerBaseStatField, ConvertSkillTextToNum(panSkills.cboTrainer.Text, False))
            ElseIf InStr(sLine, "skl_tracking ") > 0 Then
                If panSkills.numTracking.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.TrackingField, Format(panSkills.numTracking.Value, "0"))
                If panSkills.cboTracking.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.TrackingBaseStatField, ConvertSkillTextToNum(panSkills.cboTracking.Text, True))
            ElseIf InStr(sLine, "skl_tactics ") > 0 Then
                If panSkills.numTactics.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.TacticsField, Format(panSkills.numTactics.Value, "0"))
                If panSkills.cboTactics.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.TacticsBaseStatField, ConvertSkillTextToNum(panSkills.cboTactics.Text, True))
            ElseIf InStr(sLine, "skl_pathfinding ") > 0 Then
                If panSkills.numPathfinding.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.PathfindingField, Format(panSkills.numPathfinding.Value, "0"))
                If panSkills.cboPathfinding.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.PathfindingBaseStatField, ConvertSkillTextToNum(panSkills.cboPathfinding.Text, True))
            ElseIf InStr(sLine, "skl_spotting ") > 0 Then
                If panSkills.numSpotting.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.SpottingField, Format(panSkills.numSpotting.Value, "0"))
                If panSkills.cboSpotting.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.SpottingBaseStatField, ConvertSkillTextToNum(panSkills.cboSpotting.Text, True))
            ElseIf InStr(sLine, "skl_inventory_management ") > 0 Then
                ' The identifier includes the full skill_inventory_management text plus a space,
                ' so it cannot collide with the shorter identifiers tested earlier in the chain.
                If panSkills.numInventoryManagement.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.InventoryManagementField, Format(panSkills.numInventoryManagement.Value, "0"))
                If panSkills.cboInventoryManagement.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.InventoryManagementBaseStatField, ConvertSkillTextToNum(panSkills.cboInventoryManagement.Text, False))
            ElseIf InStr(sLine, "skl_wound_treatment ") > 0 Then
                If panSkills.numWoundTreatment.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.WoundTreatmentField, Format(panSkills.numWoundTreatment.Value, "0"))
                If panSkills.cboWoundTreatment.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.WoundTreatmentBaseStatField, ConvertSkillTextToNum(panSkills.cboWoundTreatment.Text, True))
            ElseIf InStr(sLine, "skl_surgery ") > 0 Then
                If panSkills.numSurgery.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.SurgeryField, Format(panSkills.numSurgery.Value, "0"))
                If panSkills.cboSurgery.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.SurgeryBaseStatField, ConvertSkillTextToNum(panSkills.cboSurgery.Text, True))
            ElseIf InStr(sLine, "skl_first_aid ") > 0 Then
                If panSkills.numFirstAid.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.FirstAidField, Format(panSkills.numFirstAid.Value, "0"))
                If panSkills.cboFirstAid.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.FirstAidBaseStatField, ConvertSkillTextToNum(panSkills.cboFirstAid.Text, True))
            ElseIf InStr(sLine, "skl_engineer ") > 0 Then
                If panSkills.numEngineer.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.EngineerField, Format(panSkills.numEngineer.Value, "0"))
                If panSkills.cboEngineer.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.EngineerBaseStatField, ConvertSkillTextToNum(panSkills.cboEngineer.Text, True))
            ElseIf InStr(sLine, "skl_persuasion ") > 0 Then
                If panSkills.numPersuasion.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.PersuasionField, Format(panSkills.numPersuasion.Value, "0"))
                If panSkills.cboPersuasion.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.PersuasionBaseStatField, ConvertSkillTextToNum(panSkills.cboPersuasion.Text, False))
            ElseIf InStr(sLine, "skl_prisoner_management ") > 0 Then
                If panSkills.numPrisonerManagement.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.PrisonerManagementField, Format(panSkills.numPrisonerManagement.Value, "0"))
                If panSkills.cboPrisonerManagement.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.PrisonerManagementBaseStatField, ConvertSkillTextToNum(panSkills.cboPrisonerManagement.Text, False))
            ElseIf InStr(sLine, "skl_leadership ") > 0 Then
                If panSkills.numLeadership.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.LeadershipField, Format(panSkills.numLeadership.Value, "0"))
                If panSkills.cboLeadership.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.LeadershipBaseStatField, ConvertSkillTextToNum(panSkills.cboLeadership.Text, False))
            ElseIf InStr(sLine, "skl_trade ") > 0 Then
                If panSkills.numTrade.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.TradeField, Format(panSkills.numTrade.Value, "0"))
                ' This is the last branch; a line that contains none of the identifiers reaches
                ' the write below unchanged.
                If panSkills.cboTrade.Enabled Then sLine = UpdateFields(sLine, Tweaks.Skills.TradeBaseStatField, ConvertSkillTextToNum(panSkills.cboTrade.Text, True))
            End If

            ' Edited and unedited lines alike are written here, in source order.
            sOut.WriteLine(sLine)

        Loop

        ' Both files are closed in every case, but skillsTEMP.txt is complete
        ' only once this method returns without error.
        Finally
            ' The writer is closed first so its buffer reaches skillsTEMP.txt, and the reader is
            ' closed after it.
            If sOut IsNot Nothing Then sOut.Close()
            sIn.Close()
        End Try

    End Sub

#End Region

End Class
End Namespace
