Imports System.IO

Namespace MB_test
Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Scans skills.txt once from top to bottom. For each known skill id found, its EFCs value
    ''' decides the outcome. On a match, that skill's num and cbo controls are enabled and its two
    ''' values are loaded into Tweaks.Skills. On any other value, both controls are disabled. A
    ''' skill whose id never appears keeps its controls and values as they were.
    ''' </summary>
    Public Sub GetSKILLSValues()
        Dim fieldValue As Integer
        Dim fileLine As String

        ' File.OpenText throws if skills.txt is missing, before any control or value has been
        ' touched.
        Dim SR As StreamReader = File.OpenText(modulePath & "\skills.txt")
        Try
        Dim EFCValue As Integer

        ' This read only primes the loop. The loop reads again before testing, so the file's first
        ' line is never matched against any id.
        fileLine = SR.ReadLine()

        ' At end of file ReadLine returns Nothing. That last pass still runs the If chain, where
        ' InStr on Nothing gives 0 so no branch matches, and then the loop exits.
        Do While Not fileLine Is Nothing
            fileLine = SR.ReadLine()
            ' InStr finds the id anywhere in the line and returns 0 when it is absent. The
            ' trailing space stops an id from matching a longer name that starts with the same
            ' text. Because of the ElseIf chain, a line is handled by at most one skill: the first
            ' one in this order whose id it contains.
            If InStr(fileLine, "skl_ironflesh ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                ' The value read with maxFields is what gets compared here. Convert.ToInt32 throws
                ' a FormatException if that text is not a whole number, and the exception leaves
                ' this method before any later line is read.
                EFCValue = EFCs.Skills.skl_ironflesh
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numIronflesh.Enabled = True
                    panSkills.cboIronflesh.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Ironflesh = DefineFields(fileLine, Tweaks.Skills.IronfleshField)
                    ' The positions passed to DefineFields come from Tweaks.Skills, so they must
                    ' be set before this method runs. When the count does not match, Ironflesh and
                    ' IronfleshBaseStat keep their previous values.
                    Tweaks.Skills.IronfleshBaseStat = DefineFields(fileLine, Tweaks.Skills.IronfleshBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numIronflesh.Enabled = False
                    panSkills.cboIronflesh.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_power_strike ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                ' Every following branch repeats the same pattern with its own id, EFCs member,
                ' num and cbo controls, and value and BaseStat properties. A new skill needs all
                ' of these added together in a new ElseIf.
                EFCValue = EFCs.Skills.skl_power_strike
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numPowerStrike.Enabled = True
                    panSkills.cboPowerStrike.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.PowerStrike = DefineFields(fileLine, Tweaks.Skills.PowerStrikeField)
                    Tweaks.Skills.PowerStrikeBaseStat = DefineFields(fileLine, Tweaks.Skills.PowerStrikeBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numPowerStrike.Enabled = False
                    panSkills.cboPowerStrike.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_power_throw ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_power_throw
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numPowerThrow.Enabled = True
                    panSkills.cboPowerThrow.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.PowerThrow = DefineFields(fileLine, Tweaks.Skills.PowerThrowField)
                    Tweaks.Skills.PowerThrowBaseStat = DefineFields(fileLine, Tweaks.Skills.PowerThrowBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numPowerThrow.Enabled = False
                    panSkills.cboPowerThrow.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_power_draw ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_power_draw
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numPowerDraw.Enabled = True
                    panSkills.cboPowerDraw.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.PowerDraw = DefineFields(fileLine, Tweaks.Skills.PowerDrawField)
                    Tweaks.Skills.PowerDrawBaseStat = DefineFields(fileLine, Tweaks.Skills.PowerDrawBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numPowerDraw.Enabled = False
                    panSkills.cboPowerDraw.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_weapon_master ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_weapon_master
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numWeaponMaster.Enabled = True
                    panSkills.cboWeaponMaster.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.WeaponMaster = DefineFields(fileLine, Tweaks.Skills.WeaponMasterField)
                    Tweaks.Skills.WeaponMasterBaseStat = DefineFields(fileLine, Tweaks.Skills.WeaponMasterBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numWeaponMaster.Enabled = False
                    panSkills.cboWeaponMaster.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_shield ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_shield
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numShield.Enabled = True
                    panSkills.cboShield.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Shield = DefineFields(fileLine, Tweaks.Skills.ShieldField)
                    Tweaks.Skills.ShieldBaseStat = DefineFields(fileLine, Tweaks.Skills.ShieldBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numShield.Enabled = False
                    panSkills.cboShield.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_athletics ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_athletics
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numAthletics.Enabled = True
                    panSkills.cboAthletics.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Athletics = DefineFields(fileLine, Tweaks.Skills.AthleticsField)
                    Tweaks.Skills.AthleticsBaseStat = DefineFields(fileLine, Tweaks.Skills.AthleticsBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numAthletics.Enabled = False
                    panSkills.cboAthletics.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_riding ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_riding
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numRiding.Enabled = True
                    panSkills.cboRiding.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Riding = DefineFields(fileLine, Tweaks.Skills.RidingField)
                    Tweaks.Skills.RidingBaseStat = DefineFields(fileLine, Tweaks.Skills.RidingBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numRiding.Enabled = False
                    panSkills.cboRiding.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_horse_archery ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_horse_archery
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numHorseArchery.Enabled = True
                    panSkills.cboHorseArchery.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.HorseArchery = DefineFields(fileLine, Tweaks.Skills.HorseArcheryField)
                    Tweaks.Skills.HorseArcheryBaseStat = DefineFields(fileLine, Tweaks.Skills.HorseArcheryBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numHorseArchery.Enabled = False
                    panSkills.cboHorseArchery.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_looting ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_looting
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numLooting.Enabled = True
                    panSkills.cboLooting.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Looting = DefineFields(fileLine, Tweaks.Skills.LootingField)
                    Tweaks.Skills.LootingBaseStat = DefineFields(fileLine, Tweaks.Skills.LootingBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numLooting.Enabled = False
                    panSkills.cboLooting.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_trainer ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_trainer
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numTrainer.Enabled = True
                    panSkills.cboTrainer.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Trainer = DefineFields(fileLine, Tweaks.Skills.TrainerField)
                    Tweaks.Skills.TrainerBaseStat = DefineFields(fileLine, Tweaks.Skills.TrainerBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numTrainer.Enabled = False
                    panSkills.cboTrainer.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_tracking ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_tracking
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numTracking.Enabled = True
                    panSkills.cboTracking.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Tracking = DefineFields(fileLine, Tweaks.Skills.TrackingField)
                    Tweaks.Skills.TrackingBaseStat = DefineFields(fileLine, Tweaks.Skills.TrackingBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numTracking.Enabled = False
                    panSkills.cboTracking.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_tactics ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_tactics
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numTactics.Enabled = True
                    panSkills.cboTactics.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Tactics = DefineFields(fileLine, Tweaks.Skills.TacticsField)
                    Tweaks.Skills.TacticsBaseStat = DefineFields(fileLine, Tweaks.Skills.TacticsBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numTactics.Enabled = False
                    panSkills.cboTactics.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_pathfinding ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_pathfinding
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numPathfinding.Enabled = True
                    panSkills.cboPathfinding.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Pathfinding = DefineFields(fileLine, Tweaks.Skills.PathfindingField)
                    Tweaks.Skills.PathfindingBaseStat = DefineFields(fileLine, Tweaks.Skills.PathfindingBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numPathfinding.Enabled = False
                    panSkills.cboPathfinding.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_spotting ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_spotting
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numSpotting.Enabled = True
                    panSkills.cboSpotting.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Spotting = DefineFields(fileLine, Tweaks.Skills.SpottingField)
                    Tweaks.Skills.SpottingBaseStat = DefineFields(fileLine, Tweaks.Skills.SpottingBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numSpotting.Enabled = False
                    panSkills.cboSpotting.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_inventory_management ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_inventory_management
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numInventoryManagement.Enabled = True
                    panSkills.cboInventoryManagement.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.InventoryManagement = DefineFields(fileLine, Tweaks.Skills.InventoryManagementField)
                    Tweaks.Skills.InventoryManagementBaseStat = DefineFields(fileLine, Tweaks.Skills.InventoryManagementBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numInventoryManagement.Enabled = False
                    panSkills.cboInventoryManagement.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_wound_treatment ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_wound_treatment
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numWoundTreatment.Enabled = True
                    panSkills.cboWoundTreatment.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.WoundTreatment = DefineFields(fileLine, Tweaks.Skills.WoundTreatmentField)
                    Tweaks.Skills.WoundTreatmentBaseStat = DefineFields(fileLine, Tweaks.Skills.WoundTreatmentBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numWoundTreatment.Enabled = False
                    panSkills.cboWoundTreatment.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_surgery ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_surgery
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numSurgery.Enabled = True
                    panSkills.cboSurgery.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Surgery = DefineFields(fileLine, Tweaks.Skills.SurgeryField)
                    Tweaks.Skills.SurgeryBaseStat = DefineFields(fileLine, Tweaks.Skills.SurgeryBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numSurgery.Enabled = False
                    panSkills.cboSurgery.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_first_aid ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_first_aid
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numFirstAid.Enabled = True
                    panSkills.cboFirstAid.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.FirstAid = DefineFields(fileLine, Tweaks.Skills.FirstAidField)
                    Tweaks.Skills.FirstAidBaseStat = DefineFields(fileLine, Tweaks.Skills.FirstAidBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numFirstAid.Enabled = False
                    panSkills.cboFirstAid.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_engineer ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_engineer
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numEngineer.Enabled = True
                    panSkills.cboEngineer.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Engineer = DefineFields(fileLine, Tweaks.Skills.EngineerField)
                    Tweaks.Skills.EngineerBaseStat = DefineFields(fileLine, Tweaks.Skills.EngineerBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numEngineer.Enabled = False
                    panSkills.cboEngineer.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_persuasion ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_persuasion
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numPersuasion.Enabled = True
                    panSkills.cboPersuasion.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Persuasion = DefineFields(fileLine, Tweaks.Skills.PersuasionField)
                    Tweaks.Skills.PersuasionBaseStat = DefineFields(fileLine, Tweaks.Skills.PersuasionBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numPersuasion.Enabled = False
                    panSkills.cboPersuasion.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_prisoner_management ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_prisoner_management
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numPrisonerManagement.Enabled = True
                    panSkills.cboPrisonerManagement.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.PrisonerManagement = DefineFields(fileLine, Tweaks.Skills.PrisonerManagementField)
                    Tweaks.Skills.PrisonerManagementBaseStat = DefineFields(fileLine, Tweaks.Skills.PrisonerManagementBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numPrisonerManagement.Enabled = False
                    panSkills.cboPrisonerManagement.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_leadership ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_leadership
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numLeadership.Enabled = True
                    panSkills.cboLeadership.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Leadership = DefineFields(fileLine, Tweaks.Skills.LeadershipField)
                    Tweaks.Skills.LeadershipBaseStat = DefineFields(fileLine, Tweaks.Skills.LeadershipBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numLeadership.Enabled = False
                    panSkills.cboLeadership.Enabled = False
                End If

            ElseIf InStr(fileLine, "skl_trade ") > 0 Then
                'Capture and compare the field values with the EFCs value
                fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCValue = EFCs.Skills.skl_trade
                If fieldValue = EFCValue Then
                    'Set panel to enable
                    panSkills.numTrade.Enabled = True
                    panSkills.cboTrade.Enabled = True
                    'Capture all fields and their values onto their properties
                    Tweaks.Skills.Trade = DefineFields(fileLine, Tweaks.Skills.TradeField)
                    Tweaks.Skills.TradeBaseStat = DefineFields(fileLine, Tweaks.Skills.TradeBaseStatField)
                Else
                    'Set panel to disable
                    panSkills.numTrade.Enabled = False
                    panSkills.cboTrade.Enabled = False
                End If

            End If

        Loop
        Finally
        ' Closing releases the file handle once the last line has been read.
        SR.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads mission_templates.txt. Each template is found by its header line, and its values are
    ''' taken from records a set number of lines further down, given by the SkipCount properties. A
    ''' skip count below zero leaves that record out. Unlike the skills, a count mismatch here never
    ''' disables a control. Controls keep whatever state they had, and the Tweaks values keep their
    ''' previous contents.
    ''' </summary>
    Public Sub GetMISSION_TEMPLATESValues()
        Dim fieldValue As Integer
        Dim fileLine As String

        ' File.OpenText throws if mission_templates.txt is missing, before any control or value
        ' has been touched.
        Dim SR As StreamReader = File.OpenText(modulePath & "\mission_templates.txt")
        Try
        Dim EFCValue As Integer

        ' As with skills.txt, the first line only primes the loop and is never matched.
        fileLine = SR.ReadLine()

        Do While Not fileLine Is Nothing
            fileLine = SR.ReadLine()
            ' The trailing space keeps the belfry id from matching a longer name that begins with
            ' it. Each template header is handled by at most one branch, in this order.
            If InStr(fileLine, "mst_castle_attack_walls_belfry ") > 0 Then
                'Capture and compare the field values with the EFCs value
                If Tweaks.Reinforcements.SiegeBelfrySkipCount_1 >= 0 Then
                    ' fileLine now holds the string SkipLines returns, so the field count and both
                    ' values come from that record, not from the header line that matched.
                    fileLine = SkipLines(SR, Tweaks.Reinforcements.SiegeBelfrySkipCount_1)
                    fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                    EFCValue = EFCs.Mission_Templates.mst_castle_attack_walls_belfry
                    If fieldValue = EFCValue Then
                        'Set panel to enable
                        panReinforcements.numSiegeBelfryThresholdDefenders.Enabled = True
                        panReinforcements.numSiegeBelfryWavesDefenders.Enabled = True
                        'Capture all fields and their values onto their properties
                        Tweaks.Reinforcements.SiegeBelfryThresholdDefenders = DefineFields(fileLine, Tweaks.Reinforcements.SiegeBelfryThresholdDefendersField)
                        Tweaks.Reinforcements.SiegeBelfryWavesDefenders = DefineFields(fileLine, Tweaks.Reinforcements.SiegeBelfryWavesDefendersField)
                    End If
                End If

                ' Both SkipLines calls are handed the same SR, so this count is measured from
                ' where the first call stopped, not from the template header. If the first count
                ' is negative, this count starts from the header instead. Changing one skip count
                ' therefore moves the record that every later count in the same template points
                ' at.
                If Tweaks.Reinforcements.SiegeBelfrySkipCount_2 >= 0 Then
                    fileLine = SkipLines(SR, Tweaks.Reinforcements.SiegeBelfrySkipCount_2)
                    fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                    EFCValue = EFCs.Mission_Templates.mst_castle_attack_walls_belfry_2
                    If fieldValue = EFCValue Then
                        'Set panel to enable
                        panReinforcements.numSiegeBelfryThresholdAttackers.Enabled = True
                        panReinforcements.numSiegeBelfryWavesAttackers.Enabled = True
                        'Capture all fields and their values onto their properties
                        Tweaks.Reinforcements.SiegeBelfryThresholdAttackers = DefineFields(fileLine, Tweaks.Reinforcements.SiegeBelfryThresholdAttackersField)
                        Tweaks.Reinforcements.SiegeBelfryWavesAttackers = DefineFields(fileLine, Tweaks.Reinforcements.SiegeBelfryWavesAttackersField)
                    End If
                End If

            ElseIf InStr(fileLine, "mst_castle_attack_walls_ladder ") > 0 Then
                'Capture and compare the field values with the EFCs value
                If Tweaks.Reinforcements.SiegeLadderSkipCount_1 >= 0 Then
                    fileLine = SkipLines(SR, Tweaks.Reinforcements.SiegeLadderSkipCount_1)
                    fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                    EFCValue = EFCs.Mission_Templates.mst_castle_attack_walls_ladder
                    If fieldValue = EFCValue Then
                        'Set panel to enable
                        panReinforcements.numSiegeThresholdDefenders.Enabled = True
                        panReinforcements.numSiegeWavesDefenders.Enabled = True
                        'Capture all fields and their values onto their properties
                        Tweaks.Reinforcements.SiegeThresholdDefenders = DefineFields(fileLine, Tweaks.Reinforcements.SiegeThresholdDefendersField)
                        Tweaks.Reinforcements.SiegeWavesDefenders = DefineFields(fileLine, Tweaks.Reinforcements.SiegeWavesDefendersField)
                    End If
                End If

                ' Like the belfry template, the second ladder count is taken from wherever the
                ' first one stopped, or from the header if the first count is negative.
                If Tweaks.Reinforcements.SiegeLadderSkipCount_2 >= 0 Then
                    fileLine = SkipLines(SR, Tweaks.Reinforcements.SiegeLadderSkipCount_2)
                    fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                    EFCValue = EFCs.Mission_Templates.mst_castle_attack_walls_ladder_2
                    If fieldValue = EFCValue Then
                        'Set panel to enable
                        panReinforcements.numSiegeThresholdAttackers.Enabled = True
                        panReinforcements.numSiegeWavesAttackers.Enabled = True
                        'Capture all fields and their values onto their properties
                        Tweaks.Reinforcements.SiegeThresholdAttackers = DefineFields(fileLine, Tweaks.Reinforcements.SiegeThresholdAttackersField)
                        Tweaks.Reinforcements.SiegeWavesAttackers = DefineFields(fileLine, Tweaks.Reinforcements.SiegeWavesAttackersField)
                    End If
                End If

            ElseIf InStr(fileLine, "mst_lead_charge ") > 0 Then
                'Capture and compare the field values with the EFCs value
                If Tweaks.Reinforcements.StandardBattleSkipCount_1 >= 0 Then
                    fileLine = SkipLines(SR, Tweaks.Reinforcements.StandardBattleSkipCount_1)
                    fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                    EFCValue = EFCs.Mission_Templates.mst_lead_charge
                    If fieldValue = EFCValue Then
                        ' For modules without warbandModule the defender threshold comes from this
                        ' first record; for Warband modules it comes from the second record
                        ' instead. Defender waves always come from this first record.
                        If Not warbandModule Then
                            'Set panel to enable
                            panReinforcements.numStandardBattleThresholdDefenders.Enabled = True
                            'Capture all fields and their values onto their properties
                            Tweaks.Reinforcements.StandardBattleThresholdDefenders = DefineFields(fileLine, Tweaks.Reinforcements.StandardBattleThresholdDefendersField)
                        End If
                        'Set panel to enable
                        panReinforcements.numStandardBattleWavesDefenders.Enabled = True
                        'Capture all fields and their values onto their properties
                        Tweaks.Reinforcements.StandardBattleWavesDefenders = DefineFields(fileLine, Tweaks.Reinforcements.StandardBattleWavesDefendersField)
                    End If
                End If

                ' The mst_lead_charge_2 count is checked for every module type, but when it
                ' matches and warbandModule is not set, nothing is enabled or loaded from this
                ' record.
                If Tweaks.Reinforcements.StandardBattleSkipCount_2 >= 0 Then
                    fileLine = SkipLines(SR, Tweaks.Reinforcements.StandardBattleSkipCount_2)
                    fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                    EFCValue = EFCs.Mission_Templates.mst_lead_charge_2
                    If fieldValue = EFCValue Then
                        ' The second record supplies only the defender threshold, and only when
                        ' warbandModule is set. For other modules this record is still passed
                        ' over, so the third skip count below is measured from it either way.
                        If warbandModule Then
                            'Set panel to enable
                            panReinforcements.numStandardBattleThresholdDefenders.Enabled = True
                            'Capture all fields and their values onto their properties
                            Tweaks.Reinforcements.StandardBattleThresholdDefenders = DefineFields(fileLine, Tweaks.Reinforcements.StandardBattleThresholdDefendersField)
                        End If
                    End If
                End If

                ' The attacker threshold and waves come from the third lead-charge record for both
                ' module types.
                If Tweaks.Reinforcements.StandardBattleSkipCount_3 >= 0 Then
                    fileLine = SkipLines(SR, Tweaks.Reinforcements.StandardBattleSkipCount_3)
                    fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                    EFCValue = EFCs.Mission_Templates.mst_lead_charge_3
                    If fieldValue = EFCValue Then
                        'Set panel to enable
                        panReinforcements.numStandardBattleThresholdAttackers.Enabled = True
                        panReinforcements.numStandardBattleWavesAttackers.Enabled = True
                        'Capture all fields and their values onto their properties
                        Tweaks.Reinforcements.StandardBattleThresholdAttackers = DefineFields(fileLine, Tweaks.Reinforcements.StandardBattleThresholdAttackersField)
                        Tweaks.Reinforcements.StandardBattleWavesAttackers = DefineFields(fileLine, Tweaks.Reinforcements.StandardBattleWavesAttackersField)
                    End If
                End If

            ElseIf InStr(fileLine, "mst_village_raid ") > 0 Then
                'Capture and compare the field values with the EFCs value
                If Tweaks.Reinforcements.VillageRaidSkipCount_1 >= 0 Then
                    fileLine = SkipLines(SR, Tweaks.Reinforcements.VillageRaidSkipCount_1)
                    fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                    EFCValue = EFCs.Mission_Templates.mst_village_raid
                    If fieldValue = EFCValue Then
                        'Set panel to enable
                        panReinforcements.numVillageRaidThresholdDefenders.Enabled = True
                        panReinforcements.numVillageRaidWavesDefenders.Enabled = True
                        'Capture all fields and their values onto their properties
                        Tweaks.Reinforcements.VillageRaidThresholdDefenders = DefineFields(fileLine, Tweaks.Reinforcements.VillageRaidThresholdDefendersField)
                        Tweaks.Reinforcements.VillageRaidWavesDefenders = DefineFields(fileLine, Tweaks.Reinforcements.VillageRaidWavesDefendersField)
                    End If
                End If

                ' The attacker record's position depends on the defender record's skip count,
                ' unless VillageRaidSkipCount_1 is negative.
                If Tweaks.Reinforcements.VillageRaidSkipCount_2 >= 0 Then
                    fileLine = SkipLines(SR, Tweaks.Reinforcements.VillageRaidSkipCount_2)
                    fieldValue = Convert.ToInt32(DefineFields(fileLine, maxFields))
                    EFCValue = EFCs.Mission_Templates.mst_village_raid_2
                    If fieldValue = EFCValue Then
                        'Set panel to enable
                        panReinforcements.numVillageRaidThresholdAttackers.Enabled = True
                        panReinforcements.numVillageRaidWavesAttackers.Enabled = True
                        'Capture all fields and their values onto their properties
                        Tweaks.Reinforcements.VillageRaidThresholdAttackers = DefineFields(fileLine, Tweaks.Reinforcements.VillageRaidThresholdAttackersField)
                        Tweaks.Reinforcements.VillageRaidWavesAttackers = DefineFields(fileLine, Tweaks.Reinforcements.VillageRaidWavesAttackersField)
                    End If
                End If

            End If

        Loop
        Finally
        ' Closing releases the file handle once the last line has been read.
        SR.Close()
        End Try
    End Sub

End Class
End Namespace
