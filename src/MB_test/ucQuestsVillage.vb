' Declares the public class ucQuestsVillage in MB_test, which holds no members or behavior.
Namespace MB_test
Public Class ucQuestsVillage

End Class
End Namespace
