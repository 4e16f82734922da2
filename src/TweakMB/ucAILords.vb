' Declares the public class ucAILords inside the TweakMB namespace, adding no members.
Namespace TweakMB
Public Class ucAILords

End Class
End Namespace
