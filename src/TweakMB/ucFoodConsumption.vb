' Declares ucFoodConsumption in the TweakMB namespace as a class with no members.
Namespace TweakMB
Public Class ucFoodConsumption

End Class
End Namespace
