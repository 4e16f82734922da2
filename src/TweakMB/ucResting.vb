Namespace TweakMB
Public Class ucResting
Private Sub gridResting_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles gridResting.CellValidating
    ' Hours, speed multipliers and the 1/0 attack flag are never negative.
    GridSetup.DoGridValidation(CType(sender, DataGridView), e, 0, Int32.MaxValue)
End Sub
End Class
End Namespace
