' Writes faction color edits from the grid back to the factions module data. A row counts as
' edited when its Color background differs from its Color (original) background. Its new color is
' then converted to an integer and passed to the TweakWriter as field 4 of the row's line index.
' Unchanged rows are skipped, and the same writer is returned.
Namespace TweakMB
Public Class FactionColorTweaksWriter
    Private _writer As TweakWriter

    Private _moduleLines As String()

    Public Function MasterFactionColors(ByVal moduleData As ModuleFileHolder, ByVal writer As TweakWriter) As TweakWriter
        _writer = writer
        _moduleLines = moduleData.GetModuleFile("Factions").AllLines

        'write changed values in grid
        With frmMain.panFactionColors.gridFactionColors
            Dim dgrow As DataGridViewRow
            Dim val As Integer
            Dim lineIndex As Integer
            Dim bgColorOrig As Color
            Dim bgColor As Color
            For Each dgrow In .Rows
                lineIndex = dgrow.Cells("Line Index").Value
                bgColorOrig = dgrow.Cells("Color (original)").Style.BackColor
                bgColor = dgrow.Cells("Color").Style.BackColor
                If bgColor <> bgColorOrig Then
                    val = frmMain.panFactionColors.ConvertColorToInt(bgColor)
                    _writer.AddValueToModuleTextSpecial("Factions", lineIndex, 4, val)
                End If
            Next
        End With
        Return _writer
    End Function
End Class
End Namespace
