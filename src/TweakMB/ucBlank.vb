' Declares an empty class in the TweakMB namespace, with no members of its own.
Namespace TweakMB
Public Class ucBlank

End Class
End Namespace
