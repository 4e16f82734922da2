' Gives the _Scripts structure the instance field that every Visual Basic Structure must declare.
Namespace MB_test
Partial Public Class EFC
    Partial Public Structure _Scripts
        Private filler As Boolean

    End Structure ' _Scripts

End Class
End Namespace
