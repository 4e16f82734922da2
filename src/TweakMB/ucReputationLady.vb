' Passes each gridRelationLady cell validation to GridSetup.DoGridValidation with bounds spanning
' the whole Int32 range, so negative values are within bounds.
Namespace TweakMB
Public Class ucReputationLady
Private Sub gridRelationLady_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles gridRelationLady.CellValidating
    GridSetup.DoGridValidation(CType(sender, DataGridView), e, Int32.MinValue, Int32.MaxValue)
End Sub
End Class
End Namespace
