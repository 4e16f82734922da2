Namespace TweakMB
Public Class ucTroopRecruitment

    Private Sub PreviewInput_ValueChanged(sender As Object, e As System.EventArgs) Handles numSetVillageRelation.ValueChanged, numMinRelationForLargeRecruitment.ValueChanged, numMaxTroopsSmallRecruitment.ValueChanged, numRelationPerTier.ValueChanged
        UpdateLabelsBottom()
    End Sub

    Private Sub PreviewInput_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles numSetVillageRelation.KeyUp, numMinRelationForLargeRecruitment.KeyUp, numMaxTroopsSmallRecruitment.KeyUp, numRelationPerTier.KeyUp
        UpdateLabelsBottom()
    End Sub

    ''' <summary>
    ''' Shows, for the village relation set in numSetVillageRelation (a preview value that is never
    ''' saved), whether the large or the small recruitment applies and how many troop tiers that
    ''' relation gives at the current relation per tier.
    ''' </summary>
    Public Sub UpdateLabelsBottom()
        Dim relation As Integer = Convert.ToInt32(numSetVillageRelation.Value)
        Dim minRelation As Integer = Convert.ToInt32(numMinRelationForLargeRecruitment.Value)

        If relation >= minRelation Then
            lblRecruitmentSize.Text = "Recruitment: large (relation " & Format(relation, "0") & " reaches the " & Format(minRelation, "0") & " needed)"
        Else
            lblRecruitmentSize.Text = "Recruitment: small, at most " & Format(numMaxTroopsSmallRecruitment.Value, "0") & " troops (a large recruitment needs relation " & Format(minRelation, "0") & ")"
        End If

        ' numRelationPerTier has a minimum of 1, so the division is safe. A relation at or below
        ' zero gives no tier: 45 at 10 per tier gives 4.
        Dim tiers As Integer = Math.Max(0, Fix(relation / numRelationPerTier.Value))
        lblTier.Text = "Troop tiers from relation: " & Format(tiers, "0") & " (one per " & Format(numRelationPerTier.Value, "0") & " relation)"
    End Sub

End Class
End Namespace
