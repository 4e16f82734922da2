Namespace TweakMB
Public Class ucReputationTown
Private Sub gridRelationTown_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles gridRelationTown.CellValidating
    ' Full Int32 range, matching the lady and lord panels; relation losses are negative.
    GridSetup.DoGridValidation(CType(sender, DataGridView), e, Int32.MinValue, Int32.MaxValue)
End Sub
End Class
End Namespace
