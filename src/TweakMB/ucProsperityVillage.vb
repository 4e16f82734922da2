' Declares the class ucProsperityVillage, which has no members in this file.
Namespace TweakMB
Public Class ucProsperityVillage

End Class
End Namespace
