' Maps the currently selected mod, held as a display string in frmMain.modType, to fixed integers
' for the school, watch tower and AI lord party size settings of Tweak. Each read-only property
' runs its own Select Case over the same thirteen mod strings and returns the value listed for the
' matching string. If nothing matches, it falls back to 0. Nothing is cached, so every read
' reflects whatever modType holds at that moment, and a change of selection elsewhere changes
' every result at once. A new mod string yields 0 from each property until it gets its own case in
' each Select Case.
Imports System.Windows.Forms

Namespace MB_test
Partial Public Class Tweak

    Partial Structure _ImprovementEffects

        ''' <summary>
        ''' Returns 26 for each listed case except the last, which returns 21. The property does no
        ''' arithmetic on the value; it hands the table entry to the caller as it stands.
        ''' </summary>
        Public ReadOnly Property SchoolRelationGainedField() As Integer
            Get
                ' Cases compare against the whole display string, so a match needs the exact text,
                ' including the double space after the colon and before the parenthesis. A trimmed
                ' or reworded label falls through to the default below.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 26
                    Case "WARBAND:  Native 1.134" : Return 26
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 26
                    Case "WARBAND:  Brytenwalda 1.332" : Return 26
                    Case "WARBAND:  Custom Commander 1.326" : Return 26
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 26
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 26
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 26
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 26
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
                ' Reached only when modType matches none of the cases, so 0 here marks an
                ' unrecognised mod rather than a table entry.
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' Every listed case maps to 1, so in practice the result only separates a recognised mod
        ''' (1) from an unrecognised one (0).
        ''' </summary>
        Public ReadOnly Property SchoolRelationGainIntervalField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1
                    Case "WARBAND:  Native 1.134" : Return 1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1
                    Case "WARBAND:  Custom Commander 1.326" : Return 1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1
                    Case "M&B:  Native 1.011  (default)" : Return 1
                End Select
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' Values fall into four groups: 238 for the first case, 154 for the ninth to eleventh
        ''' cases, 133 for the last case, and 170 for all the others.
        ''' </summary>
        Public ReadOnly Property WatchTowerAdditionalLootingTimeField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 238
                    Case "WARBAND:  Native 1.134" : Return 170
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 170
                    Case "WARBAND:  Brytenwalda 1.332" : Return 170
                    Case "WARBAND:  Custom Commander 1.326" : Return 170
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 170
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 170
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 170
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 154
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 154
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 154
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 170
                    Case "M&B:  Native 1.011  (default)" : Return 133
                End Select
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' In every case, the last included, this value is exactly 4 above
        ''' WatchTowerAdditionalLootingTimeField for the same mod. For example, the first case gives
        ''' 238 and 242 and the last gives 133 and 137, so changing one table alone ends that fixed
        ''' gap.
        ''' </summary>
        Public ReadOnly Property WatchTowerAdditionalLootingTimeDividerField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 242
                    Case "WARBAND:  Native 1.134" : Return 174
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 174
                    Case "WARBAND:  Brytenwalda 1.332" : Return 174
                    Case "WARBAND:  Custom Commander 1.326" : Return 174
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 174
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 174
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 174
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 158
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 158
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 158
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 174
                    Case "M&B:  Native 1.011  (default)" : Return 137
                End Select
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' This table does not follow the looting tables' grouping. 62 is shared by six cases and
        ''' 75 by five, while 79 and 38 each appear once, with 38 only in the last case.
        ''' </summary>
        Public ReadOnly Property WatchTowerSpottingDistanceField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 62
                    Case "WARBAND:  Native 1.134" : Return 62
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 79
                    Case "WARBAND:  Brytenwalda 1.332" : Return 75
                    Case "WARBAND:  Custom Commander 1.326" : Return 62
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 75
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 62
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 62
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 75
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 62
                    Case "M&B:  Native 1.011  (default)" : Return 38
                End Select
                Return 0
            End Get
        End Property

    End Structure

    Partial Structure _AILords
        ''' <summary>
        ''' Eight public String fields that nothing in this file reads or writes. The integer
        ''' properties below derive their results from modType alone, so assigning these fields does
        ''' not change what those properties return.
        ''' </summary>
        Public BasePartySize, BonusSizeForLeader, BonusSizeForMarshall, BonusSizeForEachCastle, Divider, LevelModifier, RenownPerTroop, SizePerLeadership As String

        ''' <summary>
        ''' Returns 28 for every listed case, so as with SchoolRelationGainIntervalField the result
        ''' effectively only distinguishes a recognised modType from an unrecognised one.
        ''' </summary>
        Public ReadOnly Property BasePartySizeField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 28
                    Case "WARBAND:  Native 1.134" : Return 28
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 28
                    Case "WARBAND:  Brytenwalda 1.332" : Return 28
                    Case "WARBAND:  Custom Commander 1.326" : Return 28
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 28
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 28
                    Case "M&B:  Native 1.011  (default)" : Return 28
                End Select
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' Three values occur: 75 for six cases, 79 for six others, and 114 only for the eighth
        ''' case.
        ''' </summary>
        Public ReadOnly Property BonusSizeForLeaderField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 75
                    Case "WARBAND:  Native 1.134" : Return 75
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 75
                    Case "WARBAND:  Brytenwalda 1.332" : Return 79
                    Case "WARBAND:  Custom Commander 1.326" : Return 75
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 79
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 79
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 114
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 79
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 75
                    Case "M&B:  Native 1.011  (default)" : Return 75
                End Select
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' Wherever this table holds 88, 207, 242 or 92, BonusSizeForEachCastleField holds that
        ''' value plus 16 for the same mod: 88 to 104, 207 to 223, 242 to 258 and 92 to 108.
        ''' </summary>
        Public ReadOnly Property BonusSizeForMarshallField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 88
                    Case "WARBAND:  Native 1.134" : Return 88
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 88
                    Case "WARBAND:  Brytenwalda 1.332" : Return 207
                    Case "WARBAND:  Custom Commander 1.326" : Return 88
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 207
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 207
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 242
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 92
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 92
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 92
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 88
                    ' The last case returns 0 explicitly, the same value as the fallback. For this
                    ' property and BonusSizeForEachCastleField, a 0 result therefore does not by
                    ' itself show whether modType was recognised.
                    Case "M&B:  Native 1.011  (default)" : Return 0
                End Select
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' The last case is the only one where the plus-16 relation to BonusSizeForMarshallField
        ''' does not hold, since both properties return 0 there.
        ''' </summary>
        Public ReadOnly Property BonusSizeForEachCastleField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 104
                    Case "WARBAND:  Native 1.134" : Return 104
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 104
                    Case "WARBAND:  Brytenwalda 1.332" : Return 223
                    Case "WARBAND:  Custom Commander 1.326" : Return 104
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 223
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 223
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 258
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 108
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 108
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 108
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 104
                    Case "M&B:  Native 1.011  (default)" : Return 0
                End Select
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' This value exceeds BonusSizeForEachCastleField for the same mod by 21 in cases one to
        ''' four, six and nine to twelve, for example 104 to 125. The gap is 37 in cases five, seven
        ''' and eight, for example 258 to 295. The last case gives 96 against a castle value of 0.
        ''' </summary>
        Public ReadOnly Property DividerField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 125
                    Case "WARBAND:  Native 1.134" : Return 125
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 125
                    Case "WARBAND:  Brytenwalda 1.332" : Return 244
                    Case "WARBAND:  Custom Commander 1.326" : Return 141
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 244
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 260
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 295
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 129
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 129
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 129
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 125
                    Case "M&B:  Native 1.011  (default)" : Return 96
                End Select
                ' Shared fallback for an unrecognised modType. Unlike BonusSizeForMarshallField,
                ' no listed case here returns 0, so a 0 from this property does mean no string
                ' matched.
                Return 0
            End Get
        End Property

    End Structure

End Class
End Namespace
