' Declares class ucBlank within MB_test; its body here holds no members.
Namespace MB_test
Public Class ucBlank

End Class
End Namespace
