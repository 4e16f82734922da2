' Declares an empty class in the TweakMB namespace, with no members of its own.
Namespace TweakMB
Public Class ucBattleMisc

End Class
End Namespace
