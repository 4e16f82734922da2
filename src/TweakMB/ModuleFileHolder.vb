Namespace TweakMB
''' <summary>
''' Holds the loaded module text files by the names given in DatabaseTest.SetTextFileObjects, for
''' example "Factions" or "Item_Kinds".
''' </summary>
Public Class ModuleFileHolder
    Private _moduleFiles As New Dictionary(Of String, ModuleTextFile)

    Public Sub AddModuleFile(ByVal moduleFile As ModuleTextFile)
        _moduleFiles.Add(moduleFile.Name, moduleFile)
    End Sub

    ''' <summary>
    ''' The name must match exactly; an unknown name gives Nothing.
    ''' </summary>
    Public Function GetModuleFile(ByVal name As String) As ModuleTextFile
        Dim moduleFile As ModuleTextFile = Nothing
        _moduleFiles.TryGetValue(name, moduleFile)
        Return moduleFile
    End Function

    Public ReadOnly Property ModuleList As IEnumerable(Of ModuleTextFile)
        Get
            Return _moduleFiles.Values
        End Get
    End Property
End Class
End Namespace
