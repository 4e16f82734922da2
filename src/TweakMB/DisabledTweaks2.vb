' Lets the user show or hide the grid rows whose disabled reason marks the tweak as unsupported,
' driven by a checkbox.
Namespace TweakMB
Public Class DisabledTweaks2

    Private Sub chkShowUnsupported_CheckedChanged(sender As Object, e As EventArgs) Handles chkShowUnsupported.CheckedChanged
        If chkShowUnsupported.Checked = True Then
            SetUnsupportedTweakVisibility(True)
        Else
            SetUnsupportedTweakVisibility(False)
        End If
    End Sub

    Public Sub SetUnsupportedTweakVisibility(unsupportedAreVisible As Boolean)
        'Turn off selections if visibility is being turned off so current cell not invisible.
        gridDisabledTweaks.CurrentCell = Nothing
        For Each r As System.Windows.Forms.DataGridViewRow In gridDisabledTweaks.Rows
            ' Only rows holding this exact reason text are changed; rows with any other reason
            ' keep their visibility, whichever way it is set.
            If r.Cells("Disabled Reason").Value = "Tweak not supported" Then r.Visible = unsupportedAreVisible
        Next
    End Sub

End Class
End Namespace
