' Hands each cell-validation event from this control's grid to the shared
' GridSetup.DoGridValidation routine.
Namespace TweakMB
Public Class ucBanditMaxParties

    Private Sub gridBanditMaxParties_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles gridBanditMaxParties.CellValidating
        ' Passes 0 and Integer.MaxValue as the two limits for the shared check.
        Call GridSetup.DoGridValidation(sender, e, 0, Integer.MaxValue)
    End Sub

End Class
End Namespace
