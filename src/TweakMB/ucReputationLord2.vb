' Declares an empty public class in the TweakMB namespace; it has no members or behavior.
Namespace TweakMB
Public Class ucReputationLord2

End Class
End Namespace
