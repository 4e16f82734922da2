' Declares the class ucReinforcements with no members, fields or behaviour of its own.
Namespace MB_test
Public Class ucReinforcements

End Class
End Namespace
