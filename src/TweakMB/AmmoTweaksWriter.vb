Imports Microsoft.VisualBasic.CompilerServices

Namespace TweakMB
''' <summary>
''' Writes edited max ammo and shots per load back into Item_Kinds, using the line and field
''' position stored in each grid row.
''' </summary>
Public Class AmmoTweaksWriter
    Dim _writer As TweakWriter
    Dim _moduleLines As String()
    ''' <summary>
    ''' Both grids are taken from frmMain when this writer is created; their rows are read only when
    ''' MasterItems runs.
    ''' </summary>
    Dim ammoGrid As DataGridView = frmMain.panItemTest.gridAmmo
    Dim reloadGrid As DataGridView = frmMain.panReloadTest.gridReload

    Public Function MasterItems(moduleData As ModuleFileHolder, writer As TweakWriter) As TweakWriter
        _writer = writer

        _moduleLines = moduleData.GetModuleFile("Item_Kinds").AllLines

        Dim currentRow As DataGridViewRow

        For Each currentRow In ammoGrid.Rows
            ' Max ammo
            WriteAmmoValue(currentRow, "Max ammo", "Max ammo (original)")
        Next

        For Each currentRow In reloadGrid.Rows
            ' Shots/load
            WriteAmmoValue(currentRow, "Shots/load", "Shots/load (original)")
        Next

        Return _writer
    End Function

    Private Sub WriteAmmoValue(itemRow As DataGridViewRow, itemValueColumnName As String, itemValueOriginalColumnName As String)
        Dim tweakID As String = CStr(itemRow.Cells("Tweak ID").Value)
        ' CInt throws on cell text that is not a number, which stops the loop for every remaining
        ' row.
        Dim tweakNewValue As Integer = CInt(itemRow.Cells(itemValueColumnName).Value)
        Dim tweakNewValueOriginal As Integer = CInt(itemRow.Cells(itemValueOriginalColumnName).Value)
        Dim moduleLineIndex As Integer = CInt(itemRow.Cells("Line Index").Value)
        Dim moduleFieldIndex As Integer = CInt(itemRow.Cells("Field Index").Value)

        ' If the value is the same as the original value, don't write it
        If tweakNewValue <> tweakNewValueOriginal Then _writer.AddValueToModuleTextSpecial("Item_Kinds", moduleLineIndex, moduleFieldIndex, CStr(tweakNewValue))
    End Sub

    Private Function FindItemInModule(tweakID As String) As Integer
        ' Returns the module line number where the given item can be found

        ' Go through each line, and once the item ID is found, return the line number.
        ' If at the end of all lines nothing found, return -1
        Dim lineIndex As Integer
        For lineIndex = 0 To UBound(_moduleLines)
            Dim moduleLine As String = _moduleLines(lineIndex)
            Dim currentIDValue As String = DatabaseTest.FindTweakValueInLineSpecial(1, moduleLine)
            If currentIDValue = tweakID Then Return lineIndex
        Next

        Return -1
    End Function

End Class
End Namespace
