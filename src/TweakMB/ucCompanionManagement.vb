' Declares an empty public class with no members, state or behavior.
Namespace TweakMB
Public Class ucCompanionManagement

End Class
End Namespace
