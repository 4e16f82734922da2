' Declares the ucPartySize class in the MB_test namespace, with no members.
Namespace MB_test
Public Class ucPartySize

End Class
End Namespace
