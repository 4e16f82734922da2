' Edits to the skills grid's "Max level" column, found by column name, go to
' GridSetup.DoGridValidation with bounds 0 and 15.
Namespace TweakMB
Public Class ucSkills

    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub gridSkills_CellValidating(sender As Object, e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles gridSkills.CellValidating
        If gridSkills.Columns(e.ColumnIndex).Name = "Max level" Then
            GridSetup.DoGridValidation(sender, e, 0, 15)
        End If
    End Sub
End Class
End Namespace
