Namespace MB_test
Partial Public Class Tweak
#Region "Structures"
    ''' <summary>
    ''' Text values for the village prosperity rewards, together with read-only positions for the
    ''' mod chosen in frmMain. The positions come only from frmMain.modType, never from instance
    ''' fields, so every instance returns the same positions. Adding a mod needs a Case with the
    ''' identical label in every property below; any property without it returns 0 for that mod.
    ''' </summary>
    Public Structure _ProsperityVillage

#Region "Properties"
        ''' <summary>
        ''' Every Warband and WF&amp;S entry uses 35. Only M&amp;B 1.011 differs, with 45.
        ''' </summary>
        Public ReadOnly Property CompleteDeliverCattleField As Integer
            Get

                ' modType is read on every call, so a change of selected mod shows up at once.
                ' Matching is exact and case-sensitive under the default Option Compare Binary.
                ' That includes the double space after the colon and before "(default)". A label
                ' differing by one space falls through to Case Else.
                Select Case frmMain.modType
                    ' The same thirteen labels appear in the same order in each of the nine
                    ' position properties below. A mod's row in one property therefore lines up
                    ' with its row in every other property, which makes side-by-side checks easy
                    ' when a value moves.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 35

                    ' Native 1.134 agrees with Native 1.143 here. It differs from 1.143 in the
                    ' three gold properties and in InfestedWithBanditsField, so each of the two
                    ' Native Warband labels needs its own value in every property.
                    Case "WARBAND:  Native 1.134"
                        Return 35

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 35

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 35

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 35

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 35

                    ' Both Floris entries return the same value in every property of this
                    ' structure, so a change made for one usually has to be copied to the other.
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 35

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 35

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 35

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 35

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 35

                    ' In every property of this structure, the WF&S label returns the same value
                    ' as Native 1.134. This holds for 35 here, 29, 214, 209, 142, 147, 153, 52 and
                    ' 137.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 35

                    ' For M&B 1.011 the value is 10 above the Warband entries, 45 against 35. In
                    ' CompleteDeliverGrainField this label shares the Warband value.
                    Case "M&B:  Native 1.011  (default)"
                        Return 45

                    ' Nothing converted to Integer is 0. An unrecognized mod therefore reads as
                    ' position 0 and raises no exception.
                    Case Else
                        Return Nothing

                End Select

            End Get

        End Property

        ''' <summary>
        ''' Every listed mod uses 29. Only an unrecognized mod gives a different result, 0.
        ''' </summary>
        Public ReadOnly Property CompleteDeliverGrainField As Integer
            Get

                ' Every listed label returns 29, so this match only tells listed mods from
                ' unlisted ones. A listed mod gets 29 and any other label gets 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 29

                    Case "WARBAND:  Native 1.134"
                        Return 29

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 29

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 29

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 29

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 29

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 29

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 29

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 29

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 29

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 29

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 29

                    Case "M&B:  Native 1.011  (default)"
                        ' Unlike CompleteDeliverCattleField, M&B 1.011 shares the Warband value
                        ' here, so the two deliver properties cannot use one shared mod grouping.
                        Return 29

                    Case Else
                        ' As in CompleteDeliverCattleField, a label outside the list gives 0
                        ' instead of 29. A caller cannot tell this 0 apart from a real position by
                        ' its type alone.
                        Return Nothing

                End Select

            End Get

        End Property

        ''' <summary>
        ''' There are three groups. Brytenwalda, Diplomacy and both Floris entries use 227, M&amp;B
        ''' 1.011 uses 241, and the rest use 214.
        ''' </summary>
        Public ReadOnly Property FarmerGainField As Integer
            Get

                ' Worked offsets from the 214 group: Brytenwalda, Diplomacy and both Floris
                ' entries sit 13 higher at 227. M&B 1.011 sits 27 higher at 241.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 214

                    Case "WARBAND:  Native 1.134"
                        Return 214

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 214

                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Brytenwalda is the first label in the 227 group. Custom Commander, next
                        ' in the order, returns to 214, so the groups are not contiguous in the
                        ' label order and each row must be checked on its own.
                        Return 227

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 214

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 227

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 227

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 227

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 214

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 214

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 214

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 214

                    Case "M&B:  Native 1.011  (default)"
                        ' 241 pairs with 236 in FarmerGainChanceField, which keeps the gap of 5
                        ' for M&B 1.011 as it is kept for the other two groups.
                        Return 241

                    Case Else
                        Return Nothing

                End Select

            End Get

        End Property

        ''' <summary>
        ''' In every case this is exactly 5 below FarmerGainField: 209/214, 222/227 and 236/241.
        ''' Change both together when a mod's positions move.
        ''' </summary>
        Public ReadOnly Property FarmerGainChanceField As Integer
            Get

                ' This uses the same three-way grouping as FarmerGainField. Example: selecting
                ' Diplomacy 3.3.2 matches the 222 row here and the 227 row there.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 209

                    Case "WARBAND:  Native 1.134"
                        Return 209

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 209

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 222

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 209

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 222

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 222

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 222

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 209

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 209

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 209

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 209

                    Case "M&B:  Native 1.011  (default)"
                        ' The value 236 for M&B 1.011 is 27 above the 209 group, the same offset
                        ' as between 241 and 214 in FarmerGainField.
                        Return 236

                    Case Else
                        Return Nothing

                End Select

            End Get

        End Property

        ''' <summary>
        ''' Native 1.143 is 21 below the other Warband and WF&amp;S entries, 121 against 142.
        ''' M&amp;B 1.011 uses 106.
        ''' </summary>
        Public ReadOnly Property GoldPerIncreaseField As Integer
            Get

                ' This property is the middle of the three gold positions. Native 1.143 is the
                ' only Warband label whose value here differs from Native 1.134.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 121

                    Case "WARBAND:  Native 1.134"
                        Return 142

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 142

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 142

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 142

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 142

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 142

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 142

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 142

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 142

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 142

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 142

                    Case "M&B:  Native 1.011  (default)"
                        ' For M&B 1.011, 106 is 36 below the 142 of most Warband entries and 15
                        ' below the 121 of Native 1.143.
                        Return 106

                    Case Else
                        Return Nothing

                End Select

            End Get

        End Property

        ''' <summary>
        ''' In every case this is GoldPerIncreaseField plus 5: 121+5=126, 142+5=147, 106+5=111.
        ''' </summary>
        Public ReadOnly Property GoldPerIncreaseRemovedField As Integer
            Get

                ' Worked example: selecting Custom Commander 1.326 gives 147 here, 142 in
                ' GoldPerIncreaseField and 137 in MinimumGoldField.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Native 1.143 keeps the +5 step over its own 121 rather than the 147 used
                        ' by the other Warband labels.
                        Return 126

                    Case "WARBAND:  Native 1.134"
                        Return 147

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 147

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 147

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 147

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 147

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 147

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 147

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 147

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 147

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 147

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 147

                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 gives 111 here and 106 in GoldPerIncreaseField. Editing one of
                        ' them alone would break the +5 step for that mod.
                        Return 111

                    Case Else
                        Return Nothing

                End Select

            End Get

        End Property

        ''' <summary>
        ''' Every mod uses 153 except Native 1.143, which uses 191. That is 38 higher, while its
        ''' gold positions are 21 lower than 1.134's.
        ''' </summary>
        Public ReadOnly Property InfestedWithBanditsField As Integer
            Get

                ' Native 1.143 is the only row that does not return 153. A value copied from the
                ' Native 1.134 row onto it would change its result.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 191

                    Case "WARBAND:  Native 1.134"
                        Return 153

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 153

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 153

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 153

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 153

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 153

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 153

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 153

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 153

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 153

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 153

                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 shares 153 here even though its farmer and gold positions
                        ' differ from the Warband entries. Each property groups the mods on its
                        ' own terms.
                        Return 153

                    Case Else
                        Return Nothing

                End Select

            End Get

        End Property

        ''' <summary>
        ''' Every listed mod uses 52.
        ''' </summary>
        Public ReadOnly Property LootedField As Integer
            Get

                ' Like CompleteDeliverGrainField, every listed label returns one value. The Select
                ' only separates listed mods from any other label.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 52

                    Case "WARBAND:  Native 1.134"
                        Return 52

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 52

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 52

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 52

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 52

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 52

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 52

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 52

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 52

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 52

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 52

                    Case "M&B:  Native 1.011  (default)"
                        Return 52

                    Case Else
                        ' An unlisted label gives 0 here and in each of the other eight position
                        ' properties, as each one ends with the same Case Else.
                        Return Nothing

                End Select

            End Get

        End Property

        ''' <summary>
        ''' In every case this is GoldPerIncreaseField minus 5: 121-5=116, 142-5=137, 106-5=101. The
        ''' three gold positions stay 5 apart in the same order, Minimum, Increase, Removed.
        ''' </summary>
        Public ReadOnly Property MinimumGoldField As Integer
            Get

                ' Worked example for Native 1.143: it gives 116 here, 121 in GoldPerIncreaseField
                ' and 126 in GoldPerIncreaseRemovedField.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 116

                    Case "WARBAND:  Native 1.134"
                        Return 137

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 137

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 137

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 137

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 137

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 137

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 137

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 137

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 137

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 137

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 137

                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 gives 101 here, 106 and 111 in the other two gold properties,
                        ' which keeps the same 5-step spacing as the Warband rows.
                        Return 101

                    Case Else
                        Return Nothing

                End Select

            End Get

        End Property

#End Region 'Properties

        ''' <summary>
        ''' These are public mutable fields in a Structure. Assigning an instance copies them, so
        ''' text set on a copy does not reach the original.
        ''' </summary>
        Public CompleteDeliverCattle As String
        ''' <summary>
        ''' Each text field except GainFromGold has a position property whose name is the field name
        ''' plus "Field". GoldPerIncreaseRemovedField has no text field of matching name.
        ''' </summary>
        Public CompleteDeliverGrain As String
        Public FarmerGain As String
        Public FarmerGainChance As String

        ''' <summary>
        ''' GainFromGold is the one text field with no position property of the same stem in this
        ''' structure. Its text is not tied to any position given here.
        ''' </summary>
        Public GainFromGold As String
        Public GoldPerIncrease As String

        Public InfestedWithBandits As String
        Public Looted As String

        ''' <summary>
        ''' MinimumGold matches MinimumGoldField, the lowest of the three gold positions for each
        ''' mod.
        ''' </summary>
        Public MinimumGold As String


    End Structure

    Public Partial Structure _ReputationTown
        ''' <summary>
        ''' Text values for the town reputation rewards. This structure has no position properties.
        ''' </summary>
        Public DeliverWineSuccess As String
        ''' <summary>
        ''' As with _ProsperityVillage, these are public String fields of a Structure. Assigning an
        ''' instance copies them, and on a default instance each one is Nothing until it is
        ''' assigned.
        ''' </summary>
        Public NightBanditsSuccess As String
        Public LootersSuccess As String
        Public TroublesomeBanditsSuccess As String
        Public MoveCattleSuccess As String
        Public KidnappedGirlSuccess As String
        Public EscortCaravanSuccess As String

        ''' <summary>
        ''' BuyDrinks stands apart from the Success group above. No shared code here sets the
        ''' Success fields together, so each must be assigned on its own.
        ''' </summary>
        Public BuyDrinks As String

        ''' <summary>
        ''' BringPeaceAcceptMoney and BringPeaceDeclineMoney are separate fields. Setting one leaves
        ''' the other as it was.
        ''' </summary>
        Public BringPeaceAcceptMoney As String
        Public BringPeaceDeclineMoney As String
    End Structure

#End Region 'Structures

End Class
End Namespace
