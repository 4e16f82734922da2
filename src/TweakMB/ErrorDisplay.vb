' Declares an empty ErrorDisplay class with no members.
Namespace TweakMB
Public Class ErrorDisplay

End Class
End Namespace
