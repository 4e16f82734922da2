Namespace TweakMB
Public Class ucQuestsVillage
Private Sub gridQuestsVillage_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles gridQuestsVillage.CellValidating
    ' Days until a quest is offered again cannot be negative.
    GridSetup.DoGridValidation(CType(sender, DataGridView), e, 0, Int32.MaxValue)
End Sub
End Class
End Namespace
