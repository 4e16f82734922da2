' Opens the ucCattle class in the TweakMB namespace, and its body here is empty.
Namespace TweakMB
Public Class ucCattle

End Class
End Namespace
