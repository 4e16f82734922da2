' Recomputes and shows ladder and siege tower build times in hours from three numeric inputs. Each
' KeyUp and ValueChanged handler just calls UpdateLabels, which rereads all three values every
' time, so nothing is kept beyond the label text.
Namespace TweakMB
Public Class ucSieges

    Private Sub numLadderBuildSpeed_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles numLadderDivider.KeyUp
        UpdateLabels()
    End Sub

    Private Sub numLadderBuildSpeed_ValueChanged(sender As Object, e As System.EventArgs) Handles numLadderDivider.ValueChanged
        UpdateLabels()
    End Sub

    Private Sub numSiegeTowerBuildSpeed_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles numSiegeTowerMultiplier.KeyUp
        UpdateLabels()
    End Sub

    Private Sub numSiegeTowerBuildSpeed_ValueChanged(sender As Object, e As System.EventArgs) Handles numSiegeTowerMultiplier.ValueChanged
        UpdateLabels()
    End Sub

    Private Sub numEngiSkill_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles numEngiSkill.KeyUp
        UpdateLabels()
    End Sub

    Private Sub numEngiSkill_ValueChanged(sender As Object, e As System.EventArgs) Handles numEngiSkill.ValueChanged
        UpdateLabels()
    End Sub


    Public Sub UpdateLabels()

        ' The ladder divider's minimum of 1 keeps its division off zero.
        If numLadderDivider.Value > 0 Then
            Dim ladderDivider As Integer = Convert.ToInt32(numLadderDivider.Value)
            Dim siegeTowerMultiplier As Integer = Convert.ToInt32(numSiegeTowerMultiplier.Value)
            Dim engiSkill As Integer = Convert.ToInt32(numEngiSkill.Value)
            ' VB's / gives a Double and Fix truncates toward zero: with skill 4 and divider 3,
            ' (14-4)*2 = 20 and 20/3 ≈ 6.67, giving 6 hours.
            Dim currentLadderTime As Integer = Fix(((14 - engiSkill) * 2) / ladderDivider)
            ' The default uses a fixed divider of 3, so it equals the current time whenever the
            ' divider is 3.
            Dim defaultLadderTime As Integer = Fix((((14 - engiSkill) * 2) / 3))

            lblLadders.Text = Format(currentLadderTime, "0") & " hours (Default is " & Format(defaultLadderTime, "0") & " hours)"

            ' Siege time grows linearly with the multiplier: skill 4 and multiplier 6 give
            ' (15-4)*6 = 66 hours, matching the default, whose multiplier is fixed at 6.
            Dim currentSiegeTime As Integer = Fix((15 - engiSkill) * siegeTowerMultiplier)
            Dim defaultSiegeTime As Integer = Fix((15 - engiSkill) * 6)

            lblSiegeTowers.Text = Format(currentSiegeTime, "0") & " hours (Default is " & Format(defaultSiegeTime, "0") & " hours)"
        End If
    End Sub
End Class
End Namespace
