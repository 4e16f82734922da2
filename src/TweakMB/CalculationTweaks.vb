' Turns raw values from a module's files into the figures the tweak controls display. For each
' named tweak it finds the SingleTweak through DatabaseTest and skips it if the tweak is missing
' or its OriginalValue is empty. Otherwise it computes a display value and passes it to
' DatabaseTest.UpdateTweakControl. MasterCalculationTweaks is the only public entry: it stores the
' TweakLibrarySpecial first, because the AI party size step reads its subtraction amount from that
' table, and then runs each conversion once. CalculationTweaksWriter applies the inverse formulas
' when values are saved.
Imports Microsoft.VisualBasic.CompilerServices

Namespace TweakMB
Public Class CalculationTweaks
    ''' <summary>
    ''' Must be assigned before ProcessAIPartySizeLevelModifier runs, since that step reads
    ''' SpecialTable and SpecialValueColumn from it.
    ''' </summary>
    Dim _specialData As TweakLibrarySpecial

    Public Sub MasterCalculationTweaks(specialData As TweakLibrarySpecial)
        ' Needed for values in settings_options where the original game value is stored
        _specialData = specialData

        ' These four tweaks store the game value one higher than shown, so an OriginalValue of "5"
        ' is displayed as 4 and the writer adds the 1 back on save.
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
    End Sub

    Private Sub ProcessOffByOneTweak(tweakName As String)
        ' Several tweaks show the actual value, but actually have a default of +1

        Dim tweak As SingleTweak = DatabaseTest.FindTweakByName(tweakName)
        If tweak IsNot Nothing Then
            ' An empty OriginalValue means the module did not supply this value, so the control is
            ' left alone instead of letting CDbl fail on an empty string.
            If tweak.OriginalValue <> "" Then
                DatabaseTest.UpdateTweakControl(tweak, CStr(CDbl(tweak.OriginalValue) - 1))
            End If
        End If
    End Sub

    Private Sub ProcessAIPartySizeLevelModifier()
        ' AIPartySize_LevelModifier needs to be divided by AIPartySize_LevelModifierToSubtract

        Dim tweakLevelModifier As SingleTweak = DatabaseTest.FindTweakByName("AIPartySize_LevelModifier")
        If tweakLevelModifier IsNot Nothing Then
            If tweakLevelModifier.OriginalValue <> "" Then
                ' Rows.Find searches by the table's primary key; if no row is found, the control
                ' keeps its current value.
                Dim subtractRow As DataRow = _specialData.SpecialTable.Rows.Find("AIPartySize_LevelModifierToSubtract")
                If subtractRow IsNot Nothing Then
                    Dim subtractValue As Integer = CInt(subtractRow(_specialData.SpecialValueColumn))
                    ' Example: an OriginalValue of 10 with a stored subtraction of 3 displays 7,
                    ' and the writer adds the same 3 back.
                    DatabaseTest.UpdateTweakControl(tweakLevelModifier, CStr(CDbl(tweakLevelModifier.OriginalValue) - subtractValue))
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
                Dim mult As Integer = CInt(multiplier.OriginalValue)
                Dim div As Integer = CInt(divider.OriginalValue)

                ' The percentage is divider over multiplier, so the multiplier is the value that
                ' must be positive. Multiplier 2 and divider 5 give Fix(250.0) = 250, shown on the
                ' multiplier's control.
                If mult > 0 Then
                    Dim percentNum As Double = Fix((div / mult) * 100)
                    DatabaseTest.UpdateTweakControl(multiplier, CStr(percentNum))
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
                Dim mult As Integer = CInt(multiplier.OriginalValue)
                Dim div As Integer = CInt(divider.OriginalValue)

                If div > 0 Then
                    ' The ratio here is multiplier over divider, the reverse of step 2, so
                    ' multiplier 3 and divider 2 give 150. Fix drops the fraction before CInt, so
                    ' 2/3 shows 66, not 67.
                    Dim percentNum As Integer = CInt(Fix((mult / div) * 100))
                    DatabaseTest.UpdateTweakControl(multiplier, CStr(percentNum))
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
                Dim mult As Integer = CInt(multiplier.OriginalValue)
                Dim div As Integer = CInt(divider.OriginalValue)

                If div > 0 Then
                    ' No percent scaling or rounding is applied: multiplier 3 and divider 2 show
                    ' 1.5, and a ratio such as 1/3 is passed on as a long decimal string.
                    Dim percentNum As Double = (mult / div)
                    DatabaseTest.UpdateTweakControl(multiplier, CStr(percentNum))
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
                Dim mult As Integer = CInt(multiplier.OriginalValue)
                Dim div As Integer = CInt(divider.OriginalValue)

                If div <> 0 Then
                    ' 10 is taken off the stored number before dividing. A stored 30 with divider
                    ' 40 gives (30-10)/40 = 0.5, and 1 - 0.5 leaves 50 percent.
                    Dim fraction As Double = (mult - 10) / div
                    Dim remainingFraction As Double = 1 - fraction
                    ' CInt rounds to the nearest integer, with halves going to the even one,
                    ' unlike the Fix-based steps, which truncate.
                    Dim percent As Integer = CInt(remainingFraction * 100)

                    DatabaseTest.UpdateTweakControl(multiplier, CStr(percent))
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
                Dim mult As Integer = CInt(multiplier.OriginalValue)
                Dim div As Integer = CInt(divider.OriginalValue)

                If div > 0 Then
                    ' Reversed ratio, divider over multiplier times 100, left unrounded:
                    ' multiplier 2000 with divider 1000 shows 50.
                    Dim fraction As Double = (div / mult) * 100
                    DatabaseTest.UpdateTweakControl(multiplier, CStr(fraction))
                End If
            End If
        End If
    End Sub

    Private Sub ProcessBookReadTime()
        Dim hrsPerDay As SingleTweak = DatabaseTest.FindTweakByName("Misc_HoursToReadBookProgressPerHour")
        Dim hrsTotal As SingleTweak = DatabaseTest.FindTweakByName("Misc_HoursToReadBookTotalProgressRequired")

        ' Any exception inside is swallowed, such as a conversion failure on non-numeric text, and
        ' the control keeps its current value.
        Try
            If hrsPerDay IsNot Nothing And hrsTotal IsNot Nothing Then
                If hrsPerDay.OriginalValue <> "" And hrsTotal.OriginalValue <> "" Then
                    Dim hoursPerDay As Integer = CInt(hrsPerDay.OriginalValue)
                    Dim hoursTotal As Integer = CInt(hrsTotal.OriginalValue)

                    If hoursPerDay > 0 Then
                        ' Total over per-day gives the day count shown on the per-day tweak's
                        ' control. 20 total at 2 per day shows 10, and 25 / 2 = 12.5 rounds to 12
                        ' under CInt's round-half-to-even.
                        Dim days As Integer = CInt(hoursTotal / hoursPerDay)
                        DatabaseTest.UpdateTweakControl(hrsPerDay, CStr(days))
                    End If
                End If
            End If
        Catch ex As Exception
            ' Do nothing, just means the values aren't present in the mod file
        End Try

    End Sub

    Private Sub ProcessProsperityLossUnderSiegeChance()
        ' Reversed percentage
        Dim multiplier As SingleTweak = DatabaseTest.FindTweakByName("Prosperity_LossUnderSiegeChance")
        If multiplier IsNot Nothing Then
            If multiplier.OriginalValue <> "" Then
                Dim mult As Integer = CInt(multiplier.OriginalValue)
                ' Reversed percentage: a stored 4 shows CInt(100 / 4) = 25, and a stored 3 shows
                ' CInt(33.33) = 33.
                Dim result As Integer = CInt(100 / mult)
                DatabaseTest.UpdateTweakControl(multiplier, CStr(result))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Called once for the mercenary pair and once for the mounted pair; the percent is shown on
    ''' the multiplier's control.
    ''' </summary>
    Private Sub ProcessTroopWages(multiplierTweakName As String, dividerTweakName As String)
        ' Limited to nicer numbers and fractions
        Dim multiplier As SingleTweak = DatabaseTest.FindTweakByName(multiplierTweakName)
        Dim divider As SingleTweak = DatabaseTest.FindTweakByName(dividerTweakName)

        If multiplier IsNot Nothing And divider IsNot Nothing Then
            If multiplier.OriginalValue <> "" And divider.OriginalValue <> "" Then
                Dim mult As Integer = CInt(multiplier.OriginalValue)
                Dim div As Integer = CInt(divider.OriginalValue)

                If div > 0 Then
                    ' Same formula as step 3, multiplier over divider as a truncated percent, so
                    ' 1000 and 667 give Fix(149.93) = 149.
                    Dim percentNum As Integer = CInt(Fix((mult / div) * 100))
                    DatabaseTest.UpdateTweakControl(multiplier, CStr(percentNum))
                End If
            End If
        End If
    End Sub

    Private Sub ProcessMaxPossibleRenown()
        ' Calculate renown from sqrt unless the value doesn't have one (old mods)

        Dim renown As SingleTweak = DatabaseTest.FindTweakByName("BattleMisc_MaxPossibleRenown")

        ' Conversion failures are discarded here as in ProcessBookReadTime, leaving the control
        ' unchanged.
        Try
            If renown IsNot Nothing Then
                If renown.OriginalValue <> "" Then
                    Dim renownOriginalValue As Integer = CInt(renown.OriginalValue)
                    If renownOriginalValue > 0 Then

                        ' The stored value is the square of what is shown: 1600 shows 40, and a
                        ' non-square such as 1500 shows CInt(38.73) = 39.
                        Dim renownValue As Integer = CInt(Math.Sqrt(renownOriginalValue))
                        DatabaseTest.UpdateTweakControl(renown, CStr(renownValue))
                    End If
                End If

            End If
        Catch ex As Exception
            ' Do nothing, just means the values aren't present in the mod file
        End Try
    End Sub

End Class


End Namespace
