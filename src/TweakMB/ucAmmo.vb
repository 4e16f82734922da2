' Declares ucAmmo in TweakMB, with three empty regions and no members.
Namespace TweakMB
Public Class ucAmmo

#Region "None / Unused"

#End Region

#Region "Training Ground"

#End Region

#Region "User / Player"

#End Region

End Class
End Namespace
