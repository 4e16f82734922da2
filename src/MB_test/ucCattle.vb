' Declares class ucCattle in namespace MB_test, adding no members or behavior.
Namespace MB_test
Public Class ucCattle

End Class
End Namespace
