' Declares class ucGettingStarted within MB_test; its body here holds no members.
Namespace MB_test
Public Class ucGettingStarted

End Class
End Namespace
