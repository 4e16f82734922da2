' Declares the public class ucQuestsLady in MB_test with an empty body.
Namespace MB_test
Public Class ucQuestsLady

End Class
End Namespace
