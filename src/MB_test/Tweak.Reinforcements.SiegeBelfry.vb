Namespace MB_test
Partial Public Class Tweak
    Partial Structure _Reinforcements
        ''' <summary>
        ''' Each read evaluates frmMain.modType again, so the result follows the current selection.
        ''' A new version string must get a Case in every property of this structure, or it reads 0
        ''' wherever it is missing.
        ''' </summary>
        Public ReadOnly Property VillageRaidSkipCount_1() As Integer
            Get
                ' The case strings must match frmMain.modType exactly, including the double spaces
                ' after the colon and before "(default)". With no Case Else, any other text ends
                ' the getter without a Return, so it yields the Integer default 0. The same holds
                ' in every property below.
                Select Case frmMain.modType
                    ' A string Select Case compares under the project's Option Compare setting, so
                    ' with the default binary comparison, letter case matters as much as spacing.
                    ' Cases are tried from top to bottom, and the first equal string returns, so
                    ' the first Case string yields 13 here.
                    Case "WARBAND:  Native 1.143  (default)" : Return 13
                    ' This entry and the one above both return 13, yet each version string needs
                    ' its own Case even when its value repeats another's.
                    Case "WARBAND:  Native 1.134" : Return 13
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 14
                    ' The values are not ordered by version. The two entries above give 13 and 14,
                    ' this one gives 22, and the three entries returning 17 appear further down.
                    Case "WARBAND:  Brytenwalda 1.332" : Return 22
                    ' Custom Commander and both Floris entries return -1 in every skip-count
                    ' property. The threshold and wave properties give them the same values as
                    ' every other version.
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    ' These three adjacent strings differ only in their version text and share 17,
                    ' because each Case matches exactly one full string.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 17
                    ' This string has a different prefix before the colon than the entries above,
                    ' and the whole string must match. It still returns the same 13 as the first
                    ' Case.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 13
                    ' The last entry returns 12, the only value in this property below 13 apart
                    ' from the -1 entries.
                    Case "M&B:  Native 1.011  (default)" : Return 12
                End Select
            End Get
        End Property

        ''' <summary>
        ''' For every listed string, this property returns -1 exactly where VillageRaidSkipCount_1
        ''' does and 0 everywhere else. Within the listed set, it separates only the -1 entries from
        ''' the rest.
        ''' </summary>
        Public ReadOnly Property VillageRaidSkipCount_2() As Integer
            Get
                ' Every listed version except the -1 entries returns 0 here, so a 0 cannot tell a
                ' listed version from an unmatched modType string.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 0
                    Case "WARBAND:  Native 1.134" : Return 0
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 0
                    Case "WARBAND:  Brytenwalda 1.332" : Return 0
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 0
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 0
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 0
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 0
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 0
                    Case "M&B:  Native 1.011  (default)" : Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' For every listed string, the attacker threshold here is 23 and the defender threshold in
        ''' the next property is 24. The two differ by one only while the string matches, since an
        ''' unmatched string makes both 0.
        ''' </summary>
        Public ReadOnly Property SiegeBelfryThresholdAttackersField() As Integer
            Get
                ' All listed versions share 23, but an unmatched string still gives 0 rather than
                ' 23, so a new version needs its own Case here too.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 23
                    Case "M&B:  Native 1.011  (default)" : Return 23
                End Select
            End Get
        End Property

        Public ReadOnly Property SiegeBelfryThresholdDefendersField() As Integer
            Get
                ' The defender value of 24 repeats in every Case, so changing it for one version
                ' means editing just that version's line and leaving the others at 24.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 24
                    Case "WARBAND:  Native 1.134" : Return 24
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 24
                    Case "WARBAND:  Brytenwalda 1.332" : Return 24
                    Case "WARBAND:  Custom Commander 1.326" : Return 24
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 24
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 24
                    Case "M&B:  Native 1.011  (default)" : Return 24
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Attacker waves are 8 for each listed string and defender waves in the next property are
        ''' 9. Both become 0 for an unmatched string, the same fall-through as the thresholds above.
        ''' </summary>
        Public ReadOnly Property SiegeBelfryWavesAttackersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    Case "WARBAND:  Brytenwalda 1.332" : Return 8
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 8
                    Case "M&B:  Native 1.011  (default)" : Return 8
                End Select
            End Get
        End Property

        Public ReadOnly Property SiegeBelfryWavesDefendersField() As Integer
            Get
                ' As in the other wave and threshold properties, no Case here returns -1, so the
                ' entries that give -1 in the skip-count properties still get 9 from this getter.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 9
                    Case "WARBAND:  Native 1.134" : Return 9
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 9
                    Case "WARBAND:  Brytenwalda 1.332" : Return 9
                    Case "WARBAND:  Custom Commander 1.326" : Return 9
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 9
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 9
                    Case "M&B:  Native 1.011  (default)" : Return 9
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Unlike the threshold and wave properties, this value differs by version: Native 1.143
        ''' gives 27, 1257 AD gives 37, and M&amp;B Native 1.011 gives 25.
        ''' </summary>
        Public ReadOnly Property SiegeBelfrySkipCount_1() As Integer
            Get
                ' The three entries that give 17 in VillageRaidSkipCount_1 give 31 here, and the
                ' entry that gives 22 there gives 36 here. The -1 entries are the same three as in
                ' both village-raid properties.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 37
                    Case "WARBAND:  Brytenwalda 1.332" : Return 36
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 31
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 27
                    Case "M&B:  Native 1.011  (default)" : Return 25
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed entry other than the -1 ones returns 1 here, not 0 as in
        ''' VillageRaidSkipCount_2. So in this property an unmatched string's 0 differs from every
        ''' listed value and cannot be mistaken for a known version.
        ''' </summary>
        Public ReadOnly Property SiegeBelfrySkipCount_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1
                    Case "WARBAND:  Native 1.134" : Return 1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1
                    ' Adding a version means adding a line like this one to each of the eight
                    ' properties. If the line is missing from only one of them, that property
                    ' reads 0 while the others return their listed values.
                    Case "M&B:  Native 1.011  (default)" : Return 1
                End Select
            End Get
        End Property

    End Structure

    Partial Structure _ModNotes
        ''' <summary>
        ''' A Visual Basic structure must declare at least one instance field or event, and this
        ''' Boolean gives _ModNotes one.
        ''' </summary>
        Private filler As Boolean
    End Structure

End Class
End Namespace
