Namespace TweakMB
Public Class ucQuestsMayor
Private Sub gridQuestsGuildMaster_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles gridQuestsGuildMaster.CellValidating
    ' Days until a quest is offered again cannot be negative.
    GridSetup.DoGridValidation(CType(sender, DataGridView), e, 0, Int32.MaxValue)
End Sub
End Class
End Namespace
