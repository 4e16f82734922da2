Namespace TweakMB
''' <summary>
''' Declares the class with no members in its body, so it adds no behaviour.
''' </summary>
Public Class ucMisc

End Class
End Namespace
