' Supplies fixed integer settings for the lord interactions described in the comments above each
' property, with the value chosen by the name of the mod currently selected in frmMain.modType.
' Each property is a read-only getter that re-reads that name on every access and matches it with
' Select Case, so a value always reflects the selection at the moment it is read; nothing is
' cached and no state is shared between the properties. The selection should be made before any of
' these are read. If the current name matches none of the listed labels, the getter reaches End
' Get without a Return, and Visual Basic then yields 0, the Integer default.
Option Strict Off
Option Explicit On
Namespace MB_test
Partial Public Class Tweak
#Region "Structures"
	' _______________________________________________________________________________________________
	'|
	'| Structures
	'|_______________________________________________________________________________________________

	Partial Structure _ReputationLord
		' The player encouraged one of his vassals to aid him.  (Success only; vassal reputation)
		' function calculate_renown_gain(change_factor = (7 - 4) * (troop_loyalty_total - 50) / 49 + 4; <--- renown gained
		Public ReadOnly Property CaptureLordSuccessField() As Integer
			Get
				' The mod name must equal a Case label exactly, including the double space after
				' the colon and the spacing before "(default)". A label that differs by even one
				' space misses every Case, and the getter returns 0. Each mod has its own Case
				' even where the results are the same, so one mod's value can be changed without
				' affecting the others.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 69
					Case "WARBAND:  Native 1.134"
						Return 69
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 69
					Case "WARBAND:  Brytenwalda 1.332"
						Return 69
					Case "WARBAND:  Custom Commander 1.326"
						Return 69
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 69
					Case "WARBAND:  Floris Mod Pack 2.30"
						Return 69
					Case "WARBAND:  Floris Mod Pack 2.40"
						Return 69
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 69
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 69
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 69
					Case "WF&S:  Native 1.138 - 1.139  (default)"
						Return 69
					Case "M&B:  Native 1.011  (default)"
						' Native M&B is the only mod with a different result in this property.
						' Selecting "M&B:  Native 1.011  (default)" returns 65, while every
						' Warband label and the WF&S label above return 69.
						Return 65
				End Select

			End Get
		End Property
		' The player asked one of his vassals to join his army.
		' function calculate_renown_gain(change_factor = (7 - 4) * (center_relations + 100) / 200 + 4;
		Public ReadOnly Property TrainTroopsAcceptField() As Integer
			Get
				' All thirteen listed mods return 37. In practice the Select Case only separates
				' recognised mod names, which get 37, from unrecognised ones, which fall through
				' and get 0.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 37
					Case "WARBAND:  Native 1.134"
						Return 37
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 37
					Case "WARBAND:  Brytenwalda 1.332"
						Return 37
					Case "WARBAND:  Custom Commander 1.326"
						Return 37
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 37
					Case "WARBAND:  Floris Mod Pack 2.30"
						Return 37
					Case "WARBAND:  Floris Mod Pack 2.40"
						Return 37
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 37
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 37
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 37
					Case "WF&S:  Native 1.138 - 1.139  (default)"
						Return 37
					Case "M&B:  Native 1.011  (default)"
						Return 37
				End Select
			End Get
		End Property
		' The player asked one of his vassals to join his army.
		' function calculate_renown_gain(change_factor = ((7 - 4) * (center_relations + 100) / 200 + 4) * 0.6;
		Public ReadOnly Property TrainTroopsSuccessField() As Integer
			Get
				' This property shares its trigger description with TrainTroopsAcceptField but is
				' an independent value: 61 for every listed mod. Neither property is computed from
				' the other in this code, so changing 37 there does not change 61 here.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 61
					Case "WARBAND:  Native 1.134"
						Return 61
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 61
					Case "WARBAND:  Brytenwalda 1.332"
						Return 61
					Case "WARBAND:  Custom Commander 1.326"
						Return 61
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 61
					Case "WARBAND:  Floris Mod Pack 2.30"
						Return 61
					Case "WARBAND:  Floris Mod Pack 2.40"
						Return 61
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 61
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 61
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 61
					Case "WF&S:  Native 1.138 - 1.139  (default)"
						Return 61
					Case "M&B:  Native 1.011  (default)"
						Return 61
				End Select
			End Get
		End Property
		' The player asked one of his vassals to collect taxes and send it to him to expand his treasury.
		' function calculate_renown_gain(change_factor = ((7 - 4) * (center_relations + 100) / 200 + 4) * 0.4;
		Public ReadOnly Property CollectTaxesAcceptField() As Integer
			Get
				' This is the first of three tax-collection settings. It returns 17 for each of
				' the thirteen listed mods and 0 for any other name. The accept, success and
				' failed values are looked up separately and are not scaled from one another here,
				' despite the multipliers shown in the comments above them.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 17
					Case "WARBAND:  Native 1.134"
						Return 17
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 17
					Case "WARBAND:  Brytenwalda 1.332"
						Return 17
					Case "WARBAND:  Custom Commander 1.326"
						Return 17
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 17
					Case "WARBAND:  Floris Mod Pack 2.30"
						Return 17
					Case "WARBAND:  Floris Mod Pack 2.40"
						Return 17
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 17
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 17
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 17
					Case "WF&S:  Native 1.138 - 1.139  (default)"
						Return 17
					Case "M&B:  Native 1.011  (default)"
						Return 17
				End Select
			End Get
		End Property
		' The player asked one of his vassals to collect taxes and send it to him to expand his treasury.
		' function calculate_renown_gain(change_factor = ((7 - 4) * (center_relations + 100) / 200 + 4) * 0.6;
		Public ReadOnly Property CollectTaxesSuccessField() As Integer
			Get
				' This property returns 44 for every listed mod. If the tax success value is
				' retuned, CollectTaxesAcceptField and CollectTaxesFailedField stay at 17 and 12
				' unless they are edited as well.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 44
					Case "WARBAND:  Native 1.134"
						Return 44
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 44
					Case "WARBAND:  Brytenwalda 1.332"
						Return 44
					Case "WARBAND:  Custom Commander 1.326"
						Return 44
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 44
					Case "WARBAND:  Floris Mod Pack 2.30"
						Return 44
					Case "WARBAND:  Floris Mod Pack 2.40"
						Return 44
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 44
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 44
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 44
					Case "WF&S:  Native 1.138 - 1.139  (default)"
						Return 44
					Case "M&B:  Native 1.011  (default)"
						Return 44
				End Select
			End Get
		End Property
		' The player asked one of his vassals to collect taxes and send it to him to expand his treasury.
		' function calculate_renown_gain(change_factor = ((7 - 4) * (center_relations + 100) / 200 + 4) * 0.9;
		Public ReadOnly Property CollectTaxesFailedField() As Integer
			Get
				' This property returns 12 for every listed mod, so a failed tax request yields
				' the smallest value of the three tax properties. An unrecognised mod name still
				' gives 0.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 12
					Case "WARBAND:  Native 1.134"
						Return 12
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 12
					Case "WARBAND:  Brytenwalda 1.332"
						Return 12
					Case "WARBAND:  Custom Commander 1.326"
						Return 12
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 12
					Case "WARBAND:  Floris Mod Pack 2.30"
						Return 12
					Case "WARBAND:  Floris Mod Pack 2.40"
						Return 12
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 12
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 12
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 12
					Case "WF&S:  Native 1.138 - 1.139  (default)"
						Return 12
					Case "M&B:  Native 1.011  (default)"
						Return 12
				End Select
			End Get
		End Property
		' Your vassal lord joined your faction in his own right as you are a powerful faction leader.
		' function calculate_renown_gain(change_factor = 22; (MB = 17)
		Public ReadOnly Property JoinClaimantField() As Integer
			Get
				' This property is the second, and last, in the file whose value depends on the
				' mod family. Every Warband label and the WF&S label return 22, while Native M&B
				' returns 17, in agreement with the "(MB = 17)" note above.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 22
					Case "WARBAND:  Native 1.134"
						Return 22
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 22
					Case "WARBAND:  Brytenwalda 1.332"
						Return 22
					Case "WARBAND:  Custom Commander 1.326"
						Return 22
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 22
					Case "WARBAND:  Floris Mod Pack 2.30"
						Return 22
					Case "WARBAND:  Floris Mod Pack 2.40"
						Return 22
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 22
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 22
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 22
					Case "WF&S:  Native 1.138 - 1.139  (default)"
						Return 22
					Case "M&B:  Native 1.011  (default)"
						Return 17
				End Select
			End Get
		End Property
		' The lord accepted to lend one of his companions to you.
		' function calculate_renown_gain(change_factor = 22; (also MB)
		Public ReadOnly Property LendCompanionField() As Integer
			Get
				' This property returns 22 for all thirteen labels, including Native M&B. That
				' differs from JoinClaimantField, where M&B gets 17, so the two properties cannot
				' be merged without changing the M&B result.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 22
					Case "WARBAND:  Native 1.134"
						Return 22
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 22
					Case "WARBAND:  Brytenwalda 1.332"
						Return 22
					Case "WARBAND:  Custom Commander 1.326"
						Return 22
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 22
					Case "WARBAND:  Floris Mod Pack 2.30"
						Return 22
					Case "WARBAND:  Floris Mod Pack 2.40"
						Return 22
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 22
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 22
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 22
					Case "WF&S:  Native 1.138 - 1.139  (default)"
						Return 22
					Case "M&B:  Native 1.011  (default)"
						Return 22
				End Select
			End Get
		End Property
		' The player asked the vassal to report for the campaign.
		' function calculate_renown_gain(change_factor = 21;
		Public ReadOnly Property ReportForCampaignField() As Integer
			Get
				' This property returns 21 for every listed mod. Because the value does not vary,
				' a new mod only needs its exact label added as another Case with Return 21;
				' otherwise this property yields 0 for it.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 21
					Case "WARBAND:  Native 1.134"
						Return 21
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 21
					Case "WARBAND:  Brytenwalda 1.332"
						Return 21
					Case "WARBAND:  Custom Commander 1.326"
						Return 21
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 21
					Case "WARBAND:  Floris Mod Pack 2.30"
						Return 21
					Case "WARBAND:  Floris Mod Pack 2.40"
						Return 21
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 21
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 21
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 21
					Case "WF&S:  Native 1.138 - 1.139  (default)"
						Return 21
					Case "M&B:  Native 1.011  (default)"
						Return 21
				End Select
			End Get
		End Property
		' The lord accepted to take care of the cattle that the player has given to him.
		' function calculate_renown_gain(change_factor = 41;
		Public ReadOnly Property BringCattleAcceptField() As Integer
			Get
				' This is the last lookup in the structure. It returns 41 for every listed mod. As
				' with the other getters, a label missing from this particular Select Case gives 0
				' even if the same label is listed in every other property.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)"
						Return 41
					Case "WARBAND:  Native 1.134"
						Return 41
					Case "WARBAND:  1257 AD 0.95pre10"
						Return 41
					Case "WARBAND:  Brytenwalda 1.332"
						Return 41
					Case "WARBAND:  Custom Commander 1.326"
						Return 41
					Case "WARBAND:  Diplomacy 3.3.2"
						Return 41
					Case "WARBAND:  Floris Mod Pack 2.30"
						Return 41
					Case "WARBAND:  Floris Mod Pack 2.40"
						Return 41
					Case "WARBAND:  Prophesy of Pendor 3.204"
						Return 41
					Case "WARBAND:  Prophesy of Pendor 3.205"
						Return 41
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
						Return 41
					Case "WF&S:  Native 1.138 - 1.139  (default)"
						Return 41
					Case "M&B:  Native 1.011  (default)"
						Return 41
				End Select
			End Get
		End Property
    End Structure
#End Region
End Class
End Namespace
