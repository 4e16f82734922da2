Namespace TweakMB
Public Class ucRightToRule
Private Sub gridRightToRule_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles gridRightToRule.CellValidating
    ' Full Int32 range, like the honor panel; Right to Rule losses are negative.
    GridSetup.DoGridValidation(CType(sender, DataGridView), e, Int32.MinValue, Int32.MaxValue)
End Sub
End Class
End Namespace
