' Declares a public class with no members, so it adds no behavior.
Namespace MB_test
Public Class ucRightToRule

End Class
End Namespace
