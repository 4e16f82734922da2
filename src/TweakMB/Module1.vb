' Declares an empty module in the TweakMB namespace, with no members.
Namespace TweakMB
Module Module1

End Module
End Namespace
