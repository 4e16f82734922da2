' Declares the class ucReputationLord, which here holds no members or behavior.
Namespace MB_test
Public Class ucReputationLord

End Class
End Namespace
