' Sends each cell edit in this grid to DoGridValidation.
Imports Microsoft.VisualBasic

Namespace TweakMB

Public Class ucItemTest
  Private Sub gridAmmo_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles gridAmmo.CellValidating
    ' Passes 0 instead of &H80000000, so the range handed over runs from zero to &H7FFFFFFF.
    Call DoGridValidation(CType(sender, DataGridView), e, 0, &H7FFFFFFF)
  End Sub
End Class

End Namespace
