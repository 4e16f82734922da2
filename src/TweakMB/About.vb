' Handles the About dialog: one link opens a forum page, another opens an icon site, and the Close
' button only hides the form.
Namespace TweakMB
Public Class About

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://forums.taleworlds.com/index.php?topic=46290.0")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding keeps the instance, so ShowDialog can show it again.
        Me.Hide()
    End Sub


    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://icons.example/")
    End Sub
End Class
End Namespace
