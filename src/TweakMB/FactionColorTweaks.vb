' Fills the faction color grid from module lines and tints its cells with each faction's color.
' MasterFactionColors passes each line to GetColorData. A line becomes a row when its color is
' non-negative and its name lacks "{!}". Rows are appended to the DataTable bound to the grid, and
' UpdateColorList runs once at the end.
Namespace TweakMB
Public Class FactionColorTweaks

    Public Sub MasterFactionColors(ByVal moduleLines() As String) 'only works if the dgv is already populated (via UpdateGridData)

        Dim fcData As FactionColor
        Dim i As Integer
        Dim lineIn As String

        'load grid with existing data
        Dim dtbl As DataTable = frmMain.panFactionColors.gridFactionColors.DataSource
        For i = 0 To UBound(moduleLines)
            lineIn = moduleLines(i)
            fcData = GetColorData(lineIn)
            ' GetColorData returns A = -1 for a line without a faction ID or with a non-numeric
            ' color field.
            If fcData.A >= 0 Then
                If InStr(fcData.FactionName, "{!}") <= 0 Then
                    ' The loop index i is stored as the faction's line position, and the display
                    ' name fills both the first and last columns.
                    dtbl.Rows.Add(fcData.FactionName, fcData.FactionID, i, "", "", fcData.FactionName) 'add row

                    'set color background
                    With frmMain.panFactionColors.gridFactionColors
                        Dim dgvc_Color As DataGridViewCell = .Item("Color", .Rows.Count - 1)
                        Dim dgvc_ColorOrig As DataGridViewCell = .Item("Color (original)", .Rows.Count - 1)
                        Dim dgvc_Sample As DataGridViewCell = .Item("Sample", .Rows.Count - 1)
                        Dim bgColor As Color = frmMain.panFactionColors.ConvertIntToColor(fcData.A)
                        ' Color and Color (original) start with the same background, so a later
                        ' difference between them marks a user edit.
                        dgvc_Color.Style.BackColor = bgColor
                        dgvc_ColorOrig.Style.BackColor = bgColor
                        dgvc_Sample.Style.Font = New Font(.Font, FontStyle.Bold)
                        dgvc_Sample.Style.ForeColor = bgColor
                    End With
                End If
            End If
        Next

        'update color list
        frmMain.panFactionColors.UpdateColorList()
    End Sub

    Private Function GetColorData(ByVal line As String) As FactionColor
        Dim fcData As FactionColor
        Dim colorInt As String
        ' Fields are read by position: field 2 is the ID, 3 the name and 5 the color, and only IDs
        ' containing "fac_" count as factions.
        fcData.FactionID = DatabaseTest.FindTweakValueInLineSpecial(2, line)

        If InStr(fcData.FactionID, "fac_") > 0 Then
            colorInt = DatabaseTest.FindTweakValueInLineSpecial(5, line)

            If IsNumeric(colorInt) = True Then
                fcData.FactionName = DatabaseTest.FindTweakValueInLineSpecial(3, line) 'factions must have names
                fcData.FactionName = Replace(fcData.FactionName, "_", " ")
                ' Only a string that passed IsNumeric reaches this conversion.
                fcData.A = Convert.ToInt64(colorInt)
                Return fcData
            Else
                fcData.A = -1
                Return fcData
            End If
        Else
            fcData.A = -1
            Return fcData
        End If
    End Function

    Public Structure FactionColor
        Dim FactionID As String
        Dim FactionName As String
        Dim A As Long
    End Structure
End Class
End Namespace
