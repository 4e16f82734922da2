' Declares ucReputationVillage inside MB_test as a class with no members or behavior.
Namespace MB_test
Public Class ucReputationVillage

End Class
End Namespace
