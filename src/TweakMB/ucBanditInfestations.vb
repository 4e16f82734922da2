' Declares ucBanditInfestations as a public class in TweakMB, with no members.
Namespace TweakMB
Public Class ucBanditInfestations

End Class
End Namespace
