' Shows estimated village, town and castle rents in denars, recomputed from the numeric inputs
' whenever one of them changes. Each input's KeyUp and ValueChanged handler calls CalculateRents.
' That method reads every input, then rewrites the three income labels together.
Namespace TweakMB
Public Class ucFiefIncome
    ''' <summary>
    ''' Both KeyUp and ValueChanged are handled, so typing a value updates the labels right away,
    ''' not only after the control commits it.
    ''' </summary>
    Private Sub numFoodInterval_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numBaseIncomeVillage.KeyUp
        CalculateRents()
    End Sub
    Private Sub numFoodInterval_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numBaseIncomeVillage.ValueChanged
        CalculateRents()
    End Sub

    Private Sub numBaseIncomeTown_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numBaseIncomeTown.KeyUp
        CalculateRents()
    End Sub
    Private Sub numBaseIncomeTown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numBaseIncomeTown.ValueChanged
        CalculateRents()
    End Sub
    Private Sub numDivider_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numDivider.KeyUp
        CalculateRents()
    End Sub
    Private Sub numDivider_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numDivider.ValueChanged
        CalculateRents()
    End Sub
    Private Sub numBaseIncomeCastle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numBaseIncomeCastle.ValueChanged
        CalculateRents()
    End Sub
    Private Sub numBaseIncomeCastle_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numBaseIncomeCastle.KeyUp
        CalculateRents()
    End Sub

    Private Sub numProsperity_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numProsperity.KeyUp
        CalculateRents()
    End Sub
    Private Sub numProsperity_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numProsperity.ValueChanged
        CalculateRents()
    End Sub
    ''' <summary>
    ''' Each rent is base income × (prosperity + bonus) ÷ divider, truncated toward zero. For
    ''' example, village 10, prosperity 50, bonus 10 and divider 20 gives 10 × 60 / 20 = 30.
    ''' </summary>
    Public Sub CalculateRents()
        Dim bonusImprove As Integer
        Dim VillageImprove As Integer
        Dim TownImprove As Integer
        Dim CastleImprove As Integer
        Dim Divider As Integer
        Dim Prosperity As Integer

        ' Convert.ToInt32 on a Decimal rounds to the nearest even integer, so 2.5 becomes 2.
        VillageImprove = Convert.ToInt32(numBaseIncomeVillage.Value)
        TownImprove = Convert.ToInt32(numBaseIncomeTown.Value)
        CastleImprove = Convert.ToInt32(numBaseIncomeCastle.Value)
        Divider = Convert.ToInt32(numDivider.Value)
        bonusImprove = Convert.ToInt32(numAdditionCalc.Value)
        Prosperity = Convert.ToInt32(numProsperity.Value)

        ' From here a statement that raises an error is skipped and execution continues with the
        ' next one, so a label may keep its previous text.
        On Error Resume Next
        ' With a divider of zero or less, no label is changed.
        If Divider > 0 Then
            Dim VillageRent As Integer = CInt(Fix((VillageImprove * (Prosperity + bonusImprove)) / Divider))
            ' "#,##0" adds thousands separators, so 12345 becomes "12,345 denars".
            lblVillageIncome.Text = Format(VillageRent, "#,##0") & " denars"
            Dim TownRent As Integer = CInt(Fix((TownImprove * (Prosperity + bonusImprove)) / Divider))
            lblTownIncome.Text = Format(TownRent, "#,##0") & " denars"
            Dim CastleRent As Integer = CInt(Fix((CastleImprove * (Prosperity + bonusImprove)) / Divider))
            lblCastleIncome.Text = Format(CastleRent, "#,##0") & " denars"
        End If
        ' Restores normal error handling.
        On Error GoTo 0

    End Sub
End Class
End Namespace
