' Maps the currently selected mod to fixed integer values, grouped into three structures: lord
' quests, food consumption and enemy lord escape rates. Each property is a read-only getter that
' matches frmMain.modType as an exact string at the moment it is read. Nothing is cached, so the
' same instance returns different numbers once the mod selection changes. Mods that share a value
' are grouped into one Case. A mod name that is not listed falls through the Select, and Visual
' Basic then returns the Integer default of 0. frmMain.modType therefore has to be set before any
' of these properties is read.
Namespace TweakMB
Partial Public Class Tweak

#Region "Structures"

    Partial Public Structure _QuestsLord
        ''' <summary>
        ''' Per-mod integer for this quest. For example, "WARBAND:  1257 AD 0.95pre10" gives 1572,
        ''' while the six Warband mods in the first Case all share 1610.
        ''' </summary>
        ReadOnly Property LendSurgeonField As Integer
            Get
                Select Case frmMain.modType
                    ' Each label must match frmMain.modType exactly, including the double space
                    ' after the colon and before "(default)". Any difference sends that mod to the
                    ' implicit result of 0.
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", _
                         "WARBAND:  Floris Mod Pack 2.40"
                        Return 1610
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1572
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1660
                    Case "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36"
                        Return 1693
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return 1622
                    Case "WF&S:  Native 1.143  (default)"
                        Return 1599
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 1610
                    Case "M&B:  Native 1.011  (default)"
                        Return 1174
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The gap from LendSurgeonField is not constant across mods. It is 1706 − 1610 = 96 for
        ''' Native Warband but 1687 − 1599 = 88 for "WF&amp;S:  Native 1.143  (default)". Each mod's
        ''' value must therefore stay a separate literal and cannot be derived from the other
        ''' property.
        ''' </summary>
        ReadOnly Property MeetSpyField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", _
                         "WARBAND:  Floris Mod Pack 2.40"
                        Return 1706
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1668
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1756
                    Case "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36"
                        Return 1789
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return 1718
                    Case "WF&S:  Native 1.143  (default)"
                        Return 1687
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 1706
                    Case "M&B:  Native 1.011  (default)"
                        Return 1262
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This property sits 80 above MeetSpyField for most mods (1786 − 1706). It is only 72
        ''' above for "WF&amp;S:  Native 1.143  (default)" (1759 − 1687) and for "M&amp;B:  Native
        ''' 1.011  (default)" (1334 − 1262).
        ''' </summary>
        ReadOnly Property RaidCaravanField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", _
                         "WARBAND:  Floris Mod Pack 2.40"
                        Return 1786
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1748
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1836
                    Case "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36"
                        Return 1869
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return 1798
                    Case "WF&S:  Native 1.143  (default)"
                        Return 1759
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 1786
                    Case "M&B:  Native 1.011  (default)"
                        Return 1334
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The highest of the four quest values for every listed mod. For example, "WARBAND:
        ''' Brytenwalda 1.35" and "WARBAND:  Brytenwalda 1.36" both give 2344.
        ''' </summary>
        ReadOnly Property TrainTroopsField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134"
                        Return 2249
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 2206
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 2299
                    Case "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36"
                        Return 2344
                    ' Custom Commander, Diplomacy and Floris have their own branch here, unlike in
                    ' the three properties above. They still return the same 2249 as the Native
                    ' branch and as "WF&S:  Native 1.138 - 1.139".
                    Case "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40"
                        Return 2249
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return 2265
                    Case "WF&S:  Native 1.143  (default)"
                        Return 2199
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 2249
                    Case "M&B:  Native 1.011  (default)"
                        Return 1770
                End Select
            End Get
        End Property
    End Structure
    ''' <summary>
    ''' Unlike the other two structures, this one is not Partial, so all of its members are declared
    ''' here.
    ''' </summary>
    Public Structure _FoodConsumption
        ''' <summary>
        ''' These String members are independent of the Integer properties below, which depend only
        ''' on the selected mod.
        ''' </summary>
        Dim EatingInterval, TroopsFed As String

        ReadOnly Property EatingIntervalField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                         "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", _
                         "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                         "M&B:  Native 1.011  (default)"
                        ' Every listed mod returns 1, so the only other possible result is 0, for
                        ' a mod name that no Case matches.
                        Return 1
                End Select
            End Get
        End Property
        ReadOnly Property TroopsFedField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                         "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", _
                         "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", "WF&S:  Native 1.143  (default)", "M&B:  Native 1.011  (default)"
                        Return 34
                    ' "WF&S:  Native 1.138 - 1.139" is the only exception, at 33. Every other
                    ' listed mod returns 34, including "WF&S:  Native 1.143  (default)".
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 33
                End Select
            End Get
        End Property
    End Structure
    Partial Public Structure _EnemyLordEscapeCaptureRates
        ''' <summary>
        ''' String members for the escape chances and the check interval. Of these, only the
        ''' after-battle chance has a per-mod integer property in this part of the structure.
        ''' </summary>
        Dim EscapeChanceAfterBattle, CheckInterval As String
        Dim EscapeChanceInParty, EscapeChanceInTownNoTower, EscapeChanceInTownWithTower As String

        ''' <summary>
        ''' Most Warband mods return 75, the Prophesy of Pendor builds return 88 and "M&amp;B:
        ''' Native 1.011  (default)" returns 42.
        ''' </summary>
        ReadOnly Property EscapeChanceAfterBattleField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                         "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40"
                        Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return 88
                    Case "WF&S:  Native 1.143  (default)"
                        ' "WF&S:  Native 1.143  (default)" is an outlier at 268, more than three
                        ' times the 75 returned for "WF&S:  Native 1.138 - 1.139".
                        Return 268
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 75
                    Case "M&B:  Native 1.011  (default)"
                        ' The last Case. Any modType outside the Warband, WF&S and M&B labels
                        ' listed above returns 0.
                        Return 42
                End Select
            End Get
        End Property
    End Structure

#End Region

End Class
End Namespace
