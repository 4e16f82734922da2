Namespace TweakMB
''' <summary>
''' One module text file held in memory. The lines are read once, when the object is created, and
''' TweakWriter.WriteChangesToFiles writes them back only when HasNewValues is set.
''' </summary>
Public Class ModuleTextFile

    Public ReadOnly Property Name As String
    Public ReadOnly Property FilePath As String
    ''' <summary>
    ''' Read as UTF-8, as the old File.OpenText readers did; WriteAllLines writes the same lines
    ''' back as UTF-8, one line ending after each.
    ''' </summary>
    Public Property AllLines As String()
    Public Property HasNewValues As Boolean

    Public Sub New(ByVal name As String, ByVal filePath As String)
        Me.Name = name
        Me.FilePath = filePath
        AllLines = System.IO.File.ReadAllLines(filePath)
    End Sub
End Class
End Namespace
