' Checks cell edits in the enterprise details grid by passing each CellValidating event, with its
' sender and arguments, to DoGridValidation.
Namespace TweakMB
Public Class ucEnterpriseDetail
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub gridEnterpriseDetails_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles gridEnterpriseDetails.CellValidating
        ' The limits given are Integer.MinValue and Integer.MaxValue, the widest range an Integer
        ' allows.
        Call DoGridValidation(sender, e, Integer.MinValue, Integer.MaxValue)
    End Sub

    Private Sub gridEnterpriseDetails_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridEnterpriseDetails.CellValueChanged

    End Sub
End Class
End Namespace
