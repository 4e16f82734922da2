' Holds game-tweak settings for troop recruitment, plus bandit party-size tables chosen by the
' selected mod type. The troop-recruitment structure only carries seven text fields, and nothing
' in them parses or checks their values. Each bandit property has no backing field. On every read
' it switches on frmMain.modType and returns the integer listed for that exact label, so results
' follow whatever mod type is current when the call is made, and no call order is needed. A label
' that matches none of the seventeen cases drops out of the Select Case, and the getter returns
' Integer's default, 0.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _TroopRecruitment

        ''' <summary>
        ''' Fields declared with Dim inside a structure are Public, so all seven can be set from
        ''' outside. They hold text, so any numeric use needs a conversion first. Because this is a
        ''' structure, assigning it copies these values instead of sharing them.
        ''' </summary>
        Dim MinRelationForLargeRecruitment As String
        Dim MaxTroopsSmallRecruitment As String
        Dim MinTroops As String
        Dim LargeRecruitmentDivider As String
        Dim LargeRecruitmentAdd As String
        Dim RelationPerTier As String
        Dim ChanceOfGettingHigherTier As String

    End Structure

    Partial Public Structure _BanditPartySizes

        ''' <summary>
        ''' Most labels give 166 here. The three labels starting with Brytenwalda give 185, and the
        ''' first WF&amp;S case gives 131. For example, switching modType from the first case to the
        ''' last changes the result from 166 to 86.
        ''' </summary>
        Public ReadOnly Property SteppeBanditsPartiesField As Integer
            Get
                ' Matching follows the Option Compare setting. Under the default Binary setting, a
                ' label must agree in case and keep the exact double spaces inside it, so a label
                ' with a single space after the colon returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 166
                    Case "WARBAND:  Native 1.134" : Return 166
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 166
                    Case "WARBAND:  Brytenwalda 1.332" : Return 185
                    Case "WARBAND:  Brytenwalda 1.335" : Return 185
                    Case "WARBAND:  Brytenwalda 1.36" : Return 185
                    Case "WARBAND:  Custom Commander 1.326" : Return 193
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 166
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 193
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 239
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 166
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 166
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 166
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 166
                    Case "WF&S:  Native 1.143  (default)" : Return 131
                    Case "WF&S:  Native 1.138 - 1.139" : Return 166
                    Case "M&B:  Native 1.011  (default)" : Return 86
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This uses the same seventeen labels and order as the steppe table. Values range from 38
        ''' on the last case up to 185 for Floris Mod Pack 2.40, and 112 is the most common value.
        ''' </summary>
        Public ReadOnly Property ForestBanditsPartiesField As Integer
            Get
                ' The label is read again at this point on every access, so a change to modType
                ' between two reads gives different sizes with no reset step.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 112
                    Case "WARBAND:  Native 1.134" : Return 112
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 112
                    Case "WARBAND:  Brytenwalda 1.332" : Return 131
                    Case "WARBAND:  Brytenwalda 1.335" : Return 131
                    Case "WARBAND:  Brytenwalda 1.36" : Return 131
                    Case "WARBAND:  Custom Commander 1.326" : Return 121
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 112
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 121
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 185
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 112
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 112
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 112
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 112
                    Case "WF&S:  Native 1.143  (default)" : Return 53
                    Case "WF&S:  Native 1.138 - 1.139" : Return 112
                    Case "M&B:  Native 1.011  (default)" : Return 38
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Here every case returns 85 except the first WF&amp;S case and the last case, which both
        ''' return 14. An unmatched label still returns 0, not 85.
        ''' </summary>
        Public ReadOnly Property MountainBanditsPartiesField As Integer
            Get
                ' The lookup here matches the other tables, so a label added to one table but not
                ' this one makes this property return 0 for that label.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 85
                    Case "WARBAND:  Native 1.134" : Return 85
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 85
                    Case "WARBAND:  Brytenwalda 1.332" : Return 95
                    Case "WARBAND:  Brytenwalda 1.335" : Return 95
                    Case "WARBAND:  Brytenwalda 1.36" : Return 95
                    Case "WARBAND:  Custom Commander 1.326" : Return 85
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 85
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 85
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 85
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 85
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 85
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 85
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 85
                    Case "WF&S:  Native 1.143  (default)" : Return 14
                    Case "WF&S:  Native 1.138 - 1.139" : Return 85
                    Case "M&B:  Native 1.011  (default)" : Return 14
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Values grow in the same pattern as the steppe table. The common value is 139, the
        ''' Brytenwalda labels give 158, and the last case gives 62.
        ''' </summary>
        Public ReadOnly Property SeaRaidersPartiesField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 139
                    Case "WARBAND:  Native 1.134" : Return 139
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 139
                    Case "WARBAND:  Brytenwalda 1.332" : Return 158
                    Case "WARBAND:  Brytenwalda 1.335" : Return 158
                    Case "WARBAND:  Brytenwalda 1.36" : Return 158
                    Case "WARBAND:  Custom Commander 1.326" : Return 157
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 139
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 157
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 212
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 139
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 139
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 139
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 139
                    Case "WF&S:  Native 1.143  (default)" : Return 92
                    Case "WF&S:  Native 1.138 - 1.139" : Return 139
                    Case "M&B:  Native 1.011  (default)" : Return 62
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Unlike the earlier tables, both WF&amp;S cases return the common value 220 here. The
        ''' last case returns -1 instead of a size.
        ''' </summary>
        Public ReadOnly Property DesertBanditsPartiesField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 220
                    Case "WARBAND:  Native 1.134" : Return 220
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 220
                    Case "WARBAND:  Brytenwalda 1.332" : Return 248
                    Case "WARBAND:  Brytenwalda 1.335" : Return 248
                    Case "WARBAND:  Brytenwalda 1.36" : Return 248
                    Case "WARBAND:  Custom Commander 1.326" : Return 265
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 220
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 265
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 293
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 220
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 220
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 220
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 220
                    Case "WF&S:  Native 1.143  (default)" : Return 220
                    Case "WF&S:  Native 1.138 - 1.139" : Return 220
                    ' -1 is the only negative result in these tables, and it differs from the 0 an
                    ' unknown label produces. A caller reading this property can therefore tell
                    ' this case apart from an unmatched one.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Both WF&amp;S cases again share the common value, 193 here. The Brytenwalda labels reach
        ''' 275, the highest value in this table, and the last case repeats the desert table's -1.
        ''' </summary>
        Public ReadOnly Property TundraBanditsPartiesField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 193
                    Case "WARBAND:  Native 1.134" : Return 193
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 193
                    Case "WARBAND:  Brytenwalda 1.332" : Return 275
                    Case "WARBAND:  Brytenwalda 1.335" : Return 275
                    Case "WARBAND:  Brytenwalda 1.36" : Return 275
                    Case "WARBAND:  Custom Commander 1.326" : Return 229
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 193
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 229
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 266
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 193
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 193
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 193
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 193
                    Case "WF&S:  Native 1.143  (default)" : Return 193
                    Case "WF&S:  Native 1.138 - 1.139" : Return 193
                    ' This is the second property where the last case gives -1, so any check for
                    ' that value applies to both the desert and the tundra reads.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' All seventeen cases return 1. The result is therefore 1 for any recognised label and 0
        ''' for anything else, and the Select Case only separates those two outcomes.
        ''' </summary>
        Public ReadOnly Property SpawnTimeField As Integer
            Get
                ' Matching is the same exact label comparison as in the size tables above. A label
                ' recognised there is also recognised here.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1
                    Case "WARBAND:  Native 1.134" : Return 1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1
                    Case "WARBAND:  Brytenwalda 1.335" : Return 1
                    Case "WARBAND:  Brytenwalda 1.36" : Return 1
                    Case "WARBAND:  Custom Commander 1.326" : Return 1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 1
                    Case "WF&S:  Native 1.143  (default)" : Return 1
                    Case "WF&S:  Native 1.138 - 1.139" : Return 1
                    Case "M&B:  Native 1.011  (default)" : Return 1
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
