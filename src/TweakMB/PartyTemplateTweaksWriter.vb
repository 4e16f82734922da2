Namespace TweakMB
Public Class PartyTemplateTweaksWriter
    Private _writer As TweakWriter

    Private _moduleLines As String()

    ''' <summary>
    ''' Loads the Party_Templates lines, then queues a write for each min or max troops cell that
    ''' differs from its original column. Unchanged values are not written.
    ''' </summary>
    Public Function MasterPartyTemplates(ByVal moduleData As ModuleFileHolder, ByVal writer As TweakWriter) As TweakWriter
        _writer = writer
        _moduleLines = moduleData.GetModuleFile("Party_Templates").AllLines

        'write changed values in grid
        With frmMain.panPartySizeBandits.gridPartyTemplates
            Dim dgrow As DataGridViewRow
            Dim lineIndex As Integer
            Dim minIndex As Integer
            Dim maxIndex As Integer
            Dim lineFields() As String
            For Each dgrow In .Rows
                lineIndex = dgrow.Cells("Line Index").Value
                minIndex = dgrow.Cells("Field Index").Value
                ' Max troops is the next field; empty tokens left by repeated spaces are skipped.
                lineFields = Split(_moduleLines(lineIndex), " ")
                maxIndex = minIndex + 1
                While lineFields(maxIndex) = ""
                    maxIndex += 1
                End While
                If CInt(dgrow.Cells("Min troops").Value) <> CInt(dgrow.Cells("Min troops (original)").Value) Then
                    _writer.AddValueToModuleTextSpecial("Party_Templates", lineIndex, minIndex, CStr(dgrow.Cells("Min troops").Value))
                End If
                If CInt(dgrow.Cells("Max troops").Value) <> CInt(dgrow.Cells("Max troops (original)").Value) Then
                    _writer.AddValueToModuleTextSpecial("Party_Templates", lineIndex, maxIndex, CStr(dgrow.Cells("Max troops").Value))
                End If
            Next
        End With
        ' The same writer that was passed in is returned.
        Return _writer
    End Function
End Class
End Namespace
