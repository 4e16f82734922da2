' Declares the public class ucFoodConsumption in MB_test, which holds no members or behavior.
Namespace MB_test
Public Class ucFoodConsumption

End Class
End Namespace
