' Turns the build-speed, engineering-effect, engineering-skill and added-days number boxes into
' preview labels that show the days and denars each village improvement takes. Each KeyUp and
' ValueChanged handler recomputes the labels, so both typing and spinning refresh the preview. A
' build-speed change refreshes both label sets because both divide by it. The other inputs feed
' only the lower set, where CalculateNumberToSubtractFrom turns the effect percentage into the
' starting point of the skill multiplier.
Namespace TweakMB
Public Class ucVillageImprovements


    ' -------------------- SETTINGS FOR IMPROVEMENT TIMES TAB ---------------------

    Private Sub numBuildSpeed_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numBuildSpeed.KeyUp

        UpdateLabelsTop()
        UpdateLabelsBottom()

    End Sub

    Private Sub numBuildSpeed_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numBuildSpeed.ValueChanged

        UpdateLabelsTop()
        UpdateLabelsBottom()

    End Sub

    Private Sub numEngiEffect_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numEngiEffect.KeyUp

        UpdateLabelsBottom()

    End Sub

    Private Sub numEngiEffect_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numEngiEffect.ValueChanged

        UpdateLabelsBottom()

    End Sub

    Private Sub numDaysAdded_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numDaysAdded.KeyUp

        UpdateLabelsBottom()

    End Sub

    Private Sub numDaysAdded_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numDaysAdded.ValueChanged

        UpdateLabelsBottom()

    End Sub

    Private Sub numEngiSkillLevel_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numEngiSkillLevel.KeyUp

        UpdateLabelsBottom()

    End Sub

    Private Sub numEngiSkillLevel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numEngiSkillLevel.ValueChanged

        UpdateLabelsBottom()

    End Sub

    ''' <summary>
    ''' Updates the day count for all timers on the settings tab.
    ''' </summary>
    Sub UpdateLabelsTop()

        ' Guards against dividing by zero; at zero the labels keep their previous text.
        If numBuildSpeed.Value <> 0 Then
            ' Days equal the base value divided by build speed, rounded to whole days by Format
            ' "0"; a build speed of 100 gives 8000 / 100 = 80, the stated default.
            lblManorBuildSpeed.Text = "Manor: " & Format(8000 / numBuildSpeed.Value, "0") & " days (Default is 80 days)"
            lblMillBuildSpeed.Text = "Mill: " & Format(6000 / numBuildSpeed.Value, "0") & " days (Default is 60 days)"
            lblWatchTowerBuildSpeed.Text = "Watch Tower: " & Format(5000 / numBuildSpeed.Value, "0") & " days (Default is 50 days)"
            lblSchoolBuildSpeed.Text = "School: " & Format(9000 / numBuildSpeed.Value, "0") & " days (Default is 90 days)"
            lblMessengerPostBuildSpeed.Text = "Messenger Post: " & Format(4000 / numBuildSpeed.Value, "0") & " days (Default is 40 days)"
        End If
    End Sub

    ''' <summary>
    ''' Updates the day count for all timers on the settings tab, taking Engineering Skill and additional days into account.
    ''' </summary>
    Sub UpdateLabelsBottom()

        Dim intNumberToSubtractFrom As Integer = CalculateNumberToSubtractFrom()

        ' Each skill level removes one twentieth from the multiplier; with effect 50 the start is
        ' 20, so skill 0 gives 20 / 20 = 1 and skill 10 gives 0.5, halving both days and cost.
        Dim dblEngiFinalEffect As Double = (intNumberToSubtractFrom - numEngiSkillLevel.Value) / 20

        If numBuildSpeed.Value <> 0 Then
            ' Added days join the speed-adjusted time before the multiplier applies, while cost
            ' scales only the base value; with speed 100, 3 added days and multiplier 1, this
            ' gives 83 days and 8000 denars.
            lblManorBuildSpeedFinal.Text = "Manor: " & Format((8000 / numBuildSpeed.Value + numDaysAdded.Value) * dblEngiFinalEffect, "0") & " days, " & Format(8000 * dblEngiFinalEffect, "0") & " denars (Default is 83 days, 8000 denars)"
            lblMillBuildSpeedFinal.Text = "Mill: " & Format((6000 / numBuildSpeed.Value + numDaysAdded.Value) * dblEngiFinalEffect, "0") & " days, " & Format(6000 * dblEngiFinalEffect, "0") & " denars (Default is 63 days, 6000 denars)"
            lblWatchTowerBuildSpeedFinal.Text = "Watch Tower: " & Format((5000 / numBuildSpeed.Value + numDaysAdded.Value) * dblEngiFinalEffect, "0") & " days, " & Format(5000 * dblEngiFinalEffect, "0") & " denars (Default is 53 days, 5000 denars)"
            lblSchoolBuildSpeedFinal.Text = "School: " & Format((9000 / numBuildSpeed.Value + numDaysAdded.Value) * dblEngiFinalEffect, "0") & " days, " & Format(9000 * dblEngiFinalEffect, "0") & " denars (Default is 93 days, 9000 denars)"
            lblMessengerPostBuildSpeedFinal.Text = "Messenger Post: " & Format((4000 / numBuildSpeed.Value + numDaysAdded.Value) * dblEngiFinalEffect, "0") & " days, " & Format(4000 * dblEngiFinalEffect, "0") & " denars (Default is 43 days, 4000 denars)"
        End If
    End Sub

    Function CalculateNumberToSubtractFrom() As Integer

        ' Effect 100 yields 10 and effect 0 yields 30; CInt rounds any fractional result to the
        ' nearest integer.
        Return CInt(((1 - (numEngiEffect.Value / 100)) * 20) + 10)

    End Function

End Class
End Namespace
