' Copies the module's mission_templates.txt into mission_templatesTEMP.txt line by line, replacing
' numbered fields in four mission templates with values from enabled reinforcement panel controls.
' The loop looks for each template's identifier. It then passes the open reader and writer to
' SkipLinesWrite to reach a target line, and uses UpdateFields to replace fields on that line.
' Skip distances and field numbers come from Tweaks.Reinforcements. Each template runs a fixed
' chain of steps, and each skip is counted from the line the previous step stopped on. A step
' edits nothing when its skip count is negative or its control is disabled.
Imports System.IO

Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The single line variable carries state between steps: it holds the identifier line, then
    ''' each line SkipLinesWrite returns. It is written only by the WriteLine at the bottom of the
    ''' loop.
    ''' </summary>
    Public Sub CreateMISSION_TEMPLATES()
        Dim line As String
        ' Both paths are built from modulePath. The output goes to a separate file, and this
        ' method only reads the source.
        Dim fileTemplate As StreamReader = File.OpenText(modulePath & "\mission_templates.txt")
        Dim fileInput As StreamWriter = New StreamWriter(modulePath & "\mission_templatesTEMP.txt")
        ' Finally closes both streams even if a step throws, so the source file is not left open;
        ' the temp file may then be incomplete.
        Try
        ' The first line is copied before the loop and is never checked for a template identifier.
        ' On an empty file ReadLine gives Nothing, WriteLine writes an empty line, and the loop
        ' does not run.
        line = fileTemplate.ReadLine
        fileInput.WriteLine(line)

        While line IsNot Nothing
            ' At end of file line becomes Nothing. InStr returns 0 for Nothing, so no branch
            ' matches, nothing is written, and the loop then ends.
            line = fileTemplate.ReadLine
            ' The trailing space stops identifiers that merely start with this name, such as one
            ' followed by an underscore suffix, from matching. Because of ElseIf, at most one
            ' template is handled per line read.
            If InStr(line, "mst_castle_attack_walls_belfry ") > 0 Then
                ' A negative skip count turns off this whole step, including its movement, so any
                ' following step counts its skip from the identifier line instead.
                If Tweaks.Reinforcements.SiegeBelfrySkipCount_1 >= 0 Then
                    ' From here, line is the line SkipLinesWrite returns, and the edits below
                    ' apply to it, not to the identifier line.
                    line = SkipLinesWrite(fileTemplate, fileInput, line, Tweaks.Reinforcements.SiegeBelfrySkipCount_1)
                    If panReinforcements.numSiegeBelfryThresholdDefenders.Enabled Then
                        ' Format with "0" turns the control's decimal into a whole-number string,
                        ' e.g. 12 becomes "12" and 7.6 becomes "8".
                        line = UpdateFields(line, Tweaks.Reinforcements.SiegeBelfryThresholdDefendersField,
                                            Format(panReinforcements.numSiegeBelfryThresholdDefenders.Value, "0"))
                    End If
                    ' Threshold and waves edits target the same line with different field numbers,
                    ' and each UpdateFields result feeds the next call.
                    If panReinforcements.numSiegeBelfryWavesDefenders.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.SiegeBelfryWavesDefendersField,
                                            Format(panReinforcements.numSiegeBelfryWavesDefenders.Value, "0"))
                    End If
                End If

                ' This skip counts from where the first step ended, so changing SkipCount_1 also
                ' shifts where this step lands.
                If Tweaks.Reinforcements.SiegeBelfrySkipCount_2 >= 0 Then
                    line = SkipLinesWrite(fileTemplate, fileInput, line, Tweaks.Reinforcements.SiegeBelfrySkipCount_2)
                    If panReinforcements.numSiegeBelfryThresholdAttackers.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.SiegeBelfryThresholdAttackersField,
                                            Format(panReinforcements.numSiegeBelfryThresholdAttackers.Value, "0"))
                    End If
                    If panReinforcements.numSiegeBelfryWavesAttackers.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.SiegeBelfryWavesAttackersField,
                                            Format(panReinforcements.numSiegeBelfryWavesAttackers.Value, "0"))
                    End If
                End If
            ElseIf InStr(line, "mst_castle_attack_walls_ladder ") > 0 Then
                ' The ladder siege follows the same two-step pattern as the belfry: defenders
                ' first, then attackers, each step chained from the last.
                If Tweaks.Reinforcements.SiegeLadderSkipCount_1 >= 0 Then
                    line = SkipLinesWrite(fileTemplate, fileInput, line, Tweaks.Reinforcements.SiegeLadderSkipCount_1)
                    If panReinforcements.numSiegeThresholdDefenders.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.SiegeThresholdDefendersField,
                                            Format(panReinforcements.numSiegeThresholdDefenders.Value, "0"))
                    End If
                    If panReinforcements.numSiegeWavesDefenders.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.SiegeWavesDefendersField,
                                            Format(panReinforcements.numSiegeWavesDefenders.Value, "0"))
                    End If
                End If
                If Tweaks.Reinforcements.SiegeLadderSkipCount_2 >= 0 Then
                    line = SkipLinesWrite(fileTemplate, fileInput, line, Tweaks.Reinforcements.SiegeLadderSkipCount_2)
                    If panReinforcements.numSiegeThresholdAttackers.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.SiegeThresholdAttackersField,
                                            Format(panReinforcements.numSiegeThresholdAttackers.Value, "0"))
                    End If
                    If panReinforcements.numSiegeWavesAttackers.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.SiegeWavesAttackersField,
                                            Format(panReinforcements.numSiegeWavesAttackers.Value, "0"))
                    End If
                End If

            ElseIf InStr(line, "mst_lead_charge ") > 0 Then

                If Tweaks.Reinforcements.StandardBattleSkipCount_1 >= 0 Then
                    line = SkipLinesWrite(fileTemplate, fileInput, line, Tweaks.Reinforcements.StandardBattleSkipCount_1)
                    If panReinforcements.numStandardBattleThresholdDefenders.Enabled Then
                        ' Which line holds the defenders threshold depends on the module type.
                        ' Without warbandModule it is edited here; with it, on the line reached by
                        ' the second skip. Both cases use the same field number.
                        If Not warbandModule Then
                            line = UpdateFields(line, Tweaks.Reinforcements.StandardBattleThresholdDefendersField,
                                                Format(panReinforcements.numStandardBattleThresholdDefenders.Value, "0"))
                        End If
                    End If
                    If panReinforcements.numStandardBattleWavesDefenders.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.StandardBattleWavesDefendersField,
                                            Format(panReinforcements.numStandardBattleWavesDefenders.Value, "0"))
                    End If
                End If

                ' Without warbandModule this step still moves forward but edits nothing, so the
                ' third step's skip starts from the same place in both module types.
                If Tweaks.Reinforcements.StandardBattleSkipCount_2 >= 0 Then
                    line = SkipLinesWrite(fileTemplate, fileInput, line, Tweaks.Reinforcements.StandardBattleSkipCount_2)
                    If panReinforcements.numStandardBattleThresholdDefenders.Enabled Then
                        If warbandModule Then
                            line = UpdateFields(line, Tweaks.Reinforcements.StandardBattleThresholdDefendersField,
                                                Format(panReinforcements.numStandardBattleThresholdDefenders.Value, "0"))
                        End If
                    End If
                End If

                ' The third step counts from the line left by the second, so all three lead charge
                ' skip counts together set where the attackers' values are written.
                If Tweaks.Reinforcements.StandardBattleSkipCount_3 >= 0 Then
                    line = SkipLinesWrite(fileTemplate, fileInput, line, Tweaks.Reinforcements.StandardBattleSkipCount_3)
                    If panReinforcements.numStandardBattleThresholdAttackers.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.StandardBattleThresholdAttackersField,
                                            Format(panReinforcements.numStandardBattleThresholdAttackers.Value, "0"))
                    End If
                    If panReinforcements.numStandardBattleWavesAttackers.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.StandardBattleWavesAttackersField,
                                            Format(panReinforcements.numStandardBattleWavesAttackers.Value, "0"))
                    End If
                End If

            ElseIf InStr(line, "mst_village_raid ") > 0 Then
                ' The village raid uses the same defenders-then-attackers chain as the siege
                ' templates.
                If Tweaks.Reinforcements.VillageRaidSkipCount_1 >= 0 Then
                    line = SkipLinesWrite(fileTemplate, fileInput, line, Tweaks.Reinforcements.VillageRaidSkipCount_1)
                    If panReinforcements.numVillageRaidThresholdDefenders.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.VillageRaidThresholdDefendersField,
                                            Format(panReinforcements.numVillageRaidThresholdDefenders.Value, "0"))
                    End If
                    If panReinforcements.numVillageRaidWavesDefenders.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.VillageRaidWavesDefendersField,
                                            Format(panReinforcements.numVillageRaidWavesDefenders.Value, "0"))
                    End If
                End If
                If Tweaks.Reinforcements.VillageRaidSkipCount_2 >= 0 Then
                    line = SkipLinesWrite(fileTemplate, fileInput, line, Tweaks.Reinforcements.VillageRaidSkipCount_2)
                    If panReinforcements.numVillageRaidThresholdAttackers.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.VillageRaidThresholdAttackersField,
                                            Format(panReinforcements.numVillageRaidThresholdAttackers.Value, "0"))
                    End If
                    If panReinforcements.numVillageRaidWavesAttackers.Enabled Then
                        line = UpdateFields(line, Tweaks.Reinforcements.VillageRaidWavesAttackersField,
                                            Format(panReinforcements.numVillageRaidWavesAttackers.Value, "0"))
                    End If
                End If

            End If
            ' Writes the edited line, or the unchanged line read; Nothing at end of file is not
            ' written.
            If line IsNot Nothing Then fileInput.WriteLine(line)
        End While
        Finally
        ' The reader is closed before the writer; closing the writer flushes its buffered output
        ' to the temp file.
        fileTemplate.Close()
        fileInput.Close()
        End Try
    End Sub

End Class
End Namespace
