' Declares a class with no members, fields or behavior of its own.
Namespace MB_test
Public Class ucPartySizeBandits

End Class
End Namespace
