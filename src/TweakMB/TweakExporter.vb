' Builds a plain-text export of the current tweak settings and writes it to a file the user picks.
' MasterTweakExporter drives the sequence: it asks for a path, then fills the shared textToExport
' list in three stages, then writes the list out line by line. The stages are a header, one "name
' = value" line per standard tweak, and labelled sections read from grids on frmMain's panels.
' Each section header holds the text the importer searches for, and a blank line ends each
' section.
Namespace TweakMB
Public Class TweakExporter
    Private tweakData As TweakLibrary
    ''' <summary>
    ''' Holds every output line in order; WriteToFile writes the list as it stands, so the order of
    ''' the Add calls is the file layout.
    ''' </summary>
    Private textToExport As New List(Of String)

    Public Sub New()

    End Sub

    Public Sub MasterTweakExporter(_tweakData As TweakLibrary)

        tweakData = _tweakData

        ' An empty string stands for a cancelled dialog, and in that case nothing is built or
        ' written.
        Dim fileLocation As String = GetSavePath()

        If fileLocation <> "" Then
            ' Any exception from building the lines or writing the file lands in the single catch
            ' below, which only reports it.
            Try
                AddHeaderInfo()

                AddTweakValues()
                AddTweakValuesSpecial()

                WriteToFile(fileLocation)

                Dim msg As String
                msg = "Tweak values successfully exported to " & fileLocation & "!"

                MsgBox(msg, MsgBoxStyle.Information)

            Catch ex As Exception
                Dim msg As String
                msg = "TweakMB encountered an error while attempting to export the current tweak values. " & _
                      "Please ensure that you have write permissions for the export folder you selected."
                MsgBox(msg, MsgBoxStyle.Critical)
            End Try
        End If

    End Sub

    Private Function GetSavePath() As String

        Dim dlgBox As New SaveFileDialog
        dlgBox.Filter = "Text Files (*.txt)|*.txt"

        Dim result As DialogResult
        result = dlgBox.ShowDialog()

        If result = DialogResult.OK Then
            Return dlgBox.FileName
        Else
            Return ""
        End If
    End Function

    Private Sub AddHeaderInfo()
        textToExport.Add("# TweakMB tweak export")
        textToExport.Add("# Created with TweakMB version 5.03")
        textToExport.Add("")
        ' The importer finds this section by the text STANDARD TWEAK VALUES and reads the lines
        ' after it until the first blank line.
        textToExport.Add("# STANDARD TWEAK VALUES (do not remove this line)")

    End Sub

    Private Sub AddTweakValues()
        Dim curTweak As SingleTweak

        For Each curRow As DataRow In tweakData.TweakTable.Rows
            curTweak = New SingleTweak(curRow, tweakData)

            Dim currentValue As String
            currentValue = curTweak.GetCurrentControlValue()

            ' A tweak whose control reports an empty current value is left out of the file.
            If currentValue <> "" Then
                Dim textLine As String
                textLine = curTweak.TweakName & " = " & currentValue
                textToExport.Add(textLine)
            End If
        Next

    End Sub

    Private Sub AddTweakValuesSpecial()

        Dim detailColumns As New List(Of String)

        ' The blank line closes the previous section, because the importer's section loops stop at
        ' the first empty line.
        textToExport.Add("")
        textToExport.Add("# AMMO VALUES (do not remove this line)")
        detailColumns.Clear()
        detailColumns.Add("Max ammo")
        AddSpecialGridValues(frmMain.panItemTest.gridAmmo, detailColumns, "Ammo name")

        textToExport.Add("")
        textToExport.Add("# RELOAD VALUES (do not remove this line)")
        detailColumns.Clear()
        detailColumns.Add("Shots/load")
        AddSpecialGridValues(frmMain.panReloadTest.gridReload, detailColumns, "Weapon name")

        textToExport.Add("")
        textToExport.Add("# SKILLS VALUES (do not remove this line)")
        detailColumns.Clear()
        detailColumns.Add("Party skill")
        detailColumns.Add("Max level")
        detailColumns.Add("Base stat data")
        AddSpecialGridValues(frmMain.panSkills.gridSkills, detailColumns, "Skill name")

        textToExport.Add("")
        textToExport.Add("# BANDIT PARTY SIZE VALUES (do not remove this line)")
        detailColumns.Clear()
        detailColumns.Add("Min troops")
        detailColumns.Add("Max troops")
        AddSpecialGridValues(frmMain.panPartySizeBandits.gridPartyTemplates, detailColumns, "Party name")

        textToExport.Add("")
        textToExport.Add("# FACTION COLOR VALUES (do not remove this line)")
        AddFactionColorsValues(frmMain.panFactionColors.gridFactionColors, "Color", "Faction Name")

    End Sub

    ''' <summary>
    ''' Writes one line per grid row per listed column, in the form Tweak ID = row name = column
    ''' name = cell value. A skills row with its three detail columns therefore yields three lines,
    ''' one of them shaped like ID = Skill = Max level = 10.
    ''' </summary>
    Private Sub AddSpecialGridValues(ByVal curGrid As DataGridView, ByVal columnList As List(Of String), ByVal rowNameColumn As String)
        Dim columnName, rowName, columnValue, tweakID As String

        For Each curRow As DataGridViewRow In curGrid.Rows
            For Each columnName In columnList
                tweakID = curRow.Cells("Tweak ID").Value
                rowName = curRow.Cells(rowNameColumn).Value
                columnValue = curRow.Cells(columnName).Value

                textToExport.Add(tweakID & " = " & rowName & " = " & columnName & " = " & columnValue)
            Next
        Next

    End Sub

    Private Sub AddFactionColorsValues(ByVal curGrid As DataGridView, ByVal columnName As String, ByVal rowNameColumn As String)
        Dim tweakID, rowName, tempVal As String
        Dim curColor As Color

        For Each curRow As DataGridViewRow In curGrid.Rows
            tweakID = curRow.Cells("Tweak ID").Value
            rowName = curRow.Cells(rowNameColumn).Value
            ' The color is kept in the cell's style rather than its value, and the panel's
            ' converter turns it into text.
            curColor = curRow.Cells(columnName).Style.BackColor
            tempVal = frmMain.panFactionColors.ConvertColorToInt(curColor)
            textToExport.Add(tweakID & " = " & rowName & " = " & columnName & " = " & tempVal)
        Next

    End Sub

    Private Sub AddPlayerFactionColor()

        Dim curColor As Color
        Dim tempVal As String

        ' Takes the player color label's background; the tweak name and row text on the output
        ' line are fixed strings.
        curColor = frmMain.panFactionColors.lblPlayerFactionColor.BackColor
        tempVal = frmMain.panFactionColors.ConvertColorToInt(curColor)
        textToExport.Add("Color_PlayerKingdom_Conversation = Player Faction = Color = " & tempVal)

    End Sub

    Private Sub WriteToFile(ByVal savePath As String)
        Dim sw As System.IO.StreamWriter
        ' This StreamWriter constructor creates the file, or overwrites it if it already exists.
        sw = New System.IO.StreamWriter(savePath)

        For Each textLine As String In textToExport
            sw.WriteLine(textLine)
        Next

        ' Close flushes the buffered lines to disk and releases the file.
        sw.Close()

    End Sub

End Class
End Namespace
