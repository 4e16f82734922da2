Namespace TweakMB
Public Class ucReputationVillage
Private Sub gridRelationVillage_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles gridRelationVillage.CellValidating
    ' Full Int32 range, matching the lady and lord panels; relation losses are negative.
    GridSetup.DoGridValidation(CType(sender, DataGridView), e, Int32.MinValue, Int32.MaxValue)
End Sub
End Class
End Namespace
