' Places the ucTournamentFrequency class, whose declaration has an empty body, in the TweakMB
' namespace.
Namespace TweakMB
Public Class ucTournamentFrequency

End Class
End Namespace
