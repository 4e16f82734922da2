' Declares class ucCompanionManagement within MB_test; its body here holds no members.
Namespace MB_test
Public Class ucCompanionManagement

End Class
End Namespace
