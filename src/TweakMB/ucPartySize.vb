' Declares class ucPartySize in namespace TweakMB, with an empty body.
Namespace TweakMB
Public Class ucPartySize

End Class
End Namespace
