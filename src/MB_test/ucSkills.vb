' Subscribes the ucSkills class to the ValueChanged event of numPowerDraw.
Namespace MB_test
Public Class ucSkills

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPowerDraw.ValueChanged

    End Sub
End Class
End Namespace
