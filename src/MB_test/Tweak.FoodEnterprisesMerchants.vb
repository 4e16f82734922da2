' Holds per-game lookup tables for food consumption, enterprise, enterprise price and merchant
' settings, each answering with a number or text chosen by the mod type string in frmMain.modType.
' Every getter reads that shared value each time it is called, so selecting a different mod
' changes the answers without creating new structure instances. Most Int32 lookups sit beside a
' String field with the same base name, which holds text that callers assign and read. A mod type
' string must match a Case exactly, double spaces and the "(default)" suffix included, or it falls
' to Case Else.
Namespace MB_test
Partial Public Class Tweak

#Region "Food Consumption"

    ''' <summary>
    ''' Groups two food lookups with their paired text fields. It is a value type, so assigning an
    ''' instance copies its String fields along with it.
    ''' </summary>
    Public Structure _FoodConsumption
        ''' <summary>
        ''' Every listed mod type gives 1. An unlisted type returns 0, so a caller can tell a real
        ''' value from an unrecognised mod.
        ''' </summary>
        Public ReadOnly Property EatingIntervalField As Int32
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
                    ' Case Else has no Return, so the getter runs off its end and VB returns
                    ' Nothing, which for Int32 is 0. The same fall-through applies to every Int32
                    ' getter in this file.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Text paired with EatingIntervalField. Like every String field here, it is Nothing until
        ''' something assigns it.
        ''' </summary>
        Public EatingInterval As String
        ''' <summary>
        ''' Every listed type gives 34 except the WF&amp;S entry, and an unknown type gives 0.
        ''' </summary>
        Public ReadOnly Property TroopsFedField As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 34
                    Case "WARBAND:  Native 1.134" : Return 34
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 34
                    Case "WARBAND:  Brytenwalda 1.332" : Return 34
                    Case "WARBAND:  Custom Commander 1.326" : Return 34
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 34
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 34
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 34
                    ' This is the only value in this table that differs from 34, so a new entry
                    ' cannot simply copy the neighbouring lines.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 33
                    Case "M&B:  Native 1.011  (default)" : Return 34
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Text paired with TroopsFedField, separate from the number and Nothing until assigned.
        ''' </summary>
        Public TroopsFed As String
    End Structure

    Partial Public Structure _EnterpriseDetails
        ''' <summary>
        ''' Gives 1 for every Warband and WF&amp;S entry, -1 for M&amp;B and 0 for unknown types.
        ''' These three results stay distinct, so callers can tell the M&amp;B case apart from an
        ''' unrecognised string.
        ''' </summary>
        Public ReadOnly Property SaveCompatStatementCountField As Int32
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
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns the same space-separated text for every Warband and WF&amp;S entry. It returns
        ''' an empty string for M&amp;B and, through the explicit Case Else, for unknown types, so
        ''' unlike the Int32 getters it never falls through to Nothing. The text ends in a space, so
        ''' anything appended after it needs no extra separator.
        ''' </summary>
        Public ReadOnly Property SaveCompatText As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return "1 1 936748722493063217 "
                    Case "WARBAND:  Native 1.134" : Return "1 1 936748722493063217 "
                    Case "WARBAND:  1257 AD 0.95pre10" : Return "1 1 936748722493063217 "
                    Case "WARBAND:  Brytenwalda 1.332" : Return "1 1 936748722493063217 "
                    Case "WARBAND:  Custom Commander 1.326" : Return "1 1 936748722493063217 "
                    Case "WARBAND:  Diplomacy 3.3.2" : Return "1 1 936748722493063217 "
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return "1 1 936748722493063217 "
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return "1 1 936748722493063217 "
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return "1 1 936748722493063217 "
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return "1 1 936748722493063217 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return "1 1 936748722493063217 "
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return "1 1 936748722493063217 "
                    Case "M&B:  Native 1.011  (default)" : Return ""
                    Case Else : Return ""
                End Select
            End Get
        End Property
    End Structure

    ''' <summary>
    ''' Three getters add the caller's modifier to a fixed base per game: 42, 85 and 170 for every
    ''' non-M&amp;B entry. M&amp;B returns -1 and unknown types return 0, whatever the modifier.
    ''' </summary>
    Public Structure _EnterprisePrices
        ''' <summary>
        ''' As the Default property, an instance p can be read as p(3) instead of p.OutputXField(3).
        ''' For example, with a Warband type selected p(3) gives 42 + 3 = 45, with M&amp;B it gives
        ''' -1, and with an unlisted type it gives 0.
        ''' </summary>
        Default Public ReadOnly Property OutputXField(ByVal modifier As Integer) As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 42 + modifier
                    Case "WARBAND:  Native 1.134" : Return 42 + modifier
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 42 + modifier
                    Case "WARBAND:  Brytenwalda 1.332" : Return 42 + modifier
                    Case "WARBAND:  Custom Commander 1.326" : Return 42 + modifier
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 42 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 42 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 42 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 42 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 42 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 42 + modifier
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 42 + modifier
                    ' The modifier is ignored here, so -1 comes back even for a modifier that
                    ' would cancel the offset elsewhere.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Text paired with OutputXField. It is independent of the number and Nothing until
        ''' assigned.
        ''' </summary>
        Public OutputX As String
        ''' <summary>
        ''' Follows the same pattern with base 85, so modifier 0 gives 85 and modifier 5 gives 90.
        ''' This is not the default property, so it must be called by name.
        ''' </summary>
        Public ReadOnly Property InputXField(ByVal modifier As Integer) As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 85 + modifier
                    Case "WARBAND:  Native 1.134" : Return 85 + modifier
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 85 + modifier
                    Case "WARBAND:  Brytenwalda 1.332" : Return 85 + modifier
                    Case "WARBAND:  Custom Commander 1.326" : Return 85 + modifier
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 85 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 85 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 85 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 85 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 85 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 85 + modifier
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 85 + modifier
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Text paired with InputXField, Nothing until assigned.
        ''' </summary>
        Public InputX As String
        ''' <summary>
        ''' Follows the same pattern with base 170, so modifier 2 gives 172. With a negative
        ''' modifier the result can drop below 170, because the sum is not checked against any
        ''' range.
        ''' </summary>
        Public ReadOnly Property Input2XField(ByVal modifier As Integer) As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 170 + modifier
                    Case "WARBAND:  Native 1.134" : Return 170 + modifier
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 170 + modifier
                    Case "WARBAND:  Brytenwalda 1.332" : Return 170 + modifier
                    Case "WARBAND:  Custom Commander 1.326" : Return 170 + modifier
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 170 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 170 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 170 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 170 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 170 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 170 + modifier
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 170 + modifier
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Text paired with Input2XField, Nothing until assigned.
        ''' </summary>
        Public Input2X As String
    End Structure

    Partial Public Structure _Merchants
        ''' <summary>
        ''' Native 1.143 gives 73, every other Warband and WF&amp;S entry gives 74, and M&amp;B
        ''' gives 56. For each listed type the result is exactly one above ArmorMinField, and both
        ''' getters return 0 for an unknown type.
        ''' </summary>
        Public ReadOnly Property ArmorMaxField As Int32
            Get
                Select Case frmMain.modType
                    ' Native 1.143 is the only Warband entry that differs from the rest, and it
                    ' does so in both armor tables. A change to one table therefore needs the
                    ' matching change in the other.
                    Case "WARBAND:  Native 1.143  (default)" : Return 73
                    Case "WARBAND:  Native 1.134" : Return 74
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 74
                    Case "WARBAND:  Brytenwalda 1.332" : Return 74
                    Case "WARBAND:  Custom Commander 1.326" : Return 74
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 74
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 74
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 74
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 74
                    Case "M&B:  Native 1.011  (default)" : Return 56
                    Case Else
                End Select
            End Get
        End Property
        Public ArmorMax As String
        ''' <summary>
        ''' Mirrors ArmorMaxField one lower: 72 for Native 1.143, 73 for the other Warband and
        ''' WF&amp;S entries, and 55 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property ArmorMinField As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 72
                    Case "WARBAND:  Native 1.134" : Return 73
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 73
                    Case "WARBAND:  Brytenwalda 1.332" : Return 73
                    Case "WARBAND:  Custom Commander 1.326" : Return 73
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 73
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 73
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 73
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 73
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 73
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 73
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 73
                    Case "M&B:  Native 1.011  (default)" : Return 55
                    Case Else
                End Select
            End Get
        End Property
        Public ArmorMin As String
        ''' <summary>
        ''' The threshold, min and max strings for armor, goods, horses and weapons have no Int32
        ''' lookup in this structure. They are plain text slots that start as Nothing in a new
        ''' instance.
        ''' </summary>
        Public ArmorThreshold As String
        Public GoodsMax As String
        Public GoodsMin As String
        Public GoodsThreshold As String
        Public HorseMax As String
        Public HorseMin As String
        Public HorseThreshold As String
        Public WeaponsMax As String
        Public WeaponsMin As String
        Public WeaponsThreshold As String
    End Structure

#End Region

End Class
End Namespace
