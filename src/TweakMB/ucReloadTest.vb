' Passes each gridReload cell validation to GridSetup.DoGridValidation with bounds 0 and
' Int32.MaxValue.
Namespace TweakMB
Public Class ucReloadTest
Private Sub gridReload_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles gridReload.CellValidating
    GridSetup.DoGridValidation(CType(sender, DataGridView), e, 0, Int32.MaxValue)
End Sub
End Class
End Namespace
