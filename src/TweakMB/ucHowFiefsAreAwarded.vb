' Declares the class ucHowFiefsAreAwarded in the TweakMB namespace, with no members.
Namespace TweakMB
Public Class ucHowFiefsAreAwarded

End Class
End Namespace
