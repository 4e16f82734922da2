Namespace TweakMB
Public Class ucQuestsLady
Private Sub gridQuestsLady_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles gridQuestsLady.CellValidating
    ' Days until a quest is offered again cannot be negative.
    GridSetup.DoGridValidation(CType(sender, DataGridView), e, 0, Int32.MaxValue)
End Sub
End Class
End Namespace
