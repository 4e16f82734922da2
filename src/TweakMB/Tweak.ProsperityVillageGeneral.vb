Namespace TweakMB
Partial Public Class Tweak
#Region "Prosperity Value"
Partial Public Structure _ProsperityVillage
    ''' <summary>
    ''' Every property here matches frmMain.modType against exact labels, including the two spaces
    ''' after the colon and the two before "(default)". A label that differs in any character falls
    ''' through the Select, and with no Case Else the getter returns 0. A new mod must be added to
    ''' every property, or all of its lookups read 0.
    ''' </summary>
    Public ReadOnly Property FarmerGainChanceField As Integer
        Get
            Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)" : Return 209 'Native 1.143
                Case "WARBAND:  Native 1.134" : Return 209 'Native 1.134
                Case "WARBAND:  1257 AD 0.95pre10" : Return 209 '1257 AD 0.95pre10
                Case "WARBAND:  Brytenwalda 1.332" : Return 222 'Brytenwalda 1.332
                Case "WARBAND:  Brytenwalda 1.335" : Return 236 'Brytenwalda 1.335
                Case "WARBAND:  Brytenwalda 1.36" : Return 236 'Brytenwalda 1.36
                Case "WARBAND:  Custom Commander 1.326" : Return 209 'Custom Commander 1.326
                Case "WARBAND:  Diplomacy 3.3.2" : Return 222 'Diplomacy 3.3.2
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 222 'Floris Mod Pack 2.30
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 222 'Floris Mod Pack 2.40
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return 209 'Prophesy of Pendor 3.204
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return 209 'Prophesy of Pendor 3.205
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 209 'Prophesy of Pendor 3.3 - 3.301
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return 209 'Prophesy of Pendor 3.41
                ' WF&S Native 1.143 takes 236 while Warband Native 1.143 takes 209. Labels from
                ' different games need their own values even when the version numbers match.
                Case "WF&S:  Native 1.143  (default)" : Return 236 'Native 1.143
                Case "WF&S:  Native 1.138 - 1.139" : Return 209 'Native 1.138 - 1.139
                Case "M&B:  Native 1.011  (default)" : Return 236 'v1.011
             End Select
        End Get
    End Property
    Public ReadOnly Property GoldPerIncreaseField As Integer
        Get
            Select Case frmMain.modType
                ' Native 1.143 and Brytenwalda 1.335 and 1.36 use 121, the other Warband and WF&S
                ' labels use 142, and M&B 1.011 uses 106.
                Case "WARBAND:  Native 1.143  (default)" : Return 121 'Native 1.143
                Case "WARBAND:  Native 1.134" : Return 142 'Native 1.134
                Case "WARBAND:  1257 AD 0.95pre10" : Return 142 '1257 AD 0.95pre10
                Case "WARBAND:  Brytenwalda 1.332" : Return 142 'Brytenwalda 1.332
                Case "WARBAND:  Brytenwalda 1.335" : Return 121 'Brytenwalda 1.335
                Case "WARBAND:  Brytenwalda 1.36" : Return 121 'Brytenwalda 1.36
                Case "WARBAND:  Custom Commander 1.326" : Return 142 'Custom Commander 1.326
                Case "WARBAND:  Diplomacy 3.3.2" : Return 142 'Diplomacy 3.3.2
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 142 'Floris Mod Pack 2.30
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 142 'Floris Mod Pack 2.40
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return 142 'Prophesy of Pendor 3.204
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return 142 'Prophesy of Pendor 3.205
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 142 'Prophesy of Pendor 3.3 - 3.301
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return 142 'Prophesy of Pendor 3.41
                Case "WF&S:  Native 1.143  (default)" : Return 142 'Native 1.143
                Case "WF&S:  Native 1.138 - 1.139" : Return 142 'Native 1.138 - 1.139
                Case "M&B:  Native 1.011  (default)" : Return 106 'v1.011
            End Select
        End Get
    End Property
    Public ReadOnly Property GoldPerIncreaseRemovedField As Integer
        Get
            Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)" : Return 126 'Native 1.143
                Case "WARBAND:  Native 1.134" : Return 147 'Native 1.134
                Case "WARBAND:  1257 AD 0.95pre10" : Return 147 '1257 AD 0.95pre10
                Case "WARBAND:  Brytenwalda 1.332" : Return 147 'Brytenwalda 1.332
                Case "WARBAND:  Brytenwalda 1.335" : Return 126 'Brytenwalda 1.335
                Case "WARBAND:  Brytenwalda 1.36" : Return 126 'Brytenwalda 1.36
                Case "WARBAND:  Custom Commander 1.326" : Return 147 'Custom Commander 1.326
                Case "WARBAND:  Diplomacy 3.3.2" : Return 147 'Diplomacy 3.3.2
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 147 'Floris Mod Pack 2.30
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 147 'Floris Mod Pack 2.40
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return 147 'Prophesy of Pendor 3.204
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return 147 'Prophesy of Pendor 3.205
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 147 'Prophesy of Pendor 3.3 - 3.301
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return 147 'Prophesy of Pendor 3.41
                Case "WF&S:  Native 1.143  (default)" : Return 147 'Native 1.143
                Case "WF&S:  Native 1.138 - 1.139" : Return 147 'Native 1.138 - 1.139
                Case "M&B:  Native 1.011  (default)" : Return 111 'v1.011
            End Select
        End Get
    End Property
    Public ReadOnly Property InfestedWithBanditsField As Integer
        Get
            Select Case frmMain.modType
                ' 191 is shared by Native 1.143 and Brytenwalda 1.335 and 1.36; every other label,
                ' M&B 1.011 included, uses 153.
                Case "WARBAND:  Native 1.143  (default)" : Return 191 'Native 1.143
                Case "WARBAND:  Native 1.134" : Return 153 'Native 1.134
                Case "WARBAND:  1257 AD 0.95pre10" : Return 153 '1257 AD 0.95pre10
                Case "WARBAND:  Brytenwalda 1.332" : Return 153 'Brytenwalda 1.332
                Case "WARBAND:  Brytenwalda 1.335" : Return 191 'Brytenwalda 1.335
                Case "WARBAND:  Brytenwalda 1.36" : Return 191 'Brytenwalda 1.36
                Case "WARBAND:  Custom Commander 1.326" : Return 153 'Custom Commander 1.326
                Case "WARBAND:  Diplomacy 3.3.2" : Return 153 'Diplomacy 3.3.2
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 153 'Floris Mod Pack 2.30
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 153 'Floris Mod Pack 2.40
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return 153 'Prophesy of Pendor 3.204
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return 153 'Prophesy of Pendor 3.205
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 153 'Prophesy of Pendor 3.3 - 3.301
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return 153 'Prophesy of Pendor 3.41
                Case "WF&S:  Native 1.143  (default)" : Return 153 'Native 1.143
                Case "WF&S:  Native 1.138 - 1.139" : Return 153 'Native 1.138 - 1.139
                Case "M&B:  Native 1.011  (default)" : Return 153 'v1.011
            End Select
        End Get
    End Property
    Public ReadOnly Property LootedField As Integer
        Get
            Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)" : Return 52 'Native 1.143
                Case "WARBAND:  Native 1.134" : Return 52 'Native 1.134
                Case "WARBAND:  1257 AD 0.95pre10" : Return 52 '1257 AD 0.95pre10
                Case "WARBAND:  Brytenwalda 1.332" : Return 52 'Brytenwalda 1.332
                Case "WARBAND:  Brytenwalda 1.335" : Return 52 'Brytenwalda 1.335
                Case "WARBAND:  Brytenwalda 1.36" : Return 52 'Brytenwalda 1.36
                Case "WARBAND:  Custom Commander 1.326" : Return 52 'Custom Commander 1.326
                Case "WARBAND:  Diplomacy 3.3.2" : Return 52 'Diplomacy 3.3.2
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 52 'Floris Mod Pack 2.30
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 52 'Floris Mod Pack 2.40
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return 52 'Prophesy of Pendor 3.204
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return 52 'Prophesy of Pendor 3.205
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 52 'Prophesy of Pendor 3.3 - 3.301
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return 52 'Prophesy of Pendor 3.41
                ' WF&S Native 1.143 is the only label at 53; Warband Native 1.143 and every other
                ' label sit at 52.
                Case "WF&S:  Native 1.143  (default)" : Return 53 'Native 1.143
                Case "WF&S:  Native 1.138 - 1.139" : Return 52 'Native 1.138 - 1.139
                Case "M&B:  Native 1.011  (default)" : Return 52 'v1.011
            End Select
        End Get
    End Property
    Public ReadOnly Property MinimumGoldField As Integer
        Get
            Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)" : Return 116 'Native 1.143
                Case "WARBAND:  Native 1.134" : Return 137 'Native 1.134
                Case "WARBAND:  1257 AD 0.95pre10" : Return 137 '1257 AD 0.95pre10
                Case "WARBAND:  Brytenwalda 1.332" : Return 137 'Brytenwalda 1.332
                Case "WARBAND:  Brytenwalda 1.335" : Return 116 'Brytenwalda 1.335
                Case "WARBAND:  Brytenwalda 1.36" : Return 116 'Brytenwalda 1.36
                Case "WARBAND:  Custom Commander 1.326" : Return 137 'Custom Commander 1.326
                Case "WARBAND:  Diplomacy 3.3.2" : Return 137 'Diplomacy 3.3.2
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 137 'Floris Mod Pack 2.30
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 137 'Floris Mod Pack 2.40
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return 137 'Prophesy of Pendor 3.204
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return 137 'Prophesy of Pendor 3.205
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 137 'Prophesy of Pendor 3.3 - 3.301
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return 137 'Prophesy of Pendor 3.41
                Case "WF&S:  Native 1.143  (default)" : Return 137 'Native 1.143
                Case "WF&S:  Native 1.138 - 1.139" : Return 137 'Native 1.138 - 1.139
                ' In every row this value is exactly 5 below GoldPerIncreaseField, e.g. 137
                ' against 142 for Native 1.134 and 101 against 106 for M&B 1.011. Keep the pair in
                ' step when adding a label.
                Case "M&B:  Native 1.011  (default)" : Return 101 'v1.011
            End Select
        End Get
    End Property
End Structure
#End Region
#Region "Prosperity General"
Partial Public Structure _ProsperityGeneral
    ''' <summary>
    ''' The trailing As String applies to every name in this list, so all six are Strings.
    ''' </summary>
    Public CaravanCheck1, CaravanCheck2, ConqueredPlayerInvolved, ConqueredPlayerNotInvolved, LossUnderSiege, LossUnderSiegeChance As String
    ''' <summary>
    ''' Like the village properties, this reads frmMain.modType on every access and caches nothing,
    ''' so a change of the selected mod shows in the next read. Brytenwalda, Diplomacy and Floris
    ''' use 210; the other Warband and WF&amp;S labels use 147.
    ''' </summary>
    Public ReadOnly Property CaravanCheck1Field As Integer
        Get
            Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)" : Return 147 'Native 1.143
                Case "WARBAND:  Native 1.134" : Return 147 'Native 1.134
                Case "WARBAND:  1257 AD 0.95pre10" : Return 147 '1257 AD 0.95pre10
                Case "WARBAND:  Brytenwalda 1.332" : Return 210 'Brytenwalda 1.332
                Case "WARBAND:  Brytenwalda 1.335" : Return 210 'Brytenwalda 1.335
                Case "WARBAND:  Brytenwalda 1.36" : Return 210 'Brytenwalda 1.36
                Case "WARBAND:  Custom Commander 1.326" : Return 147 'Custom Commander 1.326
                Case "WARBAND:  Diplomacy 3.3.2" : Return 210 'Diplomacy 3.3.2
                Case "WARBAND:  Floris Mod Pack 2.30" : Return 210 'Floris Mod Pack 2.30
                Case "WARBAND:  Floris Mod Pack 2.40" : Return 210 'Floris Mod Pack 2.40
                Case "WARBAND:  Prophesy of Pendor 3.204" : Return 147 'Prophesy of Pendor 3.204
                Case "WARBAND:  Prophesy of Pendor 3.205" : Return 147 'Prophesy of Pendor 3.205
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 147 'Prophesy of Pendor 3.3 - 3.301
                Case "WARBAND:  Prophesy of Pendor 3.41" : Return 147 'Prophesy of Pendor 3.41
                Case "WF&S:  Native 1.143  (default)" : Return 147 'Native 1.143
                Case "WF&S:  Native 1.138 - 1.139" : Return 147 'Native 1.138 - 1.139
                ' M&B 1.011 gets 0 here, the same value an unmatched modType yields, so a result
                ' of 0 alone can't tell the two apart.
                Case "M&B:  Native 1.011  (default)" : Return 0 'v1.011
            End Select
        End Get
    End Property
End Structure
#End Region
End Class
End Namespace
