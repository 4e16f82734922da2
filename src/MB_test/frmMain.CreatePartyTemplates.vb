' Copies party_templates.txt line by line into party_templatesTEMP.txt in the same modulePath
' folder, rewriting the minimum and maximum party size fields on the bandit template lines with
' values from the bandit party size panel. Each template is found by its id plus a trailing space,
' and each field is changed through UpdateFields only when its panel control is enabled. Lines
' matching no id are copied unchanged. The reader and writer are closed in a Finally block, so
' both files are released even if reading or an update throws.
Imports System.IO

Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub CreatePARTY_TEMPLATES()
        Dim aLine As String
        Dim sr As StreamReader = File.OpenText(modulePath & "\party_templates.txt")
        ' Opening the writer this way creates the temporary file or overwrites one left from an
        ' earlier run.
        Dim popSR As New StreamWriter(modulePath & "\party_templatesTEMP.txt")
        Try

        ' The first line is copied before the loop and never checked against the template ids; on
        ' an empty file aLine is Nothing, only a line break is written, and the loop body never
        ' runs.
        aLine = sr.ReadLine
        popSR.WriteLine(aLine)

        Do Until aLine Is Nothing

            ' Reading at the top of the loop means the final read returns Nothing; InStr then
            ' gives 0 for every id, so no branch matches.
            aLine = sr.ReadLine

            ' The trailing space stops an id from matching a longer id that starts with the same
            ' text, and the ElseIf chain applies at most one template's changes to a line.
            If InStr(aLine, "pt_looters ") > 0 Then ' Looters Troops

                ' A disabled control leaves that field as it is in the file; Format with "0"
                ' writes a whole number, so a value of 12.6 becomes "13".
                If panPartySizeBandits.numLootersMin.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.LootersMinField,
                                         Format(panPartySizeBandits.numLootersMin.Value, "0"))
                End If
                ' Max is applied to the line already holding the new min, so both changes end up
                ' on the same written line.
                If panPartySizeBandits.numLootersMax.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.LootersMaxField,
                                         Format(panPartySizeBandits.numLootersMax.Value, "0"))
                End If

            ElseIf InStr(aLine, "pt_manhunters ") > 0 Then 'Manhunter Troops

                If panPartySizeBandits.numManhuntersMin.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.ManhuntersMinField,
                                         Format(panPartySizeBandits.numManhuntersMin.Value, "0"))
                End If
                If panPartySizeBandits.numManhuntersMax.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.ManhuntersMaxField,
                                         Format(panPartySizeBandits.numManhuntersMax.Value, "0"))
                End If

            ElseIf InStr(aLine, "pt_steppe_bandits ") > 0 Then 'Steppe Bandits Troops

                If panPartySizeBandits.numSteppeBanditsMin.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.SteppeBanditsMinField,
                                         Format(panPartySizeBandits.numSteppeBanditsMin.Value, "0"))
                End If
                If panPartySizeBandits.numSteppeBanditsMax.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.SteppeBanditsMaxField,
                                         Format(panPartySizeBandits.numSteppeBanditsMax.Value, "0"))
                End If

            ElseIf InStr(aLine, "pt_forest_bandits ") > 0 Then 'Forest Bandits Troops

                If panPartySizeBandits.numForestBanditsMin.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.ForestBanditsMinField,
                                         Format(panPartySizeBandits.numForestBanditsMin.Value, "0"))
                End If
                If panPartySizeBandits.numForestBanditsMax.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.ForestBanditsMaxField,
                                         Format(panPartySizeBandits.numForestBanditsMax.Value, "0"))
                End If

            ElseIf InStr(aLine, "pt_mountain_bandits ") > 0 Then ' Mountain Bandits Troops

                If panPartySizeBandits.numMountainBanditsMin.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.MountainBanditsMinField,
                                         Format(panPartySizeBandits.numMountainBanditsMin.Value, "0"))
                End If
                If panPartySizeBandits.numMountainBanditsMax.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.MountainBanditsMaxField,
                                         Format(panPartySizeBandits.numMountainBanditsMax.Value, "0"))
                End If

            ElseIf InStr(aLine, "pt_sea_raiders ") > 0 Then ' Sea Raiders Troops

                If panPartySizeBandits.numSeaRaidersMin.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.SeaRaidersBanditsMinField,
                                         Format(panPartySizeBandits.numSeaRaidersMin.Value, "0"))
                End If
                If panPartySizeBandits.numSeaRaidersMax.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.SeaRaidersBanditsMaxField,
                                         Format(panPartySizeBandits.numSeaRaidersMax.Value, "0"))
                End If

            ElseIf InStr(aLine, "pt_taiga_bandits ") > 0 Then ' Taiga Bandits Troops

                ' The taiga template line is driven by the Tundra controls and Tundra field
                ' settings.
                If panPartySizeBandits.numTundraBanditsMin.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.TundraBanditsMinField,
                                         Format(panPartySizeBandits.numTundraBanditsMin.Value, "0"))
                End If
                If panPartySizeBandits.numTundraBanditsMax.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.TundraBanditsMaxField,
                                         Format(panPartySizeBandits.numTundraBanditsMax.Value, "0"))
                End If

            ElseIf InStr(aLine, "pt_desert_bandits ") > 0 Then ' Desert Bandits Troops

                If panPartySizeBandits.numDesertBanditsMin.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.DesertBanditsMinField,
                                         Format(panPartySizeBandits.numDesertBanditsMin.Value, "0"))
                End If
                If panPartySizeBandits.numDesertBanditsMax.Enabled = True Then
                    aLine = UpdateFields(aLine, Tweaks.BanditPartySizes.DesertBanditsMaxField,
                                         Format(panPartySizeBandits.numDesertBanditsMax.Value, "0"))
                End If

            End If

            ' The guard keeps the Nothing from the last read from being written, so no extra blank
            ' line is added at the end.
            If aLine IsNot Nothing Then popSR.WriteLine(aLine)

        Loop

        Finally
        ' Reached whether the loop ends normally or an exception escapes, so neither file stays
        ' open.
        sr.Close()
        popSR.Close()
        End Try

    End Sub

End Class
End Namespace
