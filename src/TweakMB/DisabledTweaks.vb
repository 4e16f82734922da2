' Clicking Button1 resizes every grid column to fit its cell contents.
Namespace TweakMB
Friend Class DisabledTweaks

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        gridDisabledTweaks.AutoResizeColumns()
    End Sub
End Class
End Namespace
