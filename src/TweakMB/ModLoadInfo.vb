Namespace TweakMB
''' <summary>
''' Displays information when loading a module.
''' </summary>
''' <remarks></remarks>
Public Class ModLoadInfo

    ''' <summary>
    ''' Hides instead of closing, so the same form instance can be shown again.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Hide()
    End Sub
End Class
End Namespace
