' Declares the ucQuestsLord class in MB_test; this declaration contributes no members.
Namespace MB_test
Public Class ucQuestsLord

End Class
End Namespace
