' Computes troop wages twice: once from fixed built-in constants and once from the user-adjustable
' modifier inputs, writing each result as a denar amount into a matching pair of Default and
' Current labels. Both update routines first derive a base wage from troop level, then apply
' mounted and mercenary adjustments through helper functions. The mercenary mounted wage gets the
' mounted step and then the mercenary step. A leadership multiplier scales every figure, and each
' figure except the base wage is held at a minimum of 1. Each input's KeyUp and ValueChanged
' handler re-runs both routines, which keep no state between calls.
Namespace TweakMB
Public Class ucTroopWages

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub UpdateLabelsDefault()
        'THIS CODE WAS A HORRIBLE HORRIBLE PAIN, DO NOT MESS WITH IT

        'Create some variables to store stuff
        Dim baseWage As Integer
        Dim companionWage As Integer
        ' Each leadership point takes 5% off, so skill 2 gives 0.9. Skill 20 or more gives 0 or
        ' less, which leaves every Max-guarded figure at 1.
        Dim multiplier As Double = Decimal.One - (numLeadershipSkill.Value * 5 / 100)

        'Caclulate the wages
        baseWage = Fix((numTroopLevel.Value + 3) * (numTroopLevel.Value + 3) / 25) 'Fist have to do basewage, for use in everything else
        Dim regularNonMounted As Integer = Math.Max(Fix(baseWage * multiplier), 1)
        ' With base 6 and multiplier 0.9, mounted is 6 * 5 / 3 = 10, then 9.
        Dim regularMounted As Integer = Math.Max(Fix(CalcMountedEffectDefault(baseWage) * multiplier), 1)
        ' With base 6, mercenary is 6 * 3 / 2 = 9, then 8.1 truncates to 8.
        Dim mercenaryNonMounted As Integer = Math.Max(Fix(CalcMercenaryEffectDefault(baseWage) * multiplier), 1)
        Dim mercenaryMounted As Integer = Fix(CalcMountedEffectDefault(baseWage))
        ' Truncation happens between the two steps: base 6 gives mounted 10, mercenary 15, then
        ' 13.5 truncates to 13.
        mercenaryMounted = Math.Max(Fix(CalcMercenaryEffectDefault(mercenaryMounted) * multiplier), 1)
        ' Math.Max returns a Double here, and assigning it to Integer rounds rather than
        ' truncates, so 12 * 0.9 = 10.8 becomes 11.
        companionWage = Math.Max((Fix(baseWage * 2)) * multiplier, 1)

        'Update the labels
        lblBaseWageDefault.Text = baseWage & " denars"
        lblRegularNonMountedDefault.Text = regularNonMounted & " denars"
        lblRegularMountedDefault.Text = regularMounted & " denars"
        lblMercenaryNonMountedDefault.Text = mercenaryNonMounted & " denars"
        lblMercenaryMountedDefault.Text = mercenaryMounted & " denars"
        lblCompanionsDefault.Text = companionWage & " denars"
    End Sub

    Public Sub UpdateLabelsCurrent()
        Dim baseWage As Integer
        Dim companionWage As Integer
        ' Same leadership scaling as the default, but the per-point percentage comes from the
        ' input; 5 reproduces the default figures.
        Dim multiplier As Double = Decimal.One - (numLeadershipSkill.Value * numReductionPerLeadership.Value / 100)

        'First handle stuff with RegularNonMounted since everything else factors that
        If numBaseWageModifier.Value > 0 Then baseWage = Fix((numTroopLevel.Value + 3) * (numTroopLevel.Value + 3) / numBaseWageModifier.Value) Else baseWage = 1
        Dim regularNonMounted As Integer = Math.Max(Fix(baseWage * multiplier), 1)
        Dim regularMounted As Integer = Math.Max(Fix(CalcMountedEffectCurrent(baseWage) * multiplier), 1)
        Dim mercenaryNonMounted As Integer = Math.Max(Fix(CalcMercenaryEffectCurrent(baseWage) * multiplier), 1)
        Dim mercenaryMounted As Integer = Fix(CalcMountedEffectCurrent(baseWage))
        mercenaryMounted = Math.Max(Fix(CalcMercenaryEffectCurrent(mercenaryMounted) * multiplier), 1)
        ' As in the default routine, the Double from Math.Max is rounded, not truncated, into the
        ' Integer.
        companionWage = Math.Max(CDbl((Fix(baseWage * numCompanionMultiplier.Value))) * multiplier, 1)

        'Update the labels
        lblBaseWageCurrent.Text = baseWage & " denars"
        lblRegularNonMountedCurrent.Text = regularNonMounted & " denars"
        lblRegularMountedCurrent.Text = regularMounted & " denars"
        lblMercenaryNonMountedCurrent.Text = mercenaryNonMounted & " denars"
        lblMercenaryMountedCurrent.Text = mercenaryMounted & " denars"
        lblCompanionsCurrent.Text = companionWage & " denars"

    End Sub

    Function CalcBaseWageModifier() As Integer 'Needed for calculating prisoner wages -_-
        ' Expresses the divisor as a percentage of the default 25: 25 gives 100 and 50 gives 50.
        ' Zero or less returns 1.
        If numBaseWageModifier.Value > 0 Then Return Fix(25 / numBaseWageModifier.Value * 100) Else Return 1
    End Function

    ''' <summary>
    ''' Multiplies by 5/3 with a single truncation at the end: 7 gives 35 / 3 = 11.67, returned as
    ''' 11.
    ''' </summary>
    Function CalcMountedEffectDefault(currentWage As Integer) As Integer 'Effect on mounted troop wages
        currentWage = Fix(currentWage * 5)
        Return Fix(currentWage / 3)

    End Function

    Function CalcMercenaryEffectDefault(currentwage As Integer) As Integer 'Effect on mercenary troop wages
        currentwage = Fix(currentwage * 3)
        Return Fix(currentwage / 2)

    End Function

    Function CalcMountedEffectCurrent(currentWage As Integer) As Integer
        If numMountedModifier.Value > 0 Then
            currentWage = Fix(currentWage * 100)
            ' The modifier is a percentage, turned into a truncated divisor. For 166, the divisor
            ' is Fix(60.24) = 60, so wage 6 gives 600 / 60 = 10. Because the divisor is truncated,
            ' results can sit slightly above wage * modifier / 100.
            Return Fix(currentWage / Fix(100 / numMountedModifier.Value * 100))
        Else
            ' A modifier of zero or less returns 1 whatever the wage, so the caller's Max then
            ' keeps that figure at 1.
            Return 1
        End If
    End Function

    Function CalcMercenaryEffectCurrent(currentWage As Integer) As Integer
        If numMercenaryModifier.Value > 0 Then
            currentWage = Fix(currentWage * 100)
            ' Same percentage scheme as the mounted helper. For 150, the divisor is Fix(66.67) =
            ' 66, so wage 6 gives 600 / 66 = 9.09, returned as 9.
            Return Fix(currentWage / Fix(100 / numMercenaryModifier.Value * 100))
        Else
            Return 1
        End If

    End Function

    ''' <summary>
    ''' KeyUp and ValueChanged both refresh, so the labels also update as keys are released. Both
    ''' routines only read the inputs, so calling the default one first does not affect the current
    ''' one.
    ''' </summary>
    Private Sub numTroopLevel_KeyUp(sender As Object, e As KeyEventArgs) Handles numTroopLevel.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numTroopLevel_ValueChanged(sender As Object, e As EventArgs) Handles numTroopLevel.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numLeadershipSkill_KeyUp(sender As Object, e As KeyEventArgs) Handles numLeadershipSkill.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numLeadershipSkill_ValueChanged(sender As Object, e As EventArgs) Handles numLeadershipSkill.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numBaseWageModifier_KeyUp(sender As Object, e As KeyEventArgs) Handles numBaseWageModifier.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numBaseWageModifier_ValueChanged(sender As Object, e As EventArgs) Handles numBaseWageModifier.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numMountedModifier_KeyUp(sender As Object, e As KeyEventArgs) Handles numMountedModifier.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numMountedModifier_ValueChanged(sender As Object, e As EventArgs) Handles numMountedModifier.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numMercenaryModifier_KeyUp(sender As Object, e As KeyEventArgs) Handles numMercenaryModifier.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numMercenaryModifier_ValueChanged(sender As Object, e As EventArgs) Handles numMercenaryModifier.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numCompanionMultiplier_KeyUp(sender As Object, e As KeyEventArgs) Handles numCompanionMultiplier.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numCompanionMultiplier_ValueChanged(sender As Object, e As EventArgs) Handles numCompanionMultiplier.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numGarrisonDivider_KeyUp(sender As Object, e As KeyEventArgs) Handles numGarrisonDivider.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numGarrisonDivider_ValueChanged(sender As Object, e As EventArgs) Handles numGarrisonDivider.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numReductionPerLeadership_KeyUp(sender As Object, e As KeyEventArgs) Handles numReductionPerLeadership.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numReductionPerLeadership_ValueChanged(sender As Object, e As EventArgs) Handles numReductionPerLeadership.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

End Class
End Namespace
