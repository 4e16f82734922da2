' Checks each edited cell in the honor grid through the shared grid validation routine.
Namespace TweakMB
Public Class ucHonorOther
    Private Sub gridHonor_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles gridHonor.CellValidating
        ' Passes the whole Integer range as the bounds, so no narrower limit applies.
        GridSetup.DoGridValidation(sender, e, Integer.MinValue, Integer.MaxValue)
    End Sub
End Class
End Namespace
