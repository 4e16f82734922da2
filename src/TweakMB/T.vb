' Declares four private fields and no methods, properties or constructors.
Namespace TweakMB
Public Class T
    Private _Field As Integer
    Private _CurValue As String
    Private _Description As String
    Private _DefaultValue As String

End Class
End Namespace
