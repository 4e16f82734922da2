' Declares the ucReputationLady class in the MB_test namespace; the class has no members.
Namespace MB_test
Public Class ucReputationLady

End Class
End Namespace
