' Declares class ucMerchants in namespace MB_test; this declaration adds no members.
Namespace MB_test
Public Class ucMerchants

End Class
End Namespace
