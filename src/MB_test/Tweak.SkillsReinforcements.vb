' Looks up per-mod integer values for skill and reinforcement settings, keyed on the exact text of
' the shared frmMain.modType selection, and holds string fields alongside them in two nested
' partial structures of Tweak. Each property getter reads frmMain.modType afresh on every call and
' caches nothing, so its result follows whatever mod is selected at that moment. A name matching
' no Case leaves the getter without a Return, so it yields Integer's default of 0. Most properties
' give the same number for all thirteen listed mods; only the two ladder properties differ by mod.
Namespace MB_test
Partial Public Class Tweak

	Partial Public Structure _Skills

		''' <summary>
		''' The result is 3 for every listed mod, so it depends only on whether modType is one of
		''' them. Any other text, including an empty or Nothing value, gives 0.
		''' </summary>
		Public ReadOnly Property WeaponMasterBaseStatField As Integer
			Get
				' The Case strings must match modType character for character, including the
				' double space after the colon and before "(default)". A slightly different label
				' falls through to the 0 default.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)" : Return 3
					Case "WARBAND:  Native 1.134" : Return 3
					Case "WARBAND:  1257 AD 0.95pre10" : Return 3
					Case "WARBAND:  Brytenwalda 1.332" : Return 3
					Case "WARBAND:  Custom Commander 1.326" : Return 3
					Case "WARBAND:  Diplomacy 3.3.2" : Return 3
					Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
					Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
					Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
					Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
					Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 3
					Case "M&B:  Native 1.011  (default)" : Return 3
				End Select
			End Get
		End Property

		''' <summary>
		''' This mirrors WeaponMasterBaseStatField: it is 3 for every listed mod and 0 for anything
		''' else.
		''' </summary>
		Public ReadOnly Property WoundTreatmentBaseStatField As Integer
			Get
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)" : Return 3
					Case "WARBAND:  Native 1.134" : Return 3
					Case "WARBAND:  1257 AD 0.95pre10" : Return 3
					Case "WARBAND:  Brytenwalda 1.332" : Return 3
					Case "WARBAND:  Custom Commander 1.326" : Return 3
					Case "WARBAND:  Diplomacy 3.3.2" : Return 3
					Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
					Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
					Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
					Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
					Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 3
					Case "M&B:  Native 1.011  (default)" : Return 3
				End Select
			End Get
		End Property
	End Structure

	Partial Public Structure _Reinforcements

		''' <summary>
		''' This string is a plain public field of the structure, Nothing until assigned. It is
		''' separate from the matching Field property, which takes its number from the mod name
		''' alone.
		''' </summary>
		Public SiegeThresholdAttackers As String
		''' <summary>
		''' This is 23 for every listed mod, the same value StandardBattleThresholdAttackersField
		''' gives.
		''' </summary>
		Public ReadOnly Property SiegeThresholdAttackersField As Integer
			Get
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

		Public SiegeThresholdDefenders As String
		''' <summary>
		''' This is 24 for every listed mod, one more than the attackers' threshold value.
		''' </summary>
		Public ReadOnly Property SiegeThresholdDefendersField As Integer
			Get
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

		Public SiegeWavesAttackers As String
		''' <summary>
		''' This is 8 for every listed mod and 0 otherwise.
		''' </summary>
		Public ReadOnly Property SiegeWavesAttackersField As Integer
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

		Public SiegeWavesDefenders As String
		''' <summary>
		''' This is 9 for every listed mod, one more than SiegeWavesAttackersField.
		''' </summary>
		Public ReadOnly Property SiegeWavesDefendersField As Integer
			Get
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
		''' This is the first of the only two properties here whose value varies by mod. For
		''' example, "WARBAND:  Brytenwalda 1.332" gives 34, the Prophesy of Pendor entries give 28,
		''' "M&amp;B:  Native 1.011  (default)" gives 23, and the remaining Native-style entries
		''' give 24.
		''' </summary>
		Public ReadOnly Property SiegeLadderSkipCount_1 As Integer
			Get
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)" : Return 24
					Case "WARBAND:  Native 1.134" : Return 24
					Case "WARBAND:  1257 AD 0.95pre10" : Return 24
					Case "WARBAND:  Brytenwalda 1.332" : Return 34
					' Custom Commander and both Floris entries return -1 here and in
					' SiegeLadderSkipCount_2. These are the only negative values in the file, and
					' an unlisted mod gives 0 instead. A caller therefore cannot treat -1 and 0
					' the same way.
					Case "WARBAND:  Custom Commander 1.326" : Return -1
					Case "WARBAND:  Diplomacy 3.3.2" : Return 24
					Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
					Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
					Case "WARBAND:  Prophesy of Pendor 3.204" : Return 28
					Case "WARBAND:  Prophesy of Pendor 3.205" : Return 28
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 28
					Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 24
					Case "M&B:  Native 1.011  (default)" : Return 23
				End Select
			End Get
		End Property
		''' <summary>
		''' This is 1 for every listed mod except the three that return -1. For example, Brytenwalda
		''' gives the pair 34 and 1 across the two ladder properties, while "WARBAND:  Floris Mod
		''' Pack 2.40" gives -1 and -1.
		''' </summary>
		Public ReadOnly Property SiegeLadderSkipCount_2 As Integer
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
					Case "M&B:  Native 1.011  (default)" : Return 1
				End Select
			End Get
		End Property

		Public StandardBattleThresholdAttackers As String
		''' <summary>
		''' This is 23 for every listed mod, identical to SiegeThresholdAttackersField.
		''' </summary>
		Public ReadOnly Property StandardBattleThresholdAttackersField As Integer
			Get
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

		''' <summary>
		''' These string fields start as Nothing and get values only from outside this structure. No
		''' property in this structure reads them.
		''' </summary>
		Public StandardBattleThresholdDefenders As String
		Public StandardBattleWavesAttackers As String
		Public StandardBattleWavesDefenders As String
		Public VillageRaidThresholdAttackers As String
		Public VillageRaidThresholdDefenders As String
		Public VillageRaidWavesAttackers As String
		Public VillageRaidWavesDefenders As String
		''' <summary>
		''' The SiegeBelfry group follows the same attacker and defender, threshold and waves
		''' pattern as the Siege and StandardBattle fields above.
		''' </summary>
		Public SiegeBelfryThresholdAttackers As String
		Public SiegeBelfryThresholdDefenders As String
		Public SiegeBelfryWavesAttackers As String
		Public SiegeBelfryWavesDefenders As String

	End Structure

End Class
End Namespace
