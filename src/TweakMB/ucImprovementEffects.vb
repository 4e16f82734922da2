' Declares the empty class ucImprovementEffects inside the TweakMB namespace.
Namespace TweakMB
Public Class ucImprovementEffects

End Class
End Namespace
