' Declares an empty public class in the namespace, with no members or behavior.
Namespace MB_test
Public Class ucAILords

End Class
End Namespace
