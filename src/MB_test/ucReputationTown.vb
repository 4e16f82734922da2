' Declares ucReputationTown in the MB_test namespace as a class with no members of its own.
Namespace MB_test
Public Class ucReputationTown

End Class
End Namespace
