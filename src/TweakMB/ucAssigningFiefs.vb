' Declares ucAssigningFiefs as a public class in TweakMB, with no members.
Namespace TweakMB
Public Class ucAssigningFiefs

End Class
End Namespace
