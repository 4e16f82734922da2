' Hides this window when Button1 is clicked, without closing it.
Namespace MB_test
Public Class ModLoadInfo

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub
End Class
End Namespace
