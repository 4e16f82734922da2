' Declares an empty class in the TweakMB namespace that contributes no members.
Namespace TweakMB
Public Class ucEnemyLordEscapeCaptureRates


End Class
End Namespace
