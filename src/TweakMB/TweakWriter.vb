' Edits module text files held in memory by a ModuleFileHolder, then writes the changed files back
' to disk. New values come from a tweak's control or from grid rows. They are written into one
' space-separated field of a line, replace the line after a tweak's line, or add and remove
' conversation lines. Each edit sets HasNewValues on the affected file. WriteChangesToFiles must
' run after the edits, because only flagged files are saved and nothing reaches disk before that
' call.
Namespace TweakMB
Public Class TweakWriter

    Dim _tweakData As TweakLibrary
    Dim _tweakDataSpecial As TweakLibrarySpecial
    Dim _moduleData As ModuleFileHolder
    Sub New(ByVal tweakData As TweakLibrary, ByVal tweakDataSpecial As TweakLibrarySpecial, ByVal moduleData As ModuleFileHolder)
        _tweakData = tweakData
        _tweakDataSpecial = tweakDataSpecial
        _moduleData = moduleData
    End Sub
    ''' <summary>
    ''' Reads the control late-bound, so it must expose enabled and value. An empty string comes
    ''' back when there is no control, when it is disabled, or when it is a DataGridView.
    ''' </summary>
    Public Function GetNewValue(ByVal curTweak As SingleTweak) As String
        Dim curItem As Object = curTweak.GetControlObject
        If Not curItem Is Nothing Then
            If curItem.enabled Then
                If Not TypeOf (curItem) Is DataGridView Then
                    Return curItem.value
                End If
            End If
        End If
        Return ""
    End Function
    Public Sub AddValueToModuleText(ByVal curTweak As SingleTweak, ByVal newValue As String)
        Dim lineText() As String
        Dim fieldText As String
        Dim allText() As String
        Dim newLineText As String
        ' A FieldID of zero or less means there is no field to edit, so nothing changes.
        If curTweak.FieldID > 0 Then
            If curTweak.ModuleFileName = "Simple_Triggers" And curTweak.FieldID = 1 Then
                ' For field 1 of Simple_Triggers, the value is truncated toward zero and given six
                ' decimals. For example, "2.7" becomes "2.000000". Text that is not numeric throws
                ' here.
                Dim temp As Integer = Fix(CObj(newValue))
                newValue = temp & ".000000"
            End If
            allText = _moduleData.GetModuleFile(curTweak.ModuleFileName).AllLines
            fieldText = allText(curTweak.LineIndex)
            ' Splitting on single spaces makes doubled spaces yield empty fields, and FieldIndex
            ' counts those too. An index past the last field throws.
            lineText = Split(fieldText, " ")
            lineText(curTweak.FieldIndex) = newValue
            newLineText = Join(lineText, " ")
            allText(curTweak.LineIndex) = newLineText
            _moduleData.GetModuleFile(curTweak.ModuleFileName).AllLines = allText
            _moduleData.GetModuleFile(curTweak.ModuleFileName).HasNewValues = True
        End If
    End Sub
    Public Sub AddValueToModuleTextSpecial(ByVal moduleFile As String, ByVal lineIndex As Integer, ByVal fieldIndex As Integer, ByVal newValue As String)
        '----- adds value to the special tweaks that are not part of the actual tweaklibraryspecial class
        Dim lineText() As String
        Dim fieldText As String
        Dim allText() As String
        Dim newLineText As String
        allText = _moduleData.GetModuleFile(moduleFile).AllLines
        fieldText = allText(lineIndex)
        lineText = Split(fieldText, " ")
        lineText(fieldIndex) = newValue
        newLineText = Join(lineText, " ")
        allText(lineIndex) = newLineText
        _moduleData.GetModuleFile(moduleFile).AllLines = allText
        _moduleData.GetModuleFile(moduleFile).HasNewValues = True
    End Sub
    Public Sub AddMeetToMenuLineToModuleText(ByVal curTweak As SingleTweak, ByVal newValue As String)
        Dim allText() As String
        allText = _moduleData.GetModuleFile(curTweak.ModuleFileName).AllLines
        ' Replaces the whole line after LineIndex rather than a field within it.
        allText(curTweak.LineIndex + 1) = newValue
        _moduleData.GetModuleFile(curTweak.ModuleFileName).AllLines = allText
        _moduleData.GetModuleFile(curTweak.ModuleFileName).HasNewValues = True
    End Sub
    Public Sub TavernKeepersBuyPrisonersHandler(ByVal addTweak As Boolean, ByVal textToAddAfter As String, ByVal newValue As String)
        Dim allText() As String
        Dim newList As Collection
        newList = New Collection
        allText = _moduleData.GetModuleFile("Conversation").AllLines
        For i = 0 To UBound(allText)
            ' Every ransom-broker line is dropped whatever addTweak is. A False call therefore
            ' removes the tweak, and a True call re-adds it without duplicating earlier copies.
            ' The new line goes after every line containing textToAddAfter, so several matches
            ' insert several copies.
            If InStr(allText(i), "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners ") <= 0 Then
                newList.Add(allText(i))
                If addTweak And InStr(allText(i), textToAddAfter) > 0 Then
                    newList.Add(newValue)
                End If
            End If
        Next
        ' Collection indexes start at 1, which is why the copy below shifts by one into the
        ' zero-based array.
        Dim newArray(newList.Count - 1) As String
        For i = 1 To newList.Count
            newArray(i - 1) = newList(i)
        Next
        _moduleData.GetModuleFile("Conversation").AllLines = newArray
        _moduleData.GetModuleFile("Conversation").HasNewValues = True
    End Sub
    Public Sub WriteChangesToFiles()
        For Each curMod In _moduleData.ModuleList
            If curMod.HasNewValues Then
                System.IO.File.WriteAllLines(curMod.FilePath, curMod.AllLines)
            End If
        Next

    End Sub
    Private _updatedTweaks As New List(Of String)
    Public Sub SaveChangesGrid(ByVal curGrid As DataGridView)
        Dim curTweakArray() As String
        Dim curTweakName As String
        Dim curTweak As SingleTweak
        Dim curValue As String
        For Each curRow As DataGridViewRow In curGrid.Rows
            ' A Tweak ID cell can list several tweak names separated by commas; each one is looked
            ' up and written on its own.
            curTweakArray = Split(curGrid.Item("Tweak ID", curRow.Index).Value, ",")
            For t = 0 To UBound(curTweakArray)
                curTweakName = curTweakArray(t)
                curTweak = DatabaseTest.FindTweakByName(curTweakName)
                If Not curTweak Is Nothing Then
                    ' Null cells, empty text and values equal to OriginalValue are skipped, so
                    ' only values the user actually changed are written into the module text.
                    If Not IsDBNull(curGrid.Item(curTweak.ColumnNameCurrent, curRow.Index).Value) Then
                        curValue = curGrid.Item(curTweak.ColumnNameCurrent, curRow.Index).Value
                        If curValue <> "" Then
                            If curValue <> curTweak.OriginalValue Then
                                AddValueToModuleText(curTweak, curValue)

                            End If
                        End If
                    End If
                End If
            Next
        Next
    End Sub
End Class
End Namespace
