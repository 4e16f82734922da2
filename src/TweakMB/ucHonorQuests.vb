' Declares a class whose handler for the base class's Load event has an empty body, so loading
' adds no behaviour.
Namespace TweakMB
Public Class ucHonorQuests

    Private Sub ucHonorQuests_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
