' Reads the module's party_templates.txt line by line and picks out the lines for eight bandit
' party templates. For each one, it first checks that the id stored in the line matches the
' expected enum value. On a match, it enables the matching minimum and maximum controls on
' panPartySizeBandits and loads the Tweaks.BanditPartySizes values from their set field positions.
' On a mismatch, it disables those controls. DefineFields pulls one field out of a line, and the
' field at maxFields holds the id; the taiga and desert templates are loaded only when
' warbandModule is set.
Imports System.IO

Namespace MB_test
Partial Public Class frmMain
    Inherits Form

#Region "Externalised for easy maintenance"
#Region "Party Sizes"
    Public Sub GetPARTY_TEMPLATESValues()
        Dim tmp As Integer
        ' The file is opened before the Try, so if opening throws there is nothing to close; the
        ' Finally only guards the reading.
        Dim sFile As StreamReader = File.OpenText(modulePath & "\party_templates.txt")
        Dim str As String
        Dim id As Integer

        Try
        ' This first line is read and dropped, because the loop reads again before any test, so
        ' the file's first line is never matched. At the end of the file ReadLine returns Nothing,
        ' InStr on Nothing gives 0, so no branch runs, and the While test then stops the loop.
        str = sFile.ReadLine
        While Not str Is Nothing
            str = sFile.ReadLine
            ' The trailing space in each search text stops a longer name that only starts with the
            ' same text from matching. Only the first matching branch runs for a line, so the
            ' order of the ElseIf tests matters only if one line holds more than one name.
            If InStr(str, "pt_looters ") > 0 Then
                ' Convert.ToInt32 throws on a non-numeric field, and the exception leaves the
                ' loop. For example, if this field reads "3" and pt_looters is 3, the looter
                ' controls are enabled and both values are copied; if it reads "4", both controls
                ' are disabled and the stored values are left as they were.
                tmp = Convert.ToInt32(DefineFields(str, maxFields))
                id = EFCs.Party_Templates.pt_looters
                If tmp = id Then
                    panPartySizeBandits.numLootersMin.Enabled = True
                    panPartySizeBandits.numLootersMax.Enabled = True
                    ' The minimum and maximum field positions come from Tweaks.BanditPartySizes,
                    ' so the column layout of a template line is set there, not in this method.
                    Tweaks.BanditPartySizes.LootersMin = DefineFields(str, Tweaks.BanditPartySizes.LootersMinField)
                    Tweaks.BanditPartySizes.LootersMax = DefineFields(str, Tweaks.BanditPartySizes.LootersMaxField)
                Else
                    panPartySizeBandits.numLootersMin.Enabled = False
                    panPartySizeBandits.numLootersMax.Enabled = False
                End If
            ElseIf InStr(str, "pt_manhunters ") > 0 Then
                tmp = Convert.ToInt32(DefineFields(str, maxFields))
                id = EFCs.Party_Templates.pt_manhunters
                If tmp = id Then
                    panPartySizeBandits.numManhuntersMin.Enabled = True
                    panPartySizeBandits.numManhuntersMax.Enabled = True
                    Tweaks.BanditPartySizes.ManhuntersMin = DefineFields(str, Tweaks.BanditPartySizes.ManhuntersMinField)
                    Tweaks.BanditPartySizes.ManhuntersMax = DefineFields(str, Tweaks.BanditPartySizes.ManhuntersMaxField)
                Else
                    panPartySizeBandits.numManhuntersMin.Enabled = False
                    panPartySizeBandits.numManhuntersMax.Enabled = False
                End If
            ElseIf InStr(str, "pt_steppe_bandits ") > 0 Then
                tmp = Convert.ToInt32(DefineFields(str, maxFields))
                id = EFCs.Party_Templates.pt_steppe_bandits
                If tmp = id Then
                    panPartySizeBandits.numSteppeBanditsMin.Enabled = True
                    panPartySizeBandits.numSteppeBanditsMax.Enabled = True
                    Tweaks.BanditPartySizes.SteppeBanditsMin = DefineFields(str, Tweaks.BanditPartySizes.SteppeBanditsMinField)
                    Tweaks.BanditPartySizes.SteppeBanditsMax = DefineFields(str, Tweaks.BanditPartySizes.SteppeBanditsMaxField)
                Else
                    panPartySizeBandits.numSteppeBanditsMin.Enabled = False
                    panPartySizeBandits.numSteppeBanditsMax.Enabled = False
                End If
            ElseIf InStr(str, "pt_forest_bandits ") > 0 Then
                tmp = Convert.ToInt32(DefineFields(str, maxFields))
                id = EFCs.Party_Templates.pt_forest_bandits
                If tmp = id Then
                    panPartySizeBandits.numForestBanditsMin.Enabled = True
                    panPartySizeBandits.numForestBanditsMax.Enabled = True
                    Tweaks.BanditPartySizes.ForestBanditsMin = DefineFields(str, Tweaks.BanditPartySizes.ForestBanditsMinField)
                    Tweaks.BanditPartySizes.ForestBanditsMax = DefineFields(str, Tweaks.BanditPartySizes.ForestBanditsMaxField)
                Else
                    panPartySizeBandits.numForestBanditsMin.Enabled = False
                    panPartySizeBandits.numForestBanditsMax.Enabled = False
                End If
            ElseIf InStr(str, "pt_mountain_bandits ") > 0 Then
                tmp = Convert.ToInt32(DefineFields(str, maxFields))
                id = EFCs.Party_Templates.pt_mountain_bandits
                If tmp = id Then
                    panPartySizeBandits.numMountainBanditsMin.Enabled = True
                    panPartySizeBandits.numMountainBanditsMax.Enabled = True
                    Tweaks.BanditPartySizes.MountainBanditsMin = DefineFields(str, Tweaks.BanditPartySizes.MountainBanditsMinField)
                    Tweaks.BanditPartySizes.MountainBanditsMax = DefineFields(str, Tweaks.BanditPartySizes.MountainBanditsMaxField)
                Else
                    panPartySizeBandits.numMountainBanditsMin.Enabled = False
                    panPartySizeBandits.numMountainBanditsMax.Enabled = False
                End If
            ElseIf InStr(str, "pt_sea_raiders ") > 0 Then
                tmp = Convert.ToInt32(DefineFields(str, maxFields))
                id = EFCs.Party_Templates.pt_sea_raiders
                If tmp = id Then
                    panPartySizeBandits.numSeaRaidersMin.Enabled = True
                    panPartySizeBandits.numSeaRaidersMax.Enabled = True
                    Tweaks.BanditPartySizes.SeaRaidersBanditsMin = DefineFields(str, Tweaks.BanditPartySizes.SeaRaidersBanditsMinField)
                    Tweaks.BanditPartySizes.SeaRaidersBanditsMax = DefineFields(str, Tweaks.BanditPartySizes.SeaRaidersBanditsMaxField)
                Else
                    panPartySizeBandits.numSeaRaidersMin.Enabled = False
                    panPartySizeBandits.numSeaRaidersMax.Enabled = False
                End If
            ElseIf InStr(str, "pt_taiga_bandits ") > 0 Then
                tmp = Convert.ToInt32(DefineFields(str, maxFields))
                id = EFCs.Party_Templates.pt_taiga_bandits
                If tmp = id Then
                    ' When the id matches but warbandModule is false, neither branch changes these
                    ' controls. They keep whatever Enabled state they already had, and the tundra
                    ' values are not loaded.
                    If warbandModule Then
                        panPartySizeBandits.numTundraBanditsMin.Enabled = True
                        panPartySizeBandits.numTundraBanditsMax.Enabled = True
                        Tweaks.BanditPartySizes.TundraBanditsMin = DefineFields(str, Tweaks.BanditPartySizes.TundraBanditsMinField)
                        Tweaks.BanditPartySizes.TundraBanditsMax = DefineFields(str, Tweaks.BanditPartySizes.TundraBanditsMaxField)
                    End If
                Else
                    panPartySizeBandits.numTundraBanditsMin.Enabled = False
                    panPartySizeBandits.numTundraBanditsMax.Enabled = False
                End If
            ElseIf InStr(str, "pt_desert_bandits ") > 0 Then
                tmp = Convert.ToInt32(DefineFields(str, maxFields))
                id = EFCs.Party_Templates.pt_desert_bandits
                If tmp = id Then
                    ' The same rule as the taiga template applies here: a matching id in a module
                    ' that isn't Warband leaves the desert controls and values untouched.
                    If warbandModule Then
                        panPartySizeBandits.numDesertBanditsMin.Enabled = True
                        panPartySizeBandits.numDesertBanditsMax.Enabled = True
                        Tweaks.BanditPartySizes.DesertBanditsMin = DefineFields(str, Tweaks.BanditPartySizes.DesertBanditsMinField)
                        Tweaks.BanditPartySizes.DesertBanditsMax = DefineFields(str, Tweaks.BanditPartySizes.DesertBanditsMaxField)
                    End If
                Else
                    panPartySizeBandits.numDesertBanditsMin.Enabled = False
                    panPartySizeBandits.numDesertBanditsMax.Enabled = False
                End If
            End If
        End While
        Finally
        ' Closing in the Finally releases the file whether the loop ends at the end of the file or
        ' on a parse exception, which then carries on to the caller.
        sFile.Close()
        End Try
    End Sub
#End Region
#End Region

End Class
End Namespace
