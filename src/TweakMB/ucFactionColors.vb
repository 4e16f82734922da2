' Lets the user pick faction colors with a color dialog, shows them on a label and in a grid, and
' converts colors to and from integers with alpha ignored. A click on the grid's Color column
' opens the dialog and paints that row's Color and Sample cells. It then rebuilds a list holding
' each row's line index and its current and original colors. After a sort, that list is read back
' to repaint rows by matching line index, so it must be rebuilt after every color change.
Namespace TweakMB
Public Class ucFactionColors
    ''' <summary>
    ''' One snapshot per grid row, keyed by the row's Line Index value rather than its position, so
    ''' it still matches after rows are reordered.
    ''' </summary>
    Public Structure ColorSettings
        Dim LineIndex As Integer
        Dim FactionColorCurrent As Color
        Dim FactionColorOriginal As Color
    End Structure

    ' convert an Int64 to a color and return it in a color structure
    Public Function ConvertIntToColor(ByVal intColor As Long) As Color
        Try
            Dim newColor As Color
            ' CInt throws for values outside the Int32 range, and the Catch then returns an empty
            ' Color.
            newColor = Drawing.Color.FromArgb(CInt(intColor))
            ' Alpha is forced to 255, so 16711680 (&HFF0000) gives opaque red whatever the top
            ' byte held.
            ConvertIntToColor = Drawing.Color.FromArgb(255, newColor.R, newColor.G, newColor.B)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function ConvertColorToInt(vbColor As Color) As Integer
        ' Zeroing alpha makes ToArgb carry only RGB, so opaque red becomes 16711680 rather than a
        ' negative number.
        vbColor = Drawing.Color.FromArgb(0, vbColor.R, vbColor.G, vbColor.B)
        Return vbColor.ToArgb()
    End Function

    Public Function SetCurrentColor() As DialogResult
    End Function

    Private Sub lblPlayerFactionColor_Click(sender As System.Object, e As System.EventArgs) Handles lblPlayerFactionColor.Click
        Dim tmpnewcolor As Color = GetColorFromUser()
        ' A cancelled dialog returns the default empty Color, so nothing is repainted.
        If tmpnewcolor <> Nothing Then
            lblPlayerFactionColor.BackColor = tmpnewcolor
            lblPlayerFactionColorText.ForeColor = tmpnewcolor
        End If
    End Sub

    Public Function GetColorFromUser() As System.Drawing.Color
        Using colorDialog1 As New ColorDialog()
        Dim colorresult As System.Windows.Forms.DialogResult

        colorresult = colorDialog1.ShowDialog()
        If (colorresult = System.Windows.Forms.DialogResult.OK) Then
            GetColorFromUser = colorDialog1.Color
        Else
            Return Nothing
        End If
        End Using
    End Function

    Private Sub gridFactionColors_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles gridFactionColors.CellClick
        If e.ColumnIndex >= 0 AndAlso gridFactionColors.Columns(e.ColumnIndex).Name = "Color" Then
            If e.RowIndex >= 0 Then
                gridFactionColors.ClearSelection()
                Dim tmpnewcolor As Color = GetColorFromUser()
                If tmpnewcolor <> Nothing Then
                    gridFactionColors.Item("Color", e.RowIndex).Style.BackColor = tmpnewcolor
                    gridFactionColors.Item("Sample", e.RowIndex).Style.ForeColor = tmpnewcolor
                    ' Refreshing the snapshot here lets a later sort restore the newly chosen
                    ' color.
                    UpdateColorList()
                End If
            End If
        End If
    End Sub

    Private ColorList As New List(Of ColorSettings)
    Public Sub UpdateColorList()
        ' The list is rebuilt from every row, so it mirrors the grid as of the last color change.
        ColorList.Clear()

        Dim tmpColor As ColorSettings
        Dim tmpRow As DataGridViewRow

        For Each tmpRow In gridFactionColors.Rows
            tmpColor.LineIndex = CInt(tmpRow.Cells.Item("Line Index").Value)
            tmpColor.FactionColorCurrent = tmpRow.Cells.Item("Color").Style.BackColor
            tmpColor.FactionColorOriginal = tmpRow.Cells.Item("Color (original)").Style.BackColor
            ColorList.Add(tmpColor)
        Next
    End Sub

    Private Sub gridFactionColors_Sorted(sender As Object, e As System.EventArgs) Handles gridFactionColors.Sorted
        Dim tmpLineIndex As Integer
        Dim tmpColor As ColorSettings

        For Each tmpRow As DataGridViewRow In gridFactionColors.Rows

            tmpLineIndex = CInt(tmpRow.Cells.Item("Line Index").Value)
            ' The first entry with a matching line index wins, and rows with no entry keep their
            ' current styles.
            For Each tmpColor In ColorList
                If tmpColor.LineIndex = tmpLineIndex Then
                    tmpRow.Cells.Item("Color").Style.BackColor = tmpColor.FactionColorCurrent
                    tmpRow.Cells.Item("Color (original)").Style.BackColor = tmpColor.FactionColorOriginal
                    tmpRow.Cells.Item("Sample").Style.ForeColor = tmpColor.FactionColorCurrent
                    Exit For
                End If
            Next
        Next
    End Sub
End Class
End Namespace
