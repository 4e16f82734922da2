' Drives a form that shows where a selected tweak sits inside a module file. Picking a name in
' lstTweaks looks the tweak up through DatabaseTest, fills the detail boxes and calls
' SetModuleCode, which shows a window of space-separated fields from the tweak's line with the
' tweak field highlighted. The open button passes the module file's path to the shell. The debug
' button steps through every list entry and relies on the selection handler to refresh
' txtModuleCode before scanning it.
Imports System.IO
Imports System.Drawing.Font

Namespace TweakMB
Public Class TweakViewer
    Private Const DISABLED_TEXT As String = "<disabled>"
    Private Const ERROR_TEXT As String = "<error>"
    ''' <summary>
    ''' Applied only to the highlighted tweak field; the rest of the code box keeps its default
    ''' font.
    ''' </summary>
    Private tweakFont As New Font("Courier New", 18, FontStyle.Bold, GraphicsUnit.Point)

    ''' <summary>
    ''' Each exit path fills every detail box: real values, the disabled marker, or the error marker
    ''' if any lookup or formatting step throws.
    ''' </summary>
    Private Sub lstTweaks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTweaks.SelectedIndexChanged
        Dim selectedTweak As SingleTweak
        Dim selectedTweakName As String
        Try
            selectedTweakName = lstTweaks.SelectedItem
            selectedTweak = DatabaseTest.FindTweakByName(selectedTweakName)
            If selectedTweak IsNot Nothing Then
                ' A negative FieldID marks the tweak as disabled, so it gets the same placeholders
                ' as a tweak that was not found.
                If selectedTweak.FieldID >= 0 Then
                    txtTweakID.Text = selectedTweak.TweakName
                    txtModuleFile.Text = selectedTweak.ModuleFileName
                    txtLineNumber.Text = selectedTweak.LineIndex + 1
                    txtUniqueLineID.Text = selectedTweak.LineID
                    txtLocationWithinLine.Text = "Field " & selectedTweak.FieldID
                    Select Case selectedTweak.LinesToSkip
                        Case 0
                            lblLinesToSkip.Text = "Tweak is located on the same line as the unique line ID."
                        Case 1
                            lblLinesToSkip.Text = "Tweak is located 1 line after the unique line ID."
                        Case Else
                            ' Fills in the count, so a LinesToSkip of 3 reads "located 3 lines
                            ' after".
                            lblLinesToSkip.Text = Replace("Tweak is located XXX lines after the unique line ID.", "XXX", selectedTweak.LinesToSkip)
                    End Select

                    SetModuleCode(selectedTweak)
                Else
                    lblLinesToSkip.Text = DISABLED_TEXT
                    txtTweakID.Text = DISABLED_TEXT
                    txtModuleFile.Text = DISABLED_TEXT
                    txtLineNumber.Text = DISABLED_TEXT
                    txtUniqueLineID.Text = DISABLED_TEXT
                    txtLocationWithinLine.Text = DISABLED_TEXT
                    txtModuleCode.Text = DISABLED_TEXT
                End If
            Else
                lblLinesToSkip.Text = DISABLED_TEXT
                txtTweakID.Text = DISABLED_TEXT
                txtModuleFile.Text = DISABLED_TEXT
                txtLineNumber.Text = DISABLED_TEXT
                txtUniqueLineID.Text = DISABLED_TEXT
                txtLocationWithinLine.Text = DISABLED_TEXT
                txtModuleCode.Text = DISABLED_TEXT
            End If
        Catch ex As Exception
            txtTweakID.Text = ERROR_TEXT
            txtModuleFile.Text = ERROR_TEXT
            txtLineNumber.Text = ERROR_TEXT
            txtUniqueLineID.Text = ERROR_TEXT
            txtLocationWithinLine.Text = ERROR_TEXT
            txtModuleCode.Text = ERROR_TEXT
        End Try
    End Sub

    ''' <summary>
    ''' The numFieldsBeforeTweakValue and numFieldsAfterTweakValue controls set the width of the
    ''' shown window of fields around the tweak field.
    ''' </summary>
    Private Sub SetModuleCode(ByVal selectedTweak As SingleTweak)
        Dim maxIndex As Integer
        Dim minIndex As Integer
        Dim tweakFieldIndex As Integer
        Dim colourStartPos As Integer = -1, colourLength As Integer = -1
        Dim tweakColor As Color
        Dim tweakLine As String
        Dim lineFields() As String
        Dim fieldsBeforeTweakValue As Integer = numFieldsBeforeTweakValue.Value
        Dim fieldsAfterTweakValue As Integer = numFieldsAfterTweakValue.Value
        Dim database As ModuleFileHolder = DatabaseTest.GetModuleData()
        Dim moduleLines() As String = database.GetModuleFile(selectedTweak.ModuleFileName).AllLines
        Dim moduleCode As String

        tweakLine = moduleLines(selectedTweak.LineIndex)
        ' Fields are split on single spaces, so FieldIndex counts tokens on the raw line.
        lineFields = Split(tweakLine, " ")
        tweakFieldIndex = selectedTweak.FieldIndex

        ' Clamps the window to the line's fields. With 5 fields, a tweak at index 1 and 3 before /
        ' 3 after, the range is 0 to 4.
        minIndex = GetMax(0, tweakFieldIndex - fieldsBeforeTweakValue)
        maxIndex = GetMin(UBound(lineFields), tweakFieldIndex + fieldsAfterTweakValue)
        moduleCode = ""
        For i As Integer = minIndex To maxIndex
            If i = tweakFieldIndex Then
                ' Every field is appended after a leading space, so the tweak field begins one
                ' character past the current length. For fields "a bb" with the tweak at index 1:
                ' moduleCode is " a" (length 2), so the start is 3, the zero-based position of the
                ' first "b".
                colourStartPos = Len(moduleCode) + 1
                colourLength = Len(lineFields(i))
            End If
            moduleCode = moduleCode & " " & lineFields(i)
        Next

        txtModuleCode.Text = moduleCode

        tweakColor = Color.Red
        ' Highlighting must follow the Text assignment, because setting Text resets any earlier
        ' formatting.
        txtModuleCode.Select(colourStartPos, colourLength)
        txtModuleCode.SelectionFont = tweakFont
        txtModuleCode.SelectionColor = tweakColor
    End Sub

    Private Function GetMax(ByVal value1 As Integer, ByVal value2 As Integer)
        If value1 > value2 Then
            Return value1
        Else
            Return value2
        End If
    End Function

    Private Function GetMin(ByVal value1 As Integer, ByVal value2 As Integer)
        If value1 < value2 Then
            Return value1
        Else
            Return value2
        End If
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenModuleFile.Click
        Dim moduleFileName As String

        moduleFileName = txtModuleFile.Text
        ' The placeholder text means no tweak is loaded, so there is no file to open.
        If moduleFileName <> DISABLED_TEXT Then
            OpenModuleFile(moduleFileName)
        End If
    End Sub

    Private Sub OpenModuleFile(ByVal moduleName As String)
        Dim moduleData As ModuleFileHolder = DatabaseTest.GetModuleData()
        Dim moduleFilePath As String = moduleData.GetModuleFile(moduleName).FilePath

        ' Opens the module file with whatever program the shell associates with it.
        System.Diagnostics.Process.Start(moduleFilePath)
    End Sub

    Private Sub FindValueInTweakCode()
        Dim itemCount As Integer = lstTweaks.Items.Count
        Dim foundTweaks As New List(Of String)
        Dim tweakName As String = ""
        Dim moduleCode As String = ""
        ' The relative path writes debug.txt into the current working directory.
        Dim writer As New StreamWriter("debug.txt")

        For i As Integer = 0 To lstTweaks.Items.Count - 1
            ' Setting SelectedIndex fires lstTweaks_SelectedIndexChanged, which rebuilds
            ' txtModuleCode for this entry before it is read below.
            lstTweaks.SelectedIndex = i
            tweakName = lstTweaks.Items(i)
            moduleCode = txtModuleCode.Text

            ' Each match writes one line to debug.txt: the tweak name and the shown code,
            ' separated by a comma.
            If (InStr(moduleCode, "2108 ") > 0) Or (InStr(moduleCode, "2123 ") > 0) Then
                writer.WriteLine(tweakName & ", " & moduleCode)
                foundTweaks.Add(tweakName)
            End If
        Next

        writer.Close()
    End Sub

    Private Sub btnDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDebug.Click
        FindValueInTweakCode()
    End Sub
End Class
End Namespace
