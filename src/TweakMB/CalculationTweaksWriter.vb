' Turns the display values the user edits back into the raw numbers a module file stores,
' reversing the conversions CalculationTweaks applies when loading. MasterCalculationTweaks stores
' the TweakLibrarySpecial and TweakWriter in fields, runs every conversion step in a fixed
' sequence against that writer, and returns the same writer so the caller can continue with it.
' Each step finds its tweaks through DatabaseTest and asks the writer for the edited value with
' GetNewValue. Only when that value is non-empty and differs from OriginalValueControl does it
' queue the computed module values through AddValueToModuleText. Steps that rewrite both halves of
' a ratio fix one of them at 1000.
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.VisualBasic.CompilerServices

Namespace TweakMB
Public Class CalculationTweaksWriter
    ''' <summary>
    ''' Read only by ProcessAIPartySizeLevelModifier, for the amount added back to the level
    ''' modifier.
    ''' </summary>
    Dim _specialData As TweakLibrarySpecial
    ''' <summary>
    ''' Shared by every step, so all queued values build up on this one writer, which
    ''' MasterCalculationTweaks returns.
    ''' </summary>
    Dim _writer As TweakWriter

    Public Function MasterCalculationTweaks(specialData As TweakLibrarySpecial, writer As TweakWriter) As TweakWriter
        ' Needed for values in settings_options where the original game value is stored
        _specialData = specialData
        _writer = writer

        ' No two steps share a tweak name, so each step's writes are independent of the others.
        ProcessOffByOneTweak("AssigningFiefs_MaxChange")
        ProcessOffByOneTweak("BanditInfest_FarmersMax")
        ProcessOffByOneTweak("Misc_MercenariesAvailableMax")
        ProcessOffByOneTweak("TournamentFrequency_MaxDays")

        ProcessAIPartySizeLevelModifier()

        ProcessAssigningFiefsRenownPerCenterStep2()
        ProcessAssigningFiefsRenownPerCenterStep3()
        ProcessBanditInfestationAmounts()
        ProcessImprovementsEngineerEffect()
        ProcessWatchTowerAdditionalLootingTime()
        ProcessBookReadTime()
        ProcessProsperityLossUnderSiegeChance()

        ProcessTroopWages("TroopWages_MercenaryMultiplier", "TroopWages_MercenaryDivider")
        ProcessTroopWages("TroopWages_MountedMuliplier", "TroopWages_MountedDivider")

        ProcessMaxPossibleRenown()

        Return _writer
    End Function

    Private Sub ProcessOffByOneTweak(tweakName As String)
        ' Several tweaks show the actual value, but actually have a default of +1

        Dim tweak As SingleTweak = DatabaseTest.FindTweakByName(tweakName)
        If tweak IsNot Nothing Then
            If tweak.OriginalValue <> "" Then
                ' An empty result from GetNewValue means there is nothing to write. The check
                ' against OriginalValueControl compares strings, so "4" and "4.0" count as
                ' different. Shown 4 edited to 7 writes 8, restoring the +1 that CalculationTweaks
                ' removed.
                Dim newValue As String = _writer.GetNewValue(tweak)
                If newValue <> "" Then
                    If newValue <> tweak.OriginalValueControl Then
                        _writer.AddValueToModuleText(tweak, CStr(CDbl(newValue) + 1))
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub ProcessAIPartySizeLevelModifier()
        ' AIPartySize_LevelModifier needs to be divided by AIPartySize_LevelModifierToSubtract

        Dim tweakLevelModifier As SingleTweak = DatabaseTest.FindTweakByName("AIPartySize_LevelModifier")
        If tweakLevelModifier IsNot Nothing Then
            If tweakLevelModifier.OriginalValue <> "" Then
                Dim subtractRow As DataRow = _specialData.SpecialTable.Rows.Find("AIPartySize_LevelModifierToSubtract")
                If subtractRow IsNot Nothing Then
                    Dim newLevelModifier As String = _writer.GetNewValue(tweakLevelModifier)
                    If newLevelModifier <> "" Then
                        If newLevelModifier <> tweakLevelModifier.OriginalValueControl Then
                            Dim subtractValue As Integer = CInt(subtractRow(_specialData.SpecialValueColumn))
                            ' Reverses the load-time subtraction, so an edited 9 with a stored
                            ' subtraction of 3 writes 12. Without the special table row, the edit
                            ' is not written.
                            _writer.AddValueToModuleText(tweakLevelModifier, CStr(CDbl(newLevelModifier) + subtractValue))
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ProcessAssigningFiefsRenownPerCenterStep2()
        ' Limited to nicer numbers and fractions
        Dim multiplier As SingleTweak = DatabaseTest.FindTweakByName("AwardingFiefs_Step2RenownPerCenterPointMultiplier")
        Dim divider As SingleTweak = DatabaseTest.FindTweakByName("AwardingFiefs_Step2RenownPerCenterPointDivider")

        If multiplier IsNot Nothing And divider IsNot Nothing Then
            If multiplier.OriginalValue <> "" And divider.OriginalValue <> "" Then
                Dim newPercent As String = _writer.GetNewValue(multiplier)
                If newPercent <> "" Then
                    If newPercent <> multiplier.OriginalValueControl Then
                        Dim Base As Integer = 1000
                        ' Step 2 is displayed as divider/multiplier*100, so the divider is fixed
                        ' at 1000 and newDivider is solved for and written to the multiplier. For
                        ' example, 250 percent gives CInt(1000 / 2.5) = 400.
                        Dim newDivider As Integer = CInt(Base / (CDbl(newPercent) / 100))

                        _writer.AddValueToModuleText(multiplier, CStr(newDivider))
                        _writer.AddValueToModuleText(divider, CStr(Base))
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ProcessAssigningFiefsRenownPerCenterStep3()
        ' Limited to nicer numbers and fractions
        Dim multiplier As SingleTweak = DatabaseTest.FindTweakByName("AwardingFiefs_Step3RenownPerCenterPointMultiplier")
        Dim divider As SingleTweak = DatabaseTest.FindTweakByName("AwardingFiefs_Step3RenownPerCenterPointDivider")

        If multiplier IsNot Nothing And divider IsNot Nothing Then
            If multiplier.OriginalValue <> "" And divider.OriginalValue <> "" Then
                Dim newPercent As String = _writer.GetNewValue(multiplier)
                If newPercent <> "" Then
                    If newPercent <> multiplier.OriginalValueControl Then
                        Dim Base As Integer = 1000
                        ' Step 3 is displayed as multiplier/divider*100, so here the multiplier is
                        ' fixed at 1000 and the divider is solved for. 200 percent gives 500, and
                        ' 150 gives CInt(666.67) = 667.
                        Dim newDivider As Integer = CInt(Base / (CDbl(newPercent) / 100))

                        _writer.AddValueToModuleText(multiplier, CStr(Base))
                        _writer.AddValueToModuleText(divider, CStr(newDivider))
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ProcessBanditInfestationAmounts()
        ' Limited to nicer fractions
        Dim multiplier As SingleTweak = DatabaseTest.FindTweakByName("BanditInfest_BanditsMultiplier")
        Dim divider As SingleTweak = DatabaseTest.FindTweakByName("BanditInfest_BanditsDivider")

        If multiplier IsNot Nothing And divider IsNot Nothing Then
            If multiplier.OriginalValue <> "" And divider.OriginalValue <> "" Then
                Dim newDecimal As String = _writer.GetNewValue(multiplier)
                If newDecimal <> "" Then
                    If newDecimal <> multiplier.OriginalValueControl Then
                        Dim Base As Integer = 1000
                        ' The edited value is a plain fraction, not a percent, so 0.75 is written
                        ' as multiplier 750 over divider 1000.
                        Dim newMultiplier As Integer = CInt(Base * CDbl(newDecimal))

                        _writer.AddValueToModuleText(multiplier, CStr(newMultiplier))
                        _writer.AddValueToModuleText(divider, CStr(Base))
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ProcessImprovementsEngineerEffect()
        ' Only whole percents
        Dim multiplier As SingleTweak = DatabaseTest.FindTweakByName("Improvements_EngiNumToSubtractFrom")
        Dim divider As SingleTweak = DatabaseTest.FindTweakByName("Improvements_EngiNumDivider")

        If multiplier IsNot Nothing And divider IsNot Nothing Then
            If multiplier.OriginalValue <> "" And divider.OriginalValue <> "" Then
                Dim newPercent As String = _writer.GetNewValue(multiplier)
                If newPercent <> "" Then
                    If newPercent <> multiplier.OriginalValueControl Then
                        ' The number written comes from the village improvements panel's
                        ' CalculateNumberToSubtractFrom, not from newPercent, and the divider
                        ' tweak is not rewritten here.
                        Dim numToSubFrom As Integer = frmMain.panVillageImprovements.CalculateNumberToSubtractFrom()
                        _writer.AddValueToModuleText(multiplier, CStr(numToSubFrom))

                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ProcessWatchTowerAdditionalLootingTime()
        ' Reversed percentage
        Dim multiplier As SingleTweak = DatabaseTest.FindTweakByName("Improvements_WatchTowerAdditionalLootingTimeMultiplier")
        Dim divider As SingleTweak = DatabaseTest.FindTweakByName("Improvements_WatchTowerAdditionalLootingTimeDivider")

        If multiplier IsNot Nothing And divider IsNot Nothing Then
            If multiplier.OriginalValue <> "" And divider.OriginalValue <> "" Then
                Dim newPercent As String = _writer.GetNewValue(multiplier)
                If newPercent <> "" Then
                    If newPercent <> multiplier.OriginalValueControl Then
                        Dim Base As Integer = 1000
                        ' Inverts the divider/multiplier*100 display with the divider fixed at
                        ' 1000, so 50 percent writes a multiplier of CInt(1000 / 0.5) = 2000.
                        Dim newMultiplier As Integer = CInt(Base / (CDbl(newPercent) / 100))

                        _writer.AddValueToModuleText(multiplier, CStr(newMultiplier))
                        _writer.AddValueToModuleText(divider, CStr(Base))
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ProcessBookReadTime()
        Dim hrsPerDay As SingleTweak = DatabaseTest.FindTweakByName("Misc_HoursToReadBookProgressPerHour")
        Dim hrsTotal As SingleTweak = DatabaseTest.FindTweakByName("Misc_HoursToReadBookTotalProgressRequired")

        If hrsPerDay IsNot Nothing And hrsTotal IsNot Nothing Then
            If hrsPerDay.OriginalValue <> "" And hrsTotal.OriginalValue <> "" Then
                Dim newDays As String = _writer.GetNewValue(hrsPerDay)
                If newDays <> "" Then
                    If newDays <> hrsPerDay.OriginalValueControl Then
                        Dim totalHours As Integer = CInt(hrsTotal.OriginalValue)
                        ' Only the per-day tweak is rewritten and the total keeps its original
                        ' value, so per-day hours are the total divided by the edited days: 20
                        ' over 5 days writes 4.
                        Dim hoursPerDay As Integer = CInt(totalHours / CDbl(newDays))

                        _writer.AddValueToModuleText(hrsPerDay, CStr(hoursPerDay))

                    End If
                End If
            End If

        End If
    End Sub

    Private Sub ProcessProsperityLossUnderSiegeChance()
        ' Reversed percentage
        Dim multiplier As SingleTweak = DatabaseTest.FindTweakByName("Prosperity_LossUnderSiegeChance")
        If multiplier IsNot Nothing Then
            If multiplier.OriginalValue <> "" Then
                Dim newDays As String = _writer.GetNewValue(multiplier)
                If newDays <> "" Then
                    ' AndAlso skips the division when the edited value is 0, leaving the stored
                    ' value as it was; otherwise an edited 25 writes CInt(100 / 25) = 4.
                    If newDays <> multiplier.OriginalValueControl AndAlso CDbl(newDays) <> 0 Then
                        Dim fraction As Integer = CInt(100 / CDbl(newDays))
                        _writer.AddValueToModuleText(multiplier, CStr(fraction))
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ProcessTroopWages(multiplierTweakName As String, dividerTweakName As String)
        ' Limited to nicer numbers and fractions
        Dim multiplier As SingleTweak = DatabaseTest.FindTweakByName(multiplierTweakName)
        Dim divider As SingleTweak = DatabaseTest.FindTweakByName(dividerTweakName)

        If multiplier IsNot Nothing And divider IsNot Nothing Then
            If multiplier.OriginalValue <> "" And divider.OriginalValue <> "" Then
                Dim newPercent As String = _writer.GetNewValue(multiplier)
                If newPercent <> "" Then
                    If newPercent <> multiplier.OriginalValueControl Then
                        Dim Base As Integer = 1000
                        ' Same layout as step 3: the multiplier is fixed at 1000 and the divider
                        ' is solved for, so 150 percent writes 1000 over 667.
                        Dim newDivider As Integer = CInt(Base / (CDbl(newPercent) / 100))

                        _writer.AddValueToModuleText(multiplier, CStr(Base))
                        _writer.AddValueToModuleText(divider, CStr(newDivider))
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub ProcessMaxPossibleRenown()
        ' Calculate renown from sqrt unless the value doesn't have one (old mods)

        Dim renown As SingleTweak = DatabaseTest.FindTweakByName("BattleMisc_MaxPossibleRenown")
        If renown IsNot Nothing Then
            If renown.OriginalValue <> "" Then
                Dim newSqrt As String = _writer.GetNewValue(renown)
                If newSqrt <> "" Then
                    If newSqrt <> renown.OriginalValueControl Then
                        ' Squares the edited value back into stored form: 40 writes 1600, and a
                        ' fractional 38.5 writes CInt(1482.25) = 1482.
                        Dim renownValue As Integer = CInt(CDbl(newSqrt) * CDbl(newSqrt))
                        _writer.AddValueToModuleText(renown, CStr(renownValue))
                    End If
                End If
            End If
        End If

    End Sub
End Class
End Namespace
