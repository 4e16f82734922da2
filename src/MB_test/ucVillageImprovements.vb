Namespace MB_test
Public Class ucVillageImprovements
    'user will change this to define how fast all buildings should be built
    'default; simply increases or decreases time by multiplying the number of days each building takes by this percentage
    Private Sub numBuildSpeed_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numBuildSpeed.KeyUp
        ' Build speed feeds both label sets, so both are refreshed here; the other three inputs
        ' only change the bottom set.
        UpdateLabelsTop()
        UpdateLabelsBottom()
    End Sub
    Private Sub numBuildSpeed_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numBuildSpeed.ValueChanged
        UpdateLabelsTop()
        UpdateLabelsBottom()
    End Sub

    'user will change this to define how effective his engineering skill is
    'default; simply increases or decreases time and cost for all buildings by multiplying or dividing by this value
    'the separate  numEngiSkillLevel controls how many days to remove from the total
    'so this controls the % discount in days; the engi skill level controls additional reduction in number of days
    Private Sub numEngiEffect_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numEngiEffect.KeyUp
        UpdateLabelsBottom()
    End Sub
    Private Sub numEngiEffect_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numEngiEffect.ValueChanged
        UpdateLabelsBottom()
    End Sub

    'Default is 3; some people like to estimate that each building takes an extra 3 days
    'extra time isn't public domain information, so we use this hack to ensure that we aren't revealing unknown info to a user
    'that has not discovered this info yet
    Private Sub numDaysAdded_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numDaysAdded.KeyUp
        UpdateLabelsBottom()
    End Sub
    Private Sub numDaysAdded_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numDaysAdded.ValueChanged
        UpdateLabelsBottom()
    End Sub

    'user will change this to define their engineering skill level
    'separate from numEngiEffect and numBuildSpeed
    'this controls how many days to remove from the total
    Private Sub numEngiSkillLevel_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles numEngiSkillLevel.KeyUp
        UpdateLabelsBottom()
    End Sub
    Private Sub numEngiSkillLevel_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numEngiSkillLevel.ValueChanged
        UpdateLabelsBottom()
    End Sub

    ''' <summary>
    ''' Build speed is a percentage, so 8000 / speed is 80 days rescaled: at 180, 8000 / 180 = 44.4,
    ''' shown as 44.
    ''' </summary>
    Public Sub UpdateLabelsTop()
        'remember, the purpose of the following lines is to emulate the described game mechanics
        'this is done by starting with public domain information as described at a wiki site
        If numBuildSpeed.Value <> 0 Then
            'ex: 80 days / 1.8 = 44 days
            lblManorBuildSpeed.Text = "庄园： " & Format(8000 / numBuildSpeed.Value, "0") & " 天（默认：80天）"

            'ex: 60 days / 1.8 = 33 days
            lblMillBuildSpeed.Text = "磨坊： " & Format(6000 / numBuildSpeed.Value, "0") & " 天（默认：60天）"

            'ex: 50 days / 1.8 = 28 days
            lblWatchTowerBuildSpeed.Text = "了望塔： " & Format(5000 / numBuildSpeed.Value, "0") & " 天（默认：50天）"

            'ex: 90 days / 1.8 = 50 days
            lblSchoolBuildSpeed.Text = "学校： " & Format(9000 / numBuildSpeed.Value, "0") & " 天（默认：90天）"

            'ex: 40 days / 1.8 = 22 days
            lblMessengerPostBuildSpeed.Text = "哨站： " & Format(4000 / numBuildSpeed.Value, "0") & " 天（默认：40天）"

        End If

    End Sub

    ''' <summary>
    ''' The factor is (base - skill) / 20. With effect 50 the base is 20, so skill 10 gives 0.5 and
    ''' skill 0 gives 1.
    ''' </summary>
    Public Sub UpdateLabelsBottom()
        'create a discount / markup percentage to apply to all buildings 
        Dim dblDiscountPercentage As Double = (CalculateNumberToSubtractFrom - numEngiSkillLevel.Value) / 20

        ' A zero speed would divide by zero. The labels then keep their last text, costs included.
        If numBuildSpeed.Value <> 0 Then
            ' Days are (base days / speed + extra days) * factor, and cost is base cost * factor.
            ' Speed 100, 3 extra days and factor 0.5 give (80 + 3) * 0.5 = 41.5 days and 4000
            ' denars.
            lblManorBuildSpeedFinal.Text = "庄园： " & Format((((8000 / numBuildSpeed.Value) + numDaysAdded.Value) * dblDiscountPercentage), "0") & " 天， " & Format((8000 * dblDiscountPercentage), "0") & " denars（默认：83 天，8000 denars）"
            lblMillBuildSpeedFinal.Text = "磨坊： " & Format((((6000 / numBuildSpeed.Value) + numDaysAdded.Value) * dblDiscountPercentage), "0") & " 天， " & Format((6000 * dblDiscountPercentage), "0") & " denars（默认：63 天，6000 denars）"
            lblWatchTowerBuildSpeedFinal.Text = "了望塔： " & Format((((5000 / numBuildSpeed.Value) + numDaysAdded.Value) * dblDiscountPercentage), "0") & " 天， " & Format((5000 * dblDiscountPercentage), "0") & " denars（默认：53 天，5000 denars）"
            lblSchoolBuildSpeedFinal.Text = "学校： " & Format((((9000 / numBuildSpeed.Value) + numDaysAdded.Value) * dblDiscountPercentage), "0") & " 天， " & Format((9000 * dblDiscountPercentage), "0") & " denars（默认：93 天，9000 denars）"
            lblMessengerPostBuildSpeedFinal.Text = "哨站： " & Format((((4000 / numBuildSpeed.Value) + numDaysAdded.Value) * dblDiscountPercentage), "0") & " 天， " & Format((4000 * dblDiscountPercentage), "0") & " denars（默认：43 天，4000 denars）"
        End If
    End Sub

    ''' <summary>
    ''' This works out to 30 - effect / 5. Effect starts at 5, steps by 5 and is read-only, so the
    ''' result stays whole and the Integer return loses nothing. Effect 0 gives 30, 50 gives 20 and
    ''' 100 gives 10.
    ''' </summary>
    Public Function CalculateNumberToSubtractFrom() As Integer
        'this code is here to easily guarantee that the engi effect % affect is correct, no matter the user selection
        'it follows a basic algebra of y = 20x + 10, where x is the remaining share after the engi effect %,
        'or a range between 10 and 30
        Return (1 - (numEngiEffect.Value / 100)) * 20 + 10
    End Function

End Class
End Namespace
