' Passes each gridReinforcements cell validation to GridSetup.DoGridValidation with bounds 0 and
' Int32.MaxValue, so the lower bound excludes negatives.
Namespace TweakMB
Public Class ucReinforcements
Private Sub gridReinforcements_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles gridReinforcements.CellValidating
    GridSetup.DoGridValidation(CType(sender, DataGridView), e, 0, Int32.MaxValue)
End Sub
End Class
End Namespace
