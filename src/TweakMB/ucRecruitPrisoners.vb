Namespace TweakMB
Public Class ucRecruitPrisoners

    Private Sub Input_ValueChanged(sender As Object, e As System.EventArgs) Handles numModifier.ValueChanged, numMoraleLost.ValueChanged, numRecruitInterval.ValueChanged
        UpdateLabel()
    End Sub

    Private Sub Input_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles numModifier.KeyUp, numMoraleLost.KeyUp, numRecruitInterval.KeyUp
        UpdateLabel()
    End Sub

    ''' <summary>
    ''' Sums up the three values in one line. Nothing here says how the game combines them, so
    ''' they are shown as they are.
    ''' </summary>
    Public Sub UpdateLabel()
        lblSummary.Text = "Modifier " & Format(numModifier.Value, "0") & ", morale lost " & Format(numMoraleLost.Value, "0") & ", recruitment interval " & Format(numRecruitInterval.Value, "0")
    End Sub

End Class
End Namespace
