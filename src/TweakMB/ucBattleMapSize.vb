' Declares the ucBattleMapSize class, which has no members in this file.
Imports TweakMB_Utilities

Namespace TweakMB
Public Class ucBattleMapSize

End Class
End Namespace
