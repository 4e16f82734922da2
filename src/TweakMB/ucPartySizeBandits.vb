' Routes each cell validation of the party templates grid to GridSetup.DoGridValidation, passing
' the grid, the event arguments, zero and Integer.MaxValue.
Namespace TweakMB
Public Class ucPartySizeBandits

    Private Sub gridPartyTemplates_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles gridPartyTemplates.CellValidating
        'Validate all entries on the grid
        Call GridSetup.DoGridValidation(CType(sender, DataGridView), e, 0, Integer.MaxValue)
    End Sub
End Class
End Namespace
