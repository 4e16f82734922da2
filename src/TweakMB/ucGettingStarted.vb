' Declares ucGettingStarted in the TweakMB namespace as a class with no members.
Namespace TweakMB
Public Class ucGettingStarted

End Class
End Namespace
