' Declares an empty class in the TweakMB namespace, with no members.
Namespace TweakMB
Public Class ucReputationLord3



End Class
End Namespace
