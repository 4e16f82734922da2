' Declares a public class in namespace MB_test that defines no members.
Namespace MB_test
Public Class ucHonorOther

End Class
End Namespace
