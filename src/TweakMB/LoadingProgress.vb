' Collects loading messages in a text box, one per line, and clears both that box and the
' disabled-tweaks grid when ResetProgress starts a new load.
Namespace TweakMB
Public Class LoadingProgress
    ''' <summary>
    ''' Update the loading progress info
    ''' </summary>
    ''' <param name="updateMessage"></param>
    ''' <remarks></remarks>
    Public Sub UpdateProgress(ByVal updateMessage As String)
        Dim strMessage As String

        strMessage = txtLoadingProgress.Text
        ' An empty box takes the message as is, so the text never begins with a blank line.
        If strMessage = "" Then
            strMessage = updateMessage
        Else
            strMessage = strMessage & vbCrLf & updateMessage
        End If
        txtLoadingProgress.Text = strMessage
        ' DoEvents lets the form repaint, so each message shows while the caller keeps working.
        Application.DoEvents()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Hiding rather than closing keeps the form and its text for later calls.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Reset the Loading Progress box
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ResetProgress()
        txtLoadingProgress.Text = ""
        gridDisabledTweaks.DataSource = Nothing
        gridDisabledTweaks.Refresh()
    End Sub
End Class
End Namespace
