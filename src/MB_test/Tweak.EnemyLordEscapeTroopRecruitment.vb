' Supplies per-mod integer constants for three groups of settings. Each read-only property
' switches on the shared frmMain.modType string and returns the number listed for that mod, so
' every result depends on that selection at the moment of the call and never on data stored in the
' structure instance. Most properties sit beside a public String field with the same stem, pairing
' a text value with its per-mod integer. If modType matches none of the thirteen case strings, the
' getter falls out of its Select Case and returns 0, the Integer default. No listed case returns
' 0, so 0 means the mod was not recognized.
Namespace MB_test
Partial Public Class Tweak

    'QuestsLord
    Partial Public Structure _QuestsLord
        ''' <summary>
        ''' Case strings must equal modType exactly, spacing included, or the getter returns 0. For
        ''' example, the first case string yields 1706, and the last case string yields 1262, the
        ''' lowest value in this getter.
        ''' </summary>
        Public ReadOnly Property MeetSpyField As Integer
            Get
                ' modType is read on every access, so changing frmMain.modType changes what an
                ' existing instance reports without rebuilding it.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 1706
                    Case "WARBAND:  Native 1.134"
                        Return 1706
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1668
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1756
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1706
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1706
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1706
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1706
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 1718
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 1718
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 1718
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 1706
                    Case "M&B:  Native 1.011  (default)"
                        Return 1262
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Uses the same thirteen cases in the same order as MeetSpyField. In every case the value
        ''' here is higher: by 80 in the first twelve (1786 against 1706, 1748 against 1668) and by
        ''' 72 in the last (1334 against 1262).
        ''' </summary>
        Public ReadOnly Property RaidCaravanField As Integer
            Get
                ' Adding a mod means adding its exact string here and in every sibling getter; a
                ' getter that lacks the string returns 0 for that mod.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 1786
                    Case "WARBAND:  Native 1.134"
                        Return 1786
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1748
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1836
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1786
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1786
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1786
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1786
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 1798
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 1798
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 1798
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 1786
                    Case "M&B:  Native 1.011  (default)"
                        Return 1334
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Cases that share a value in MeetSpyField also share one here: 2249 wherever that getter
        ''' gives 1706, 2206 for 1668, 2299 for 1756, 2265 for 1718. The last case gives 1770.
        ''' </summary>
        Public ReadOnly Property TrainTroopsField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 2249
                    Case "WARBAND:  Native 1.134"
                        Return 2249
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 2206
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 2299
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 2249
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 2249
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 2249
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 2249
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 2265
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 2265
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 2265
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 2249
                    Case "M&B:  Native 1.011  (default)"
                        Return 1770
                End Select
            End Get
        End Property
    End Structure

    'EnemyLordEscapeCaptureRates
    Public Structure _EnemyLordEscapeCaptureRates
        ''' <summary>
        ''' Each String field here starts as Nothing on a new instance and is never read by the
        ''' getter beside it. Assigning the structure to another variable copies these fields along
        ''' with it, because a structure is a value type.
        ''' </summary>
        Public EscapeChanceAfterBattle As String
        ''' <summary>
        ''' Returns 75 for most cases, 88 for the ninth to eleventh case strings, and 42 for the
        ''' final case string. That makes this getter's spread the widest in this structure.
        ''' </summary>
        Public ReadOnly Property EscapeChanceAfterBattleField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 75
                    Case "WARBAND:  Native 1.134"
                        Return 75
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 75
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 75
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 75
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 75
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 75
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 88
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 88
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 88
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 75
                    Case "M&B:  Native 1.011  (default)"
                        Return 42
                End Select
            End Get
        End Property

        Public CheckInterval As String
        ''' <summary>
        ''' Returns 1 for all thirteen listed strings. So the only other result it can produce is 0,
        ''' for an unrecognized modType.
        ''' </summary>
        Public ReadOnly Property CheckIntervalField As Integer
            Get
                ' The per-case branches are all identical here, yet each string is still needed:
                ' dropping one would send that mod to the 0 fallthrough.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 1
                    Case "WARBAND:  Native 1.134"
                        Return 1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 1
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 1
                    Case "M&B:  Native 1.011  (default)"
                        Return 1
                End Select
            End Get
        End Property

        Public EscapeChanceInParty As String
        ''' <summary>
        ''' Returns 7 for every listed case string; only an unmatched modType gives a different
        ''' value, 0.
        ''' </summary>
        Public ReadOnly Property EscapeChanceInPartyField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 7
                    Case "WARBAND:  Native 1.134"
                        Return 7
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 7
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 7
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 7
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 7
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 7
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 7
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 7
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 7
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 7
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 7
                    Case "M&B:  Native 1.011  (default)"
                        Return 7
                End Select
            End Get
        End Property

        Public EscapeChanceInTownNoTower As String
        ''' <summary>
        ''' Returns 16 in every listed case except the fourth case string, which returns 20.
        ''' </summary>
        Public ReadOnly Property EscapeChanceInTownNoTowerField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 16
                    Case "WARBAND:  Native 1.134"
                        Return 16
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 20
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 16
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 16
                    Case "M&B:  Native 1.011  (default)"
                        Return 16
                End Select
            End Get
        End Property

        Public EscapeChanceInTownWithTower As String
        ''' <summary>
        ''' Returns 27 in every listed case except the fourth string, which returns 53. The fourth
        ''' case is also the only exception in the no-tower getter above. So for each listed mod
        ''' this value exceeds the no-tower one: 27 against 16, or 53 against 20.
        ''' </summary>
        Public ReadOnly Property EscapeChanceInTownWithTowerField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 27
                    Case "WARBAND:  Native 1.134"
                        Return 27
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 53
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 27
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 27
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 27
                    Case "M&B:  Native 1.011  (default)"
                        Return 27
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _TroopRecruitment
        ''' <summary>
        ''' A String holder paired with the Integer getter that follows. The getter never reads or
        ''' writes it, so the two can hold unrelated values.
        ''' </summary>
        Public MinRelationForLargeRecruitment As String
        ''' <summary>
        ''' Returns 90 for most cases, 283 for the third case string, 89 for the seventh, and 128
        ''' for the ninth to eleventh. The third case, at 283, is the only value above 128.
        ''' </summary>
        Public ReadOnly Property MinRelationForLargeRecruitmentField As Integer
            Get
                ' An unmatched modType yields 0 here as in the other getters. That is below every
                ' listed value, including the smallest, 89.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 90
                    Case "WARBAND:  Native 1.134"
                        Return 90
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 283
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 90
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 90
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 90
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 89
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 90
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 128
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 128
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 128
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 90
                    Case "M&B:  Native 1.011  (default)"
                        Return 90
                End Select
            End Get
        End Property

        ''' <summary>
        ''' These six String fields have no per-mod Integer getter in this structure. Each stays
        ''' Nothing on a fresh instance until some code assigns it.
        ''' </summary>
        Public MaxTroopsSmallRecruitment As String
        Public MinTroops As String
        Public LargeRecruitmentDivider As String
        Public LargeRecruitmentAdd As String
        Public RelationPerTier As String
        Public ChanceOfGettingHigherTier As String

    End Structure

End Class
End Namespace
