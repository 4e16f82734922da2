Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _Misc
        ''' <summary>
        ''' These settings are held as strings. Each ...Field property returns a number per mod
        ''' version, and 0 when modType matches no Case.
        ''' </summary>
        Dim HoursToReadBook As String, _
            DisableStatLossFlag As String, _
            MercenariesAvailableMin As String, _
            MercenariesAvailableMax As String, _
            MercenaryContractLengthInitial As String, _
            MercenaryContractLengthRenew As String, _
            RunAwayTimer As String

        ''' <summary>
        ''' Custom Commander 1.326 and both Floris versions use 79, and the rest use 43.
        ''' </summary>
        ReadOnly Property HoursToReadBookField() As Integer
            Get
                ' Left unassigned when no Case matches, so the Integer default of 0 is what comes
                ' back for an unknown modType.
                Dim result As Integer

                ' frmMain.modType is read anew on every Get and nothing is cached, so the value
                ' follows whatever version is selected at the time of the call. Each label must
                ' match modType character for character, including the two spaces after the colon
                ' and before "(default)". There is no Case Else, so a new version added elsewhere
                ' needs a Case here or it silently yields 0.
                Select Case frmMain.modType

                    ' The labels fall into three groups by prefix (WARBAND, WF&S and M&B), and the
                    ' same groups and order repeat in the other two properties, which makes it
                    ' easy to check that a version is present in all three.
                    Case "WARBAND:  Native 1.143  (default)"
                        result = 43
                    Case "WARBAND:  Native 1.134"
                        result = 43
                    Case "WARBAND:  1257 AD 0.95pre10"
                        result = 43
                    Case "WARBAND:  Brytenwalda 1.332"
                        result = 43
                    Case "WARBAND:  Brytenwalda 1.335"
                        result = 43
                    Case "WARBAND:  Brytenwalda 1.36"
                        result = 43
                    Case "WARBAND:  Custom Commander 1.326"
                        result = 79
                    Case "WARBAND:  Diplomacy 3.3.2"
                        result = 43
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        result = 79
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        result = 79
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        result = 43
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        result = 43
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = 43
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        result = 43

                    ' Both WF&S versions take the common value 43, not the 79 of Custom Commander
                    ' and Floris.
                    Case "WF&S:  Native 1.143  (default)"
                        result = 43
                    Case "WF&S:  Native 1.138 - 1.139"
                        result = 43

                    Case "M&B:  Native 1.011  (default)"
                        ' The same version gets real values from DisableStatLossFlagField and
                        ' MercenariesAvailableMinField, so -1 is decided per setting, not per
                        ' game.
                        result = -1

                End Select

                ' Worked values: "WARBAND:  Floris Mod Pack 2.40" gives 79, "WARBAND:  Diplomacy
                ' 3.3.2" gives 43, and a label with only one space after the colon matches nothing
                ' and gives 0.
                Return result
            End Get
        End Property

        ''' <summary>
        ''' Every listed version, M&amp;B 1.011 included, gets 106, and only an unlisted modType
        ''' differs with 0. Because the Select is kept, a version with another value needs only one
        ''' changed Case.
        ''' </summary>
        ReadOnly Property DisableStatLossFlagField() As Integer
            Get
                ' Like the other properties, an unmatched modType leaves this at 0, which a caller
                ' cannot tell apart from a real value of 0.
                Dim result As Integer

                ' Each of the seventeen Cases assigns the same number, so the only distinction
                ' this Select makes is listed versus unlisted modType.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        result = 106
                    Case "WARBAND:  Native 1.134"
                        result = 106
                    Case "WARBAND:  1257 AD 0.95pre10"
                        result = 106
                    Case "WARBAND:  Brytenwalda 1.332"
                        result = 106
                    Case "WARBAND:  Brytenwalda 1.335"
                        result = 106
                    Case "WARBAND:  Brytenwalda 1.36"
                        result = 106
                    Case "WARBAND:  Custom Commander 1.326"
                        result = 106
                    Case "WARBAND:  Diplomacy 3.3.2"
                        result = 106
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        result = 106
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        result = 106
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        result = 106
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        result = 106
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = 106
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        result = 106

                    Case "WF&S:  Native 1.143  (default)"
                        result = 106
                    Case "WF&S:  Native 1.138 - 1.139"
                        result = 106

                    ' Unlike HoursToReadBookField, the M&B 1.011 label gets a real number here,
                    ' not -1.
                    Case "M&B:  Native 1.011  (default)"
                        result = 106

                End Select

                ' Worked values: "WF&S:  Native 1.138 - 1.139" gives 106, and any label that is
                ' not listed gives 0.
                Return result
            End Get
        End Property

        ' Mercenaries
        ReadOnly Property MercenariesAvailableMinField() As Integer
            Get
                ' Every version uses 20 except 1257 AD 0.95pre10, which uses 54. M&B 1.011 gets 20
                ' here rather than -1.
                Dim result As Integer

                ' Same lookup pattern as the two properties above: an exact string match on
                ' frmMain.modType, the first matching Case sets result, and there is no Case Else.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        result = 20
                    Case "WARBAND:  Native 1.134"
                        result = 20
                    ' This is the only Case in this property that differs from the common value.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        result = 54
                    Case "WARBAND:  Brytenwalda 1.332"
                        result = 20
                    Case "WARBAND:  Brytenwalda 1.335"
                        result = 20
                    Case "WARBAND:  Brytenwalda 1.36"
                        result = 20
                    Case "WARBAND:  Custom Commander 1.326"
                        result = 20
                    Case "WARBAND:  Diplomacy 3.3.2"
                        result = 20
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        result = 20
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        result = 20
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        result = 20
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        result = 20
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = 20
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        result = 20

                    Case "WF&S:  Native 1.143  (default)"
                        result = 20
                    Case "WF&S:  Native 1.138 - 1.139"
                        result = 20

                    ' Because M&B 1.011 returns 20 here, a caller that treats -1 as "not
                    ' supported" will see that for hours-to-read but not for this setting.
                    Case "M&B:  Native 1.011  (default)"
                        result = 20

                End Select

                ' Worked values across all three properties: "WARBAND:  1257 AD 0.95pre10" yields
                ' 43, 106 and 54, and "WARBAND:  Custom Commander 1.326" yields 79, 106 and 20.
                Return result
            End Get
        End Property

    End Structure

End Class
End Namespace
