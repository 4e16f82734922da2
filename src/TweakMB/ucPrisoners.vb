' Declares the ucPrisoners class in the TweakMB namespace, adding no members.
Namespace TweakMB
Public Class ucPrisoners

End Class
End Namespace
