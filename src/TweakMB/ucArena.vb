' Declares a public class with no members, so it holds no state and defines no behavior.
Namespace TweakMB
Public Class ucArena

End Class
End Namespace
