' Holds a lookup table: each read-only Integer property on the nested _Scripts structure turns the
' mod string currently stored in frmMain.modType into a per-mod number for one script. The only
' shared state is frmMain.modType, which every getter reads afresh on each access, so nothing is
' cached and changing the selection changes what later reads return. A value of -1 is returned on
' purpose for some mods. This is different from a modType that equals none of the Case strings:
' then the getter ends without a Return and yields Integer's default, 0. Callers therefore see
' three kinds of result: a listed number, -1, or 0.
Namespace TweakMB
Partial Public Class EFC
	Partial Structure _Scripts
		' Only Scripts with different Parameter(s) for anny MB-Version at all or with differnt ValueOffset(s) were added here to keep the Size of the Source free from Scripts that are not changing at all or only be their Name.
		' see Also: TemplateOffset.xls

#Region "[Parameter Values]"

#Region "spawn_bandits"
		''' <summary>
		''' Three groups of mods get -1 here: 1257 AD, all three Brytenwalda entries and all four
		''' Prophesy of Pendor entries. The two WF&amp;S entries differ from each other: "WF&amp;S:
		''' Native 1.143  (default)" gives 295, while "WF&amp;S:  Native 1.138 - 1.139" gives 674,
		''' the same as Native Warband.
		''' </summary>
		Public ReadOnly Property spawn_bandits() As Integer
			Get
				' A Case matches only if it equals modType, including the doubled spaces after the
				' colon and before "(default)". If a new mod string is added elsewhere and not
				' copied here letter for letter, this getter falls through and returns 0.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 674 'OK
					Case "WARBAND:  Native 1.134"
						Return 674 'OK
					Case "WARBAND:  1257 AD 0.95pre10"
						Return -1
					Case "WARBAND:  Brytenwalda 1.332"
						Return -1
					Case "WARBAND:  Brytenwalda 1.335"
						Return -1
					Case "WARBAND:  Brytenwalda 1.36"
						Return -1
					Case "WARBAND:  Custom Commander 1.326"
						Return 728 'OK
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 674 'OK
					Case "WARBAND:  Floris Mod Pack 2.30" 'Floris-30
						Return 728 'OK
					Case "WARBAND:  Floris Mod Pack 2.40" 'Floris-40
						Return 747 'OK
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return -1
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return -1
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return -1
					Case "WARBAND:  Prophesy of Pendor 3.41"
						Return -1
					Case "WF&S:  Native 1.143  (default)"
						Return 295 'OK
					Case "WF&S:  Native 1.138 - 1.139"
						Return 674 'OK
					Case "M&B:  Native 1.011  (default)"
						Return 252 'OK
				End Select
			End Get
		End Property
#End Region

#Region "offer_ransom_amount_to_player_for_prisoners_in_party"
		''' <summary>
		''' No mod gets -1 here. Every entry returns 91 except "WF&amp;S:  Native 1.143  (default)"
		''' and "M&amp;B:  Native 1.011  (default)", which return 86.
		''' </summary>
		Public ReadOnly Property offer_ransom_amount_to_player_for_prisoners_in_party() As Integer
			Get
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 91
					Case "WARBAND:  Native 1.134"
						Return 91
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 91
					Case "WARBAND:  Brytenwalda 1.332"
						Return 91
					Case "WARBAND:  Brytenwalda 1.335"
						Return 91
					Case "WARBAND:  Brytenwalda 1.36"
						Return 91
					Case "WARBAND:  Custom Commander 1.326"
						Return 91
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 91
					Case "WARBAND:  Floris Mod Pack 2.30" 'Floris-30
						Return 91
					Case "WARBAND:  Floris Mod Pack 2.40" 'Floris-40
						Return 91
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 91
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 91
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 91
					Case "WARBAND:  Prophesy of Pendor 3.41"
						Return 91
					Case "WF&S:  Native 1.143  (default)"
						Return 86 'OK
					Case "WF&S:  Native 1.138 - 1.139"
						Return 91
					Case "M&B:  Native 1.011  (default)"
						Return 86 'OK
				End Select
			End Get
		End Property
#End Region

#Region "game_get_troop_wage"
		''' <summary>
		''' Most entries return 153. The exceptions are 1257 AD (175), Brytenwalda 1.335 and 1.36
		''' (201), Custom Commander (158), and all Pendor entries and M&amp;B (148). Both WF&amp;S
		''' entries return -1.
		''' </summary>
		Public ReadOnly Property game_get_troop_wage() As Integer
			Get
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 153 'OK
					Case "WARBAND:  Native 1.134"
						Return 153 'OK
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 175 'OK
					Case "WARBAND:  Brytenwalda 1.332"
						Return 153 'OK
					Case "WARBAND:  Brytenwalda 1.335"
						Return 201 'OK
					Case "WARBAND:  Brytenwalda 1.36"
						Return 201 'OK
					Case "WARBAND:  Custom Commander 1.326"
						Return 158
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 153 'OK
					Case "WARBAND:  Floris Mod Pack 2.30" 'Floris-30
						Return 153 'OK
					Case "WARBAND:  Floris Mod Pack 2.40" 'Floris-40
						Return 153 'OK
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 148 'OK
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 148 'OK
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 148 'OK
					Case "WARBAND:  Prophesy of Pendor 3.41"
						Return 148 'OK
					Case "WF&S:  Native 1.143  (default)"
						Return -1
					Case "WF&S:  Native 1.138 - 1.139"
						Return -1
					Case "M&B:  Native 1.011  (default)"
						Return 148 'OK
				End Select
			End Get
		End Property
#End Region

#Region "calculate_player_faction_wage"
		''' <summary>
		''' This follows the same -1 pattern as game_get_troop_wage for the two WF&amp;S entries.
		''' Among the others, only Brytenwalda 1.335 and 1.36 differ: they return 200 instead of
		''' 123.
		''' </summary>
		Public ReadOnly Property calculate_player_faction_wage() As Integer
			Get
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 123 'OK
					Case "WARBAND:  Native 1.134"
						Return 123 'OK
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 123 'OK
					Case "WARBAND:  Brytenwalda 1.332"
						Return 123 'OK
					Case "WARBAND:  Brytenwalda 1.335"
						Return 200 'OK
					Case "WARBAND:  Brytenwalda 1.36"
						Return 200 'OK
					Case "WARBAND:  Custom Commander 1.326"
						Return 123 'OK
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 123 'OK
					Case "WARBAND:  Floris Mod Pack 2.30" 'Floris-30
						Return 123 'OK
					Case "WARBAND:  Floris Mod Pack 2.40" 'Floris-40
						Return 123 'OK
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 123 'OK
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 123 'OK
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 123 'OK
					Case "WARBAND:  Prophesy of Pendor 3.41"
						Return 123 'OK
					Case "WF&S:  Native 1.143  (default)"
						Return -1
					Case "WF&S:  Native 1.138 - 1.139"
						Return -1
					Case "M&B:  Native 1.011  (default)"
						Return 123 'OK
				End Select
			End Get
		End Property
#End Region

#Region "give_center_to_lord"
		''' <summary>
		''' This property varies the most from mod to mod. For example, Native 1.143 gives 629 while
		''' Native 1.134 gives 606, and Pendor 3.41 gives 632 while the older Pendor entries share
		''' 609. Only the M&amp;B entry returns -1.
		''' </summary>
		Public ReadOnly Property give_center_to_lord() As Integer
			Get
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 629 'OK
					Case "WARBAND:  Native 1.134"
						Return 606 'OK
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 630 'OK
					Case "WARBAND:  Brytenwalda 1.332"
						Return 625 'OK
					Case "WARBAND:  Brytenwalda 1.335"
						Return 652 'OK
					Case "WARBAND:  Brytenwalda 1.36"
						Return 652 'OK
					Case "WARBAND:  Custom Commander 1.326"
						Return 606
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 625 'OK
					Case "WARBAND:  Floris Mod Pack 2.30" 'Floris-30
						Return 625 'OK
					Case "WARBAND:  Floris Mod Pack 2.40" 'Floris-40
						Return 653 'OK
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 609
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 609
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 609
					Case "WARBAND:  Prophesy of Pendor 3.41"
						Return 632
					Case "WF&S:  Native 1.143  (default)"
						Return 606 'OK
					Case "WF&S:  Native 1.138 - 1.139"
						Return 606 'OK
					Case "M&B:  Native 1.011  (default)"
						Return -1
				End Select
			End Get
		End Property
#End Region

#Region "update_mercenary_units_of_towns"
		''' <summary>
		''' The value is 28 unless one of these applies: 1257 AD gives 62, Brytenwalda 1.335 and
		''' 1.36 give 49, and both Floris entries give 48. No entry returns -1.
		''' </summary>
		Public ReadOnly Property update_mercenary_units_of_towns() As Integer
			Get
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 28 'OK
					Case "WARBAND:  Native 1.134"
						Return 28 'OK
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 62 'OK
					Case "WARBAND:  Brytenwalda 1.332"
						Return 28 'OK
					Case "WARBAND:  Brytenwalda 1.335"
						Return 49 'OK
					Case "WARBAND:  Brytenwalda 1.36"
						Return 49 'OK
					Case "WARBAND:  Custom Commander 1.326"
						Return 28 'OK
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 28 'OK
					Case "WARBAND:  Floris Mod Pack 2.30" 'Floris-30
						Return 48 'OK
					Case "WARBAND:  Floris Mod Pack 2.40" 'Floris-40
						Return 48 'OK
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 28
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 28
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 28
					Case "WARBAND:  Prophesy of Pendor 3.41"
						Return 28
					Case "WF&S:  Native 1.143  (default)"
						Return 28
					Case "WF&S:  Native 1.138 - 1.139"
						Return 28 'OK
					Case "M&B:  Native 1.011  (default)"
						Return 28
				End Select
			End Get
		End Property
#End Region

#Region "event_kingdom_make_peace_with_kingdom"
		''' <summary>
		''' Every Warband and WF&amp;S entry returns the same 172, and only the M&amp;B entry
		''' returns -1. A caller therefore gets 172, -1 for M&amp;B, or 0 when modType matches no
		''' listed string.
		''' </summary>
		Public ReadOnly Property event_kingdom_make_peace_with_kingdom() As Integer
			Get
				' As in the other properties, the Case order has no effect on the result, because
				' the strings are distinct and only the first equal match runs. A new mod needs a
				' Case added to each property, or it reads as 0 everywhere.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 172 'OK
					Case "WARBAND:  Native 1.134"
						Return 172 'OK
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 172 'OK
					Case "WARBAND:  Brytenwalda 1.332"
						Return 172 'OK
					Case "WARBAND:  Brytenwalda 1.335"
						Return 172 'OK
					Case "WARBAND:  Brytenwalda 1.36"
						Return 172 'OK
					Case "WARBAND:  Custom Commander 1.326"
						Return 172 'OK
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 172 'OK
					Case "WARBAND:  Floris Mod Pack 2.30" 'Floris-30
						Return 172 'OK
					Case "WARBAND:  Floris Mod Pack 2.40" 'Floris-40
						Return 172 'OK
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 172 'OK
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 172 'OK
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 172 'OK
					Case "WARBAND:  Prophesy of Pendor 3.41"
						Return 172 'OK
					Case "WF&S:  Native 1.143  (default)"
						Return 172 'OK
					Case "WF&S:  Native 1.138 - 1.139"
						Return 172 'OK
					Case "M&B:  Native 1.011  (default)"
						Return -1
				End Select
			End Get
		End Property
#End Region

#End Region

	End Structure

End Class
End Namespace
