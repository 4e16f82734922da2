Namespace TweakMB
''' <summary>
''' The bar above a tweak grid. Its one action puts every "X (original)" column, filled with the
''' value read from the module files (DatabaseTest.UpdateTweakControl), back into its column "X".
''' </summary>
Public Class ucGridControls

    Private _grid As DataGridView

    ''' <summary>
    ''' Called after every load and reload. It only keeps the grid; the button is wired once by the
    ''' designer, so repeated calls wire nothing again.
    ''' </summary>
    Public Sub DoInitialSetup(grid As DataGridView)
        _grid = grid
    End Sub

    Private Sub btnRestoreOriginalValues_Click(sender As Object, e As System.EventArgs) Handles btnRestoreOriginalValues.Click
        Const originalSuffix As String = " (original)"

        For Each originalColumn As DataGridViewColumn In _grid.Columns
            If originalColumn.Name.EndsWith(originalSuffix) Then
                Dim currentColumnName As String = originalColumn.Name.Substring(0, originalColumn.Name.Length - originalSuffix.Length)
                For Each row As DataGridViewRow In _grid.Rows
                    row.Cells(currentColumnName).Value = row.Cells(originalColumn.Index).Value
                Next
            End If
        Next
    End Sub

End Class
End Namespace
