' Reads an exported tweak file back into the controls and grids on frmMain. MasterTweakImporter
' loads every line into importText, runs the standard-tweak import, then runs one pass per special
' section. Each pass finds its header with FindTextIndex and reads the lines after it until a
' blank line or the end of the file. Standard lines are "name = value" pairs sent to the tweak's
' control according to its control type; special lines carry four "="-separated fields that pick a
' grid row and column. Any exception stops the remaining steps and shows one error message.
Namespace TweakMB
Public Class TweakImporter
    ''' <summary>
    ''' Holds the whole file, one entry per line, and is shared by every import step and by
    ''' FindTextIndex.
    ''' </summary>
    Private importText() As String

    Public Sub MasterTweakImporter()
        Dim dlgBox As New OpenFileDialog

        Dim loadTweaks As DialogResult
        Dim fileLocation As String

        loadTweaks = dlgBox.ShowDialog()

        If loadTweaks = System.Windows.Forms.DialogResult.OK Then
            Try
                fileLocation = dlgBox.FileName
                importText = System.IO.File.ReadAllLines(fileLocation)

                ImportStandardTweaks()

                ImportSpecialGridTweaks("AMMO VALUES", frmMain.panItemTest.gridAmmo, "Ammo name")
                ImportSpecialGridTweaks("RELOAD VALUES", frmMain.panReloadTest.gridReload, "Weapon name")
                ImportSpecialGridTweaks("SKILLS VALUES", frmMain.panSkills.gridSkills, "Skill name")
                ImportSpecialGridTweaks("BANDIT PARTY SIZE VALUES", frmMain.panPartySizeBandits.gridPartyTemplates, "Party name")
                ImportFactionColorTweaks("FACTION COLOR VALUES", frmMain.panFactionColors.gridFactionColors, "Faction Name")

                Dim msg As String
                msg = "Tweak values successfully imported!"
                MsgBox(msg, MsgBoxStyle.Information)

            Catch ex As Exception
                Dim msg As String

                msg = "TweakMB encountered an error while attempting to import the selected tweak values. " & _
                      "Import may not have been successful."
                MsgBox(msg, MsgBoxStyle.Critical)
            End Try
        End If

    End Sub

    Private Sub ImportStandardTweaks()
        Dim startLine, curLine As Integer
        Dim textLine As String
        Dim valuePairs() As String
        Dim tweakName, tweakValue As String
        Dim curTweak As SingleTweak
        Dim curControl As Control

        startLine = FindTextIndex("STANDARD TWEAK VALUES")

        ' The header must exist and have at least one line after it; UBound is the last index, so
        ' a header on the final line imports nothing.
        If startLine >= 0 AndAlso startLine < UBound(importText) Then
            curLine = startLine + 1

            Do
                textLine = Trim(importText(curLine))

                If textLine <> "" Then
                    ' An exported line such as Name = 25 splits into "Name " and " 25", and both
                    ' are trimmed. A line with no "=" has no second element, so it raises an
                    ' exception that the caller's catch reports.
                    valuePairs = Split(textLine, "=")
                    tweakName = Trim(valuePairs(0))
                    tweakValue = Trim(valuePairs(1))

                    curTweak = DatabaseTest.FindTweakByName(tweakName)

                    ' A name the database lookup doesn't recognise is skipped, and so is a tweak
                    ' with no control or a disabled one.
                    If curTweak IsNot Nothing Then
                        curControl = curTweak.GetControlObject()

                        If curControl IsNot Nothing Then
                            If curControl.Enabled = True Then
                                If TypeOf curControl Is NumericUpDown Then
                                    Dim currentNum As NumericUpDown = curControl

                                    ' The text is compared with the control's Decimal bounds and
                                    ' clamped: 500 against a Maximum of 100 is stored as 100, and
                                    ' -5 against a Minimum of 0 is stored as 0.
                                    If tweakValue > currentNum.Maximum Then
                                        tweakValue = currentNum.Maximum
                                    ElseIf tweakValue < currentNum.Minimum Then
                                        tweakValue = currentNum.Minimum
                                    End If

                                    currentNum.Value = tweakValue

                                ElseIf TypeOf curControl Is CheckBox Then
                                    Dim curCheckBox As CheckBox = curControl
                                    ' Only the exact text Checked ticks the box; any other value
                                    ' clears it.
                                    If tweakValue = "Checked" Then
                                        curCheckBox.Checked = True
                                    Else
                                        curCheckBox.Checked = False
                                    End If

                                ElseIf TypeOf curControl Is DataGridView Then
                                    Dim curGrid As DataGridView = curControl
                                    UpdateGridValue2(curGrid, tweakValue, curTweak)

                                ElseIf TypeOf curControl Is Label Then
                                    ' A label control holds a color. The integer value is
                                    ' converted and applied both as this label's background and as
                                    ' the foreground of the player faction text label.
                                    Dim curLabel As Label = curControl
                                    curLabel.BackColor = frmMain.panFactionColors.ConvertIntToColor(tweakValue)
                                    frmMain.panFactionColors.lblPlayerFactionColorText.ForeColor = frmMain.panFactionColors.ConvertIntToColor(tweakValue)

                                End If

                            End If

                        End If

                    End If

                    curLine = curLine + 1

                Else
                    ' A blank line ends the standard section, so the special sections after it are
                    ' not read here.
                    Exit Do

                End If

            Loop Until textLine = "" Or curLine > UBound(importText)
        End If

    End Sub

    Private Sub ImportSpecialGridTweaks(ByVal headerText As String, ByVal curGrid As DataGridView, ByVal detailColumnName As String)
        Dim startLine, curLine As Integer
        Dim textLine As String
        Dim valuePairs() As String
        Dim tweakName, rowValue, columnName, columnValue As String
        Dim curTable As DataTable
        Dim updateRow As DataRow

        startLine = FindTextIndex(headerText)

        If startLine >= 0 AndAlso startLine < UBound(importText) Then
            curLine = startLine + 1

            Do
                textLine = Trim(importText(curLine))

                If textLine <> "" Then
                    valuePairs = Split(textLine, "=")
                    tweakName = Trim(valuePairs(0))
                    rowValue = Trim(valuePairs(1))
                    columnName = Trim(valuePairs(2))
                    columnValue = Trim(valuePairs(3))

                    ' Rows are changed in the grid's bound DataTable, not through the grid's
                    ' cells.
                    curTable = curGrid.DataSource

                    ' For some reason, third column (detail value) values within the Item Use values don't properly compare
                    ' with the value imported from the tweak file, when comparing as string variables. So I cast them both
                    ' as objects instead in order to force a comparison that returns values.

                    For Each updateRow In curTable.Rows
                        ' Every row whose Tweak ID and row-name column both match gets the value,
                        ' so duplicate rows are all updated. A row name in the file that matches
                        ' no row is ignored.
                        If updateRow("Tweak ID") = tweakName And updateRow(detailColumnName) = rowValue Then
                            updateRow(columnName) = columnValue
                        End If
                    Next

                End If

                ' A blank line also advances the counter, but the Loop Until test then ends the
                ' section.
                curLine = curLine + 1

            Loop Until textLine = "" Or curLine > UBound(importText)
        End If

    End Sub

    Private Sub ImportFactionColorTweaks(ByVal headerText As String, ByVal curGrid As DataGridView, ByVal detailColumnName As String)
        Dim startLine, curLine As Integer
        Dim textLine As String
        Dim valuePairs() As String
        Dim tweakName, rowValue, columnName, columnValue As String
        Dim updateRow As DataGridViewRow
        startLine = FindTextIndex(headerText)

        If startLine >= 0 AndAlso startLine < UBound(importText) Then
            curLine = startLine + 1

            Do
                textLine = Trim(importText(curLine))

                If textLine <> "" Then
                    valuePairs = Split(textLine, "=")
                    tweakName = Trim(valuePairs(0))
                    rowValue = Trim(valuePairs(1))
                    columnName = Trim(valuePairs(2))
                    columnValue = Trim(valuePairs(3))

                    ' Colors live in cell styles here, so the rows are walked in the DataGridView
                    ' itself rather than in a DataTable.
                    For Each updateRow In curGrid.Rows
                        If updateRow.Cells("Tweak ID").Value = tweakName And updateRow.Cells(detailColumnName).Value = rowValue Then
                            ' columnName comes from the file (Color in exported lines), so the
                            ' color is set on that cell's style.
                            updateRow.Cells(columnName).Style.BackColor = frmMain.panFactionColors.ConvertIntToColor(columnValue)

                            ' Change the Sample color so that it's not the same color as the text
                            updateRow.Cells("Sample").Style.ForeColor = frmMain.panFactionColors.ConvertIntToColor(columnValue)

                        End If
                    Next

                End If

                curLine = curLine + 1

            Loop Until textLine = "" Or curLine > UBound(importText)

        End If

    End Sub

    ''' <summary>
    ''' Returns the index of the first line that contains the text anywhere, or -1 if none does. The
    ''' first match wins, so if a section name also appears on an earlier line, that earlier line is
    ''' returned.
    ''' </summary>
    Private Function FindTextIndex(ByVal textToFind As String) As Integer

        For ii As Integer = 0 To UBound(importText)
            If InStr(importText(ii), textToFind) > 0 Then
                Return ii
            End If
        Next

        Return -1

    End Function

    ''' <summary>
    ''' Sets the ColumnNameCurrent cell on every grid row whose comma-separated Tweak ID list
    ''' contains the tweak name, working through the grid cells and then clearing the selection.
    ''' </summary>
    Private Sub UpdateGridValue(ByVal curGrid As DataGridView, ByVal tweakValue As String, ByVal curTweak As SingleTweak)

        ' For gridAmmo and gridReload; multiple tweaks

        For Each curRow As DataGridViewRow In curGrid.Rows

            Dim curTweakID As String, tweakIDs() As String
            curTweakID = curRow.Cells("Tweak ID").Value
            ' A Tweak ID of A,B splits into A and B; each entry is compared exactly, without
            ' trimming.
            tweakIDs = Split(curTweakID, ",")

            For tt As Integer = 0 To UBound(tweakIDs)
                If tweakIDs(tt) = curTweak.TweakName Then
                    curRow.Cells(curTweak.ColumnNameCurrent).Selected = True
                    curRow.Cells(curTweak.ColumnNameCurrent).Value = tweakValue
                    curGrid.FirstDisplayedCell.Selected = True
                    curGrid.ClearSelection()
                    Exit For
                End If
            Next

        Next

    End Sub

    ''' <summary>
    ''' Uses the same matching as UpdateGridValue but writes to the bound DataTable rows, so no cell
    ''' selection is involved. One match per row is enough, hence the Exit For.
    ''' </summary>
    Private Sub UpdateGridValue2(ByVal curGrid As DataGridView, ByVal tweakValue As String, ByVal curTweak As SingleTweak)

        ' For gridPartyTemplates and gridFactionColors

        Dim curTable As DataTable = curGrid.DataSource

        For Each curRow As DataRow In curTable.Rows

            Dim curTweakID As String, tweakIDs() As String
            curTweakID = curRow("Tweak ID")
            tweakIDs = Split(curTweakID, ",")

            For tt As Integer = 0 To UBound(tweakIDs)
                If tweakIDs(tt) = curTweak.TweakName Then
                    curRow(curTweak.ColumnNameCurrent) = tweakValue
                    Exit For
                End If
            Next

        Next

    End Sub

End Class
End Namespace
