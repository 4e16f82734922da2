' Passes each gridRelationLord cell validation to GridSetup.DoGridValidation with bounds
' Int32.MinValue and Int32.MaxValue, so negative values are within bounds.
Namespace TweakMB
Public Class ucReputationLord
Private Sub gridRelationLord_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles gridRelationLord.CellValidating
    GridSetup.DoGridValidation(CType(sender, DataGridView), e, Int32.MinValue, Int32.MaxValue)
End Sub
End Class
End Namespace
