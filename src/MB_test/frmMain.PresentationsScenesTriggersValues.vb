' Reads the presentations, scenes and triggers text files from the folder in modulePath and copies
' numbers from certain records into Tweaks. It also switches the matching numeric controls on the
' frmMain panels on or off. Each routine scans its file line by line and finds a record by a
' case-sensitive marker substring. It then converts one field of that record to an integer and
' compares it with the expected constant in EFCs. Only when they agree does it read the record's
' other fields into Tweaks. Each routine writes a different panel and Tweaks group, so in this
' code none of them reads another's results.
Imports System.IO
Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


#Region "routines to read and parse text files"
    ''' <summary>
    ''' Loads the tax inefficiency settings from the budget report presentation and checks the
    ''' kingdom naming presentation. A budget report whose value does not match leaves its controls
    ''' and Tweaks values untouched rather than disabling them, unlike the scene and trigger
    ''' routines.
    ''' </summary>
    Public Sub GetPRESENTATIONSValues()
        ' presentations ################################################
        Dim s As StreamReader = File.OpenText(modulePath & "\presentations.txt")
        Try
        Dim sLine As String
        Dim iPRESENTATION As Integer
        ' This line is replaced by the read at the top of the loop before anything tests it, so
        ' the file's first line is never matched against a marker.
        sLine = s.ReadLine()
        While Not sLine Is Nothing
            ' If a marker appears on more than one line, every match runs its branch again and the
            ' last one decides the values.
            sLine = s.ReadLine()
            ' CompareMethod.Binary makes the match case-sensitive. At end of file sLine is Nothing
            ' here; InStr returns 0 for a Nothing string, so no branch runs and the While test
            ' then ends the loop.
            If InStr(sLine, "prsnt_budget_report ", CompareMethod.Binary) > 0 Then
                ' The value and the tax fields are read from the line SkipLines returns rather
                ' than from the marker line, and sLine holds that line for all the reads below.
                sLine = SkipLines(s, 0)
                ' The field at position maxFields is the one checked against the expected
                ' constant. A field that is not a valid integer makes Convert.ToInt32 throw, which
                ' abandons the rest of the file, although Finally still closes the reader.
                iPRESENTATION = Convert.ToInt32(DefineFields(sLine, maxFields))
                If iPRESENTATION = EFCs.Presentations.prsnt_budget_report Then
                    panTaxInefficiency.numCentersRequiredAverage.Enabled = True
                    panTaxInefficiency.numCentersRequiredGood.Enabled = True
                    panTaxInefficiency.numCentersRequiredPoor.Enabled = True
                    panTaxInefficiency.numMaxInefficiency.Enabled = True
                    panTaxInefficiency.numPercentInefficiencyAverage.Enabled = True
                    panTaxInefficiency.numPercentInefficiencyGood.Enabled = True
                    panTaxInefficiency.numPercentInefficiencyPoor.Enabled = True
                    ' Every setting comes from the same line at the position stored in its
                    ' matching Field member, so a different file layout only needs those positions
                    ' changed.
                    Tweaks.TaxInefficiency.CentersRequiredAverage = DefineFields(sLine, Tweaks.TaxInefficiency.CentersRequiredAverageField)
                    Tweaks.TaxInefficiency.CentersRequiredGood = DefineFields(sLine, Tweaks.TaxInefficiency.CentersRequiredGoodField)
                    Tweaks.TaxInefficiency.CentersRequiredPoor = DefineFields(sLine, Tweaks.TaxInefficiency.CentersRequiredPoorField)
                    Tweaks.TaxInefficiency.MaxInefficiency = DefineFields(sLine, Tweaks.TaxInefficiency.MaxInefficiencyField)
                    Tweaks.TaxInefficiency.PercentInefficiencyAverage = DefineFields(sLine, Tweaks.TaxInefficiency.PercentInefficiencyAverageField)
                    Tweaks.TaxInefficiency.PercentInefficiencyGood = DefineFields(sLine, Tweaks.TaxInefficiency.PercentInefficiencyGoodField)
                    Tweaks.TaxInefficiency.PercentInefficiencyPoor = DefineFields(sLine, Tweaks.TaxInefficiency.PercentInefficiencyPoorField)
                End If
            ElseIf InStr(sLine, "prsnt_name_kingdom ", CompareMethod.Binary) > 0 Then
                ' Same pattern, but SkipLines is called with 1 instead of 0 before the value is
                ' read.
                sLine = SkipLines(s, 1)
                iPRESENTATION = Convert.ToInt32(DefineFields(sLine, maxFields))
                ' Only the mismatch case is handled: okToChangePlayerKingdomColor is cleared, and
                ' a matching value leaves the flag with whatever value it already had.
                If Not iPRESENTATION = EFCs.Presentations.prsnt_name_kingdom Then
                    okToChangePlayerKingdomColor = False
                End If
            End If
        End While
        Finally
        ' Runs on every exit after the open succeeds, including a failed conversion, so the file
        ' handle is released.
        s.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Loads the battle map size for eight random battle scenes. Each scene record that is found
    ''' switches its control on when its value matches the expected scene constant and off when it
    ''' does not. A record that disagrees therefore disables the setting instead of loading fields
    ''' from it.
    ''' </summary>
    Public Sub GetSCENESValues()
        ' scenes ################################################
        Dim s As StreamReader = File.OpenText(modulePath & "\scenes.txt")
        Try
        Dim sLine As String
        Dim iSCENE As Integer
        sLine = s.ReadLine()
        While Not sLine Is Nothing
            sLine = s.ReadLine()
            ' The trailing space keeps this branch apart from the longer name. On a line holding
            ' scn_random_scene_steppe_forest, the character after steppe is an underscore, so the
            ' line falls through to the steppe forest branch below. Plain, snow and desert work
            ' the same way against their forest variants.
            If InStr(sLine, "scn_random_scene_steppe ", CompareMethod.Binary) > 0 Then
                ' Unlike the presentations, the scene value and its size come from the marker line
                ' itself, with no SkipLines call.
                iSCENE = Convert.ToInt32(DefineFields(sLine, maxFields))
                If iSCENE = EFCs.Scenes.scn_random_scene_steppe Then
                    panBattleMapSize.numSteppe.Enabled = True
                    Tweaks.BattleMapSize.Steppe = DefineFields(sLine, Tweaks.BattleMapSize.SteppeField)
                Else
                    ' Only the control is disabled; Tweaks.BattleMapSize.Steppe keeps whatever
                    ' value it held before.
                    panBattleMapSize.numSteppe.Enabled = False
                End If
            ElseIf InStr(sLine, "scn_random_scene_plain ", CompareMethod.Binary) > 0 Then
                iSCENE = Convert.ToInt32(DefineFields(sLine, maxFields))
                If iSCENE = EFCs.Scenes.scn_random_scene_plain Then
                    panBattleMapSize.numPlain.Enabled = True
                    Tweaks.BattleMapSize.Plain = DefineFields(sLine, Tweaks.BattleMapSize.PlainField)
                Else
                    panBattleMapSize.numPlain.Enabled = False
                End If
            ElseIf InStr(sLine, "scn_random_scene_snow ", CompareMethod.Binary) > 0 Then
                iSCENE = Convert.ToInt32(DefineFields(sLine, maxFields))
                If iSCENE = EFCs.Scenes.scn_random_scene_snow Then
                    panBattleMapSize.numSnow.Enabled = True
                    Tweaks.BattleMapSize.Snow = DefineFields(sLine, Tweaks.BattleMapSize.SnowField)
                Else
                    panBattleMapSize.numSnow.Enabled = False
                End If
            ElseIf InStr(sLine, "scn_random_scene_desert ", CompareMethod.Binary) > 0 Then
                iSCENE = Convert.ToInt32(DefineFields(sLine, maxFields))
                If iSCENE = EFCs.Scenes.scn_random_scene_desert Then
                    panBattleMapSize.numDesert.Enabled = True
                    Tweaks.BattleMapSize.Desert = DefineFields(sLine, Tweaks.BattleMapSize.DesertField)
                Else
                    panBattleMapSize.numDesert.Enabled = False
                End If
            ElseIf InStr(sLine, "scn_random_scene_steppe_forest ", CompareMethod.Binary) > 0 Then
                iSCENE = Convert.ToInt32(DefineFields(sLine, maxFields))
                If iSCENE = EFCs.Scenes.scn_random_scene_steppe_forest Then
                    panBattleMapSize.numSteppeForest.Enabled = True
                    Tweaks.BattleMapSize.SteppeForest = DefineFields(sLine, Tweaks.BattleMapSize.SteppeForestField)
                Else
                    panBattleMapSize.numSteppeForest.Enabled = False
                End If
            ElseIf InStr(sLine, "scn_random_scene_plain_forest ", CompareMethod.Binary) > 0 Then
                iSCENE = Convert.ToInt32(DefineFields(sLine, maxFields))
                If iSCENE = EFCs.Scenes.scn_random_scene_plain_forest Then
                    panBattleMapSize.numPlainForest.Enabled = True
                    Tweaks.BattleMapSize.PlainForest = DefineFields(sLine, Tweaks.BattleMapSize.PlainForestField)
                Else
                    panBattleMapSize.numPlainForest.Enabled = False
                End If
            ElseIf InStr(sLine, "scn_random_scene_snow_forest ", CompareMethod.Binary) > 0 Then
                iSCENE = Convert.ToInt32(DefineFields(sLine, maxFields))
                If iSCENE = EFCs.Scenes.scn_random_scene_snow_forest Then
                    panBattleMapSize.numSnowForest.Enabled = True
                    Tweaks.BattleMapSize.SnowForest = DefineFields(sLine, Tweaks.BattleMapSize.SnowForestField)
                Else
                    panBattleMapSize.numSnowForest.Enabled = False
                End If
            ElseIf InStr(sLine, "scn_random_scene_desert_forest ", CompareMethod.Binary) > 0 Then
                iSCENE = Convert.ToInt32(DefineFields(sLine, maxFields))
                If iSCENE = EFCs.Scenes.scn_random_scene_desert_forest Then
                    panBattleMapSize.numDesertForest.Enabled = True
                    Tweaks.BattleMapSize.DesertForest = DefineFields(sLine, Tweaks.BattleMapSize.DesertForestField)
                Else
                    panBattleMapSize.numDesertForest.Enabled = False
                End If
            End If
        End While
        Finally
        s.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the merchant threshold, minimum and maximum for goods, armor, weapons and horses from
    ''' their trigger records. Each group of three controls is switched on or off together,
    ''' depending on whether the record's value matches the expected trigger constant.
    ''' </summary>
    Public Sub GetTRIGGERSValues()
        ' triggers #####################################################
        Dim s As StreamReader = File.OpenText(modulePath & "\triggers.txt")
        Try
        Dim sLine As String
        Dim iTRIGGER As Integer
        sLine = s.ReadLine()
        While Not sLine Is Nothing
            sLine = s.ReadLine()
            ' The markers come from LineIDs.Triggers instead of literals, and the ElseIf order
            ' means the first marker found in a line wins.
            If InStr(sLine, LineIDs.Triggers.MerchantGoods, CompareMethod.Binary) > 0 Then
                iTRIGGER = Convert.ToInt32(DefineFields(sLine, maxFields))
                ' Example: if the field at maxFields converts to EFCs.Triggers.Goods, three values
                ' are read from GoodsThresholdField, GoodsMinField and GoodsMaxField of this same
                ' line. Any other number disables all three controls and leaves the earlier
                ' Tweaks.Merchants values in place.
                If iTRIGGER = EFCs.Triggers.Goods Then
                    panMerchants.numGoodsThreshold.Enabled = True
                    panMerchants.numGoodsMin.Enabled = True
                    panMerchants.numGoodsMax.Enabled = True
                    Tweaks.Merchants.GoodsThreshold = DefineFields(sLine, Tweaks.Merchants.GoodsThresholdField)
                    Tweaks.Merchants.GoodsMin = DefineFields(sLine, Tweaks.Merchants.GoodsMinField)
                    Tweaks.Merchants.GoodsMax = DefineFields(sLine, Tweaks.Merchants.GoodsMaxField)
                Else
                    panMerchants.numGoodsThreshold.Enabled = False
                    panMerchants.numGoodsMin.Enabled = False
                    panMerchants.numGoodsMax.Enabled = False
                End If
            ElseIf InStr(sLine, LineIDs.Triggers.MerchantArmor, CompareMethod.Binary) > 0 Then
                iTRIGGER = Convert.ToInt32(DefineFields(sLine, maxFields))
                If iTRIGGER = EFCs.Triggers.Armor Then
                    panMerchants.numArmorThreshold.Enabled = True
                    panMerchants.numArmorMin.Enabled = True
                    panMerchants.numArmorMax.Enabled = True
                    Tweaks.Merchants.ArmorThreshold = DefineFields(sLine, Tweaks.Merchants.ArmorThresholdField)
                    Tweaks.Merchants.ArmorMin = DefineFields(sLine, Tweaks.Merchants.ArmorMinField)
                    Tweaks.Merchants.ArmorMax = DefineFields(sLine, Tweaks.Merchants.ArmorMaxField)
                Else
                    panMerchants.numArmorThreshold.Enabled = False
                    panMerchants.numArmorMin.Enabled = False
                    panMerchants.numArmorMax.Enabled = False
                End If
            ElseIf InStr(sLine, LineIDs.Triggers.MerchantWeapons, CompareMethod.Binary) > 0 Then
                iTRIGGER = Convert.ToInt32(DefineFields(sLine, maxFields))
                If iTRIGGER = EFCs.Triggers.Weapons Then
                    panMerchants.numWeaponsThreshold.Enabled = True
                    panMerchants.numWeaponsMin.Enabled = True
                    panMerchants.numWeaponsMax.Enabled = True
                    Tweaks.Merchants.WeaponsThreshold = DefineFields(sLine, Tweaks.Merchants.WeaponsThresholdField)
                    Tweaks.Merchants.WeaponsMin = DefineFields(sLine, Tweaks.Merchants.WeaponsMinField)
                    Tweaks.Merchants.WeaponsMax = DefineFields(sLine, Tweaks.Merchants.WeaponsMaxField)
                Else
                    panMerchants.numWeaponsThreshold.Enabled = False
                    panMerchants.numWeaponsMin.Enabled = False
                    panMerchants.numWeaponsMax.Enabled = False
                End If
            ElseIf InStr(sLine, LineIDs.Triggers.MerchantHorses, CompareMethod.Binary) > 0 Then
                iTRIGGER = Convert.ToInt32(DefineFields(sLine, maxFields))
                If iTRIGGER = EFCs.Triggers.Horse Then
                    panMerchants.numHorseThreshold.Enabled = True
                    panMerchants.numHorseMin.Enabled = True
                    panMerchants.numHorseMax.Enabled = True
                    Tweaks.Merchants.HorseThreshold = DefineFields(sLine, Tweaks.Merchants.HorseThresholdField)
                    Tweaks.Merchants.HorseMin = DefineFields(sLine, Tweaks.Merchants.HorseMinField)
                    Tweaks.Merchants.HorseMax = DefineFields(sLine, Tweaks.Merchants.HorseMaxField)
                Else
                    panMerchants.numHorseThreshold.Enabled = False
                    panMerchants.numHorseMin.Enabled = False
                    panMerchants.numHorseMax.Enabled = False
                End If
            End If
        End While
        Finally
        ' If a conversion throws partway through the file, the reader is still closed here, and
        ' the merchant groups on later lines keep the enabled state and values they had before
        ' this call.
        s.Close()
        End Try
    End Sub
#End Region
End Class
End Namespace
