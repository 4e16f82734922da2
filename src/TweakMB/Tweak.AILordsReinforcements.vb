' Maps the label held in frmMain.modType to a fixed integer per property for AI lords, and
' declares sixteen text slots for reinforcement thresholds and waves. Each of the seven lords
' properties reads frmMain.modType again on every call and chooses a literal through a Select
' Case. All seven list the same seventeen labels in the same order. Nothing is cached, so a change
' of selection shows on the next read. A label missing from any one property makes that property
' return 0. The reinforcement structure only holds its strings and does no conversion or checking.
Namespace TweakMB
Partial Public Class Tweak

#Region "AI - Lords"

    Partial Public Structure _AILords

        ''' <summary>
        ''' Returns 75, 79, 80 or 114 for most labels and -1 for the fifth and sixth cases. That -1
        ''' differs from the 0 an unmatched label yields, so a reader of this value can tell the two
        ''' apart.
        ''' </summary>
        Public ReadOnly Property BonusSizeForLeaderField() As Integer
            Get
                ' A Case matches only when the whole label is equal, including the two spaces
                ' after the colon and any text in parentheses, so a label that differs by one
                ' character matches nothing. Control then leaves the Select without a Return, and
                ' the getter gives Integer's default, 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 75
                    Case "WARBAND:  Native 1.134"
                        Return 75
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 75
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 79
                    Case "WARBAND:  Brytenwalda 1.335"
                        ' The fifth and sixth cases return -1 here, yet the marshall and castle
                        ' properties give them 307 and 323. A -1 in one property therefore does
                        ' not mean the label has no values in the others.
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 75
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 79
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 79
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 114
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 79
                    Case "WF&S:  Native 1.143  (default)"
                        Return 80
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 75
                    Case "M&B:  Native 1.011  (default)"
                        Return 75
                End Select
            End Get
        End Property
        ''' <summary>
        ''' For every label except the last case, this value is exactly 16 below
        ''' BonusSizeForEachCastleField. For example, the first case gives 88 against 104, and the
        ''' fifth gives 307 against 323. Nothing computes one from the other, so only the two
        ''' literal tables keep that gap.
        ''' </summary>
        Public ReadOnly Property BonusSizeForMarshallField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 88
                    Case "WARBAND:  Native 1.134"
                        Return 88
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 88
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 207
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 307
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 307
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 88
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 207
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 207
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 242
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 92
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 92
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 92
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 92
                    Case "WF&S:  Native 1.143  (default)"
                        Return 88
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 88
                    Case "M&B:  Native 1.011  (default)"
                        ' The last case returns 0 here and in BonusSizeForEachCastleField. That is
                        ' the same number an unmatched label produces, so the value alone cannot
                        ' show whether this label matched.
                        Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Each value equals the marshall property's value plus 16, except for the last case, where
        ''' both are 0. They are separate literals, so editing one table leaves the other as it was.
        ''' </summary>
        Public ReadOnly Property BonusSizeForEachCastleField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 104
                    Case "WARBAND:  Native 1.134"
                        Return 104
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 104
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 223
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 323
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 323
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 104
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 223
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 223
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 258
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 108
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 108
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 108
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 108
                    Case "WF&S:  Native 1.143  (default)"
                        Return 104
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 104
                    Case "M&B:  Native 1.011  (default)"
                        Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' For every label except the sixteenth case, this returns exactly 9 more than
        ''' LevelModifierField. The first case gives 125 against 116, the fifth gives 378 against
        ''' 369, and the last gives 96 against 87. As with the castle and marshall pair, only the
        ''' literals hold that spacing.
        ''' </summary>
        Public ReadOnly Property DividerField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 125
                    Case "WARBAND:  Native 1.134"
                        Return 125
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 125
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 244
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 378
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 378
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 141
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 244
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 260
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 295
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 129
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 129
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 129
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 129
                    Case "WF&S:  Native 1.143  (default)"
                        Return 101
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 125
                    Case "M&B:  Native 1.011  (default)"
                        Return 96
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This value is not always above BonusSizeForEachCastleField. The first case gives 116
        ''' against 104, but the fifteenth case gives 92 against 104, so code that needs an order
        ''' between the two cannot rely on it.
        ''' </summary>
        Public ReadOnly Property LevelModifierField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 116
                    Case "WARBAND:  Native 1.134"
                        Return 116
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 116
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 235
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 369
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 369
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 132
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 235
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 251
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 286
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 120
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 120
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 120
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 120
                    Case "WF&S:  Native 1.143  (default)"
                        Return 92
                    Case "WF&S:  Native 1.138 - 1.139"
                        ' This is the only -1 in this property. It breaks the gap of 9 to
                        ' DividerField, which returns 125 for this same label.
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        Return 87
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Most labels return 60. The four cases in positions eleven to fourteen return 64, and the
        ''' fifteenth case returns 65.
        ''' </summary>
        Public ReadOnly Property RenownPerTroopField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 60
                    Case "WARBAND:  Native 1.134"
                        Return 60
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 60
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 60
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 60
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 60
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 60
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 60
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 60
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 60
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 64
                    Case "WF&S:  Native 1.143  (default)"
                        Return 65
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 60
                    Case "M&B:  Native 1.011  (default)"
                        Return 60
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every label returns 42 except the fifteenth case, which returns 47. That same case is
        ''' the only one returning 65 in RenownPerTroopField and 80 in BonusSizeForLeaderField.
        ''' </summary>
        Public ReadOnly Property SizePerLeadershipField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 42
                    Case "WARBAND:  Native 1.134"
                        Return 42
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 42
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 42
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 42
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 42
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 42
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 42
                    Case "WF&S:  Native 1.143  (default)"
                        Return 47
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 42
                    Case "M&B:  Native 1.011  (default)"
                        Return 42
                End Select
            End Get
        End Property

    End Structure

#End Region

#Region "Troops - Reinforcements"

    Partial Public Structure _Reinforcements

        ''' <summary>
        ''' Each battle kind gets four strings: a threshold and a waves value for each side, with
        ''' attackers listed before defenders. The values are plain text, so nothing in this
        ''' structure checks that they hold numbers or lie in any range.
        ''' </summary>
        Public SiegeThresholdAttackers As String
        Public SiegeThresholdDefenders As String
        Public SiegeWavesAttackers As String
        Public SiegeWavesDefenders As String
        ''' <summary>
        ''' The standard battle group keeps the same four-slot order as the siege group above, so
        ''' code that walks the groups side by side can pair fields by position.
        ''' </summary>
        Public StandardBattleThresholdAttackers As String
        Public StandardBattleThresholdDefenders As String
        Public StandardBattleWavesAttackers As String
        Public StandardBattleWavesDefenders As String
        ''' <summary>
        ''' The village raid group repeats that order: threshold for attackers, then for defenders,
        ''' then waves for each side.
        ''' </summary>
        Public VillageRaidThresholdAttackers As String
        Public VillageRaidThresholdDefenders As String
        Public VillageRaidWavesAttackers As String
        Public VillageRaidWavesDefenders As String
        ''' <summary>
        ''' The belfry siege group has its own four fields, apart from the plain siege group at the
        ''' top. Setting one group leaves the other group's strings unchanged.
        ''' </summary>
        Public SiegeBelfryThresholdAttackers As String
        Public SiegeBelfryThresholdDefenders As String
        Public SiegeBelfryWavesAttackers As String
        Public SiegeBelfryWavesDefenders As String

    End Structure

#End Region

End Class
End Namespace
