' Computes troop wages in denars from a troop level and a leadership skill, and shows them in two
' columns: one with fixed built-in factors and one with factors read from the modifier controls.
' UpdateLabelsDefault and UpdateLabelsCurrent each follow the same pipeline. They derive a base
' wage from the squared level, scale it through the mounted and mercenary helper functions, apply
' the leadership reduction and write six labels. The Calc helpers keep no state. Each input
' control's handlers rerun both update methods, so both columns are refreshed whenever one of
' these controls changes.
Namespace MB_test
Public Class ucTroopWages
    ''' <summary>
    ''' Fixed-factor column: 5% off per leadership point, base divisor 25, mounted factor 5/3,
    ''' mercenary factor 3/2 and a companion multiplier of 2.
    ''' </summary>
    Public Sub UpdateLabelsDefault()
        Dim lvlModifier As Double
        Dim prisoners As Integer
        Dim RegularNonMountedTotal As Integer
        Dim RegularMountedTotal As Integer
        Dim MercenaryMountedTotal As Integer
        Dim MercenaryNonMountedTotal As Integer
        Dim CompanionsTotal As Integer
        ' Leadership 2 gives 1 - 10/100 = 0.9. At 20 or more the factor drops to zero or below,
        ' and the Math.Max floors below then leave every total at 1.
        lvlModifier = 1 - (((numLeadershipSkill.Value * 5)) / 100)

        ' Level 10 gives (13*13)/25 = 6.76, which is truncated to a base wage of 6 denars.
        prisoners = Fix(((numTroopLevel.Value + 3) * (numTroopLevel.Value + 3)) / 25)

        ' Each total is truncated after scaling and floored at 1. With level 10 and leadership 2,
        ' Fix(6*0.9) = 5.
        RegularNonMountedTotal = Math.Max(Fix(prisoners * lvlModifier), 1)
        RegularMountedTotal = Math.Max(Fix(CalcMountedEffectDefault(prisoners) * lvlModifier), 1)
        MercenaryNonMountedTotal = Math.Max(Fix(CalcMercenaryEffectDefault(prisoners) * lvlModifier), 1)
        ' Mercenary mounted stacks both effects, truncating between them, with no floor at this
        ' intermediate step. A wage of 6 becomes 10 when mounted, then Fix(10*3/2) = 15, and
        ' 15*0.9 truncates to 13.
        MercenaryMountedTotal = Fix(CalcMountedEffectDefault(prisoners))
        MercenaryMountedTotal = Math.Max(Fix(CalcMercenaryEffectDefault(MercenaryMountedTotal) * lvlModifier), 1)

        ' Fix runs before the leadership factor here, so the Double from Math.Max is rounded, not
        ' truncated, when stored in the Integer: 12*0.9 = 10.8 becomes 11.
        CompanionsTotal = Math.Max(Fix(prisoners * 2) * lvlModifier, 1)

        lblBaseWageDefault.Text = prisoners & " denars"
        lblRegularNonMountedDefault.Text = RegularNonMountedTotal & " denars"
        lblRegularMountedDefault.Text = RegularMountedTotal & " denars"
        lblMercenaryNonMountedDefault.Text = MercenaryNonMountedTotal & " denars"
        lblMercenaryMountedDefault.Text = MercenaryMountedTotal & " denars"
        lblCompanionsDefault.Text = CompanionsTotal & " denars"
    End Sub
    ''' <summary>
    ''' Same pipeline as UpdateLabelsDefault, with every fixed factor replaced by a control value,
    ''' so the two columns can be compared side by side.
    ''' </summary>
    Public Sub UpdateLabelsCurrent()
        Dim lvlModifier As Double
        Dim prisoners As Integer
        Dim RegularNonMountedTotal As Integer
        Dim RegularMountedTotal As Integer
        Dim MercenaryMountedTotal As Integer
        Dim MercenaryNonMountedTotal As Integer
        Dim CompanionsTotal As Integer
        lvlModifier = 1 - ((numLeadershipSkill.Value * numReductionPerLeadership.Value) / 100)

        ' With the base modifier at 100, CalcBaseWageModifier returns 25, so this line matches the
        ' default column's base wage.
        prisoners = Fix(((numTroopLevel.Value + 3) * (numTroopLevel.Value + 3)) / CalcBaseWageModifier())

        RegularNonMountedTotal = Math.Max(Fix(prisoners * lvlModifier), 1)
        RegularMountedTotal = Math.Max(Fix(CalcMountedEffectCurrent(prisoners) * lvlModifier), 1)
        MercenaryNonMountedTotal = Math.Max(Fix(CalcMercenaryEffectCurrent(prisoners) * lvlModifier), 1)
        MercenaryMountedTotal = Fix(CalcMountedEffectCurrent(prisoners))
        ' As in the default column, the mounted result is truncated first and then scaled by the
        ' mercenary percentage, with the leadership factor applied last.
        MercenaryMountedTotal = Math.Max(Fix(CalcMercenaryEffectCurrent(MercenaryMountedTotal) * lvlModifier), 1)
        ' The companion multiplier replaces the fixed 2. The same order of Fix and then leadership
        ' factor means the stored value is rounded, not truncated.
        CompanionsTotal = Math.Max((Fix((prisoners * numCompanionMultiplier.Value)) * lvlModifier), 1)

        lblBaseWageCurrent.Text = prisoners & " denars"
        lblRegularNonMountedCurrent.Text = RegularNonMountedTotal & " denars"
        lblRegularMountedCurrent.Text = RegularMountedTotal & " denars"
        lblMercenaryNonMountedCurrent.Text = MercenaryNonMountedTotal & " denars"
        lblMercenaryMountedCurrent.Text = MercenaryMountedTotal & " denars"
        lblCompanionsCurrent.Text = CompanionsTotal & " denars"
    End Sub
    ''' <summary>
    ''' Turns a percentage p into the divisor for the squared level as Fix(25/p*100). So 100 gives
    ''' 25, 50 gives 50 (halving wages) and 200 gives 12 after truncating 12.5. Zero or less yields
    ''' 1, leaving the squared level undivided.
    ''' </summary>
    Public Function CalcBaseWageModifier() As Integer
        If numBaseWageModifier.Value > 0 Then
            CalcBaseWageModifier = Fix(((25 / numBaseWageModifier.Value) * 100))
        Else
            CalcBaseWageModifier = 1
        End If
    End Function
    ''' <summary>
    ''' Multiplies before dividing, so a wage of 6 gives Fix(30/3) = 10.
    ''' </summary>
    Public Function CalcMountedEffectDefault(ByVal currentWage As Integer) As Integer
        currentWage = Fix(currentWage * 5)
        CalcMountedEffectDefault = Fix((currentWage / 3))
    End Function
    ''' <summary>
    ''' A wage of 6 gives Fix(18/2) = 9, and 10 gives 15.
    ''' </summary>
    Public Function CalcMercenaryEffectDefault(ByVal currentwage As Integer) As Integer
        currentwage = Fix(currentwage * 3)
        CalcMercenaryEffectDefault = Fix((currentwage / 2))
    End Function
    ''' <summary>
    ''' Scales by a percentage m through a divisor that is itself truncated first. With m = 150 the
    ''' divisor is Fix(66.67) = 66, so a wage of 100 becomes Fix(10000/66) = 151 rather than 150.
    ''' With m = 100 the wage is unchanged, and m of zero or less returns 1 whatever the wage.
    ''' </summary>
    Public Function CalcMountedEffectCurrent(ByVal currentWage As Integer) As Integer
        If numMountedModifier.Value > 0 Then
            currentWage = Fix(currentWage * 100)
            CalcMountedEffectCurrent = CInt(Fix((currentWage / Fix(((100 / numMountedModifier.Value) * 100)))))
        Else
            CalcMountedEffectCurrent = 1
        End If
    End Function
    ''' <summary>
    ''' Same scheme as CalcMountedEffectCurrent, using the mercenary percentage. With 150, a wage of
    ''' 6 becomes Fix(600/66) = 9.
    ''' </summary>
    Public Function CalcMercenaryEffectCurrent(ByVal currentWage As Integer) As Integer
        If numMercenaryModifier.Value > 0 Then
            currentWage = Fix(currentWage * 100)
            CalcMercenaryEffectCurrent = CInt(Fix((currentWage / Fix(((100 / numMercenaryModifier.Value) * 100)))))
        Else
            CalcMercenaryEffectCurrent = 1
        End If
    End Function
    ''' <summary>
    ''' Every input control has a KeyUp handler and a ValueChanged handler, and both recompute the
    ''' two columns. This refreshes the labels on keystrokes as well as on committed value changes.
    ''' </summary>
    Private Sub numTroopLevel_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numTroopLevel.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numTroopLevel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numTroopLevel.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numLeadershipSkill_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numLeadershipSkill.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numLeadershipSkill_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numLeadershipSkill.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numBaseWageModifier_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numBaseWageModifier.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numBaseWageModifier_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numBaseWageModifier.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numMountedModifier_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numMountedModifier.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numMountedModifier_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numMountedModifier.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numMercenaryModifier_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numMercenaryModifier.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numMercenaryModifier_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numMercenaryModifier.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numCompanionMultiplier_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numCompanionMultiplier.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numCompanionMultiplier_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numCompanionMultiplier.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numGarrisonDivider_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numGarrisonDivider.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numGarrisonDivider_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numGarrisonDivider.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    Private Sub numReductionPerLeadership_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numReductionPerLeadership.KeyUp
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub

    ''' <summary>
    ''' A new input control needs the same pair of handlers, or editing it will not refresh either
    ''' column.
    ''' </summary>
    Private Sub numReductionPerLeadership_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numReductionPerLeadership.ValueChanged
        UpdateLabelsDefault()
        UpdateLabelsCurrent()
    End Sub
End Class
End Namespace
