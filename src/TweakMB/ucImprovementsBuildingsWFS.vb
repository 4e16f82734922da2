' Checks every cell edit in the grid against the full signed 32-bit range, and can copy two
' columns back from two other columns to restore earlier values.
Imports Microsoft.VisualBasic

Namespace TweakMB

Public Class ucImprovementsBuildingsWFS

  Private Sub btnRestoreOriginalValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    Dim i As Integer
    ' Each row copies column 4 into column 2 and column 5 into column 3, and a grid with no rows
    ' is left as it is.
    For i = 0 To gridImprovementsBuildingsWFS.Rows.Count - 1
      gridImprovementsBuildingsWFS.Item(2, i).Value = gridImprovementsBuildingsWFS.Item(4, i).Value
      gridImprovementsBuildingsWFS.Item(3, i).Value = gridImprovementsBuildingsWFS.Item(5, i).Value
    Next i
  End Sub

  Private Sub gridImprovementsBuildingsWFS_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles gridImprovementsBuildingsWFS.CellValidating
    Call DoGridValidation(CType(sender, DataGridView), e, &H80000000, &H7FFFFFFF)
  End Sub
End Class

End Namespace
