' Routes cell edits in this grid to DoGridValidation, like the other grids.
Imports Microsoft.VisualBasic

Namespace TweakMB

Public Class ucMerchants
  Private Sub gridMerchants_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles gridMerchants.CellValidating
    ' Passes the full signed 32-bit range, so negative values fall within it.
    Call DoGridValidation(CType(sender, DataGridView), e, &H80000000, &H7FFFFFFF)
  End Sub
End Class

End Namespace
