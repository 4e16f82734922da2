' Supplies per-mod constants for the prisoner tweaks. Each read-only property switches on the mod
' and version string in frmMain.modType and returns either a number or a full dialogue record text
' for that setup. The properties hold no state of their own, and every read checks frmMain.modType
' again, so results follow whatever setting is current when they are read. All six Select blocks
' list the same seventeen keys, so supporting another setup means adding a matching Case to each
' property.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.FileIO
Namespace TweakMB
Partial Public Class Tweak

	Partial Public Structure _Prisoners

		''' <summary>
		''' Returns 19 for each of the seventeen listed setups, so the chosen mod makes no
		''' difference here. An unlisted setup gets 0.
		''' </summary>
		Public ReadOnly Property PrisonersPerLeadershipField() As Integer
			Get
				' Case labels match only the exact string, including the doubled spaces after the
				' colon and before "(default)". A modType that differs only in spacing falls
				' through. With no Case Else the Get ends without a Return, so the Integer
				' property yields its default of 0.
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)" : Return 19
					Case "WARBAND:  Native 1.134" : Return 19
					Case "WARBAND:  1257 AD 0.95pre10" : Return 19
					Case "WARBAND:  Brytenwalda 1.332" : Return 19
					Case "WARBAND:  Brytenwalda 1.335" : Return 19
					Case "WARBAND:  Brytenwalda 1.36" : Return 19
					Case "WARBAND:  Custom Commander 1.326" : Return 19
					Case "WARBAND:  Diplomacy 3.3.2" : Return 19
					Case "WARBAND:  Floris Mod Pack 2.30" : Return 19
					Case "WARBAND:  Floris Mod Pack 2.40" : Return 19
					Case "WARBAND:  Prophesy of Pendor 3.204" : Return 19
					Case "WARBAND:  Prophesy of Pendor 3.205" : Return 19
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 19
					Case "WARBAND:  Prophesy of Pendor 3.41" : Return 19
					Case "WF&S:  Native 1.143  (default)" : Return 19
					Case "WF&S:  Native 1.138 - 1.139" : Return 19
					Case "M&B:  Native 1.011  (default)" : Return 19
				End Select
			End Get
		End Property

		''' <summary>
		''' Returns 8 for every listed setup and 0 for any other, following the same fall-through
		''' rule as the properties above.
		''' </summary>
		Public ReadOnly Property PrisonerSellValueField() As Integer
			Get
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)" : Return 8
					Case "WARBAND:  Native 1.134" : Return 8
					Case "WARBAND:  1257 AD 0.95pre10" : Return 8
					Case "WARBAND:  Brytenwalda 1.332" : Return 8
					Case "WARBAND:  Brytenwalda 1.335" : Return 8
					Case "WARBAND:  Brytenwalda 1.36" : Return 8
					Case "WARBAND:  Custom Commander 1.326" : Return 8
					Case "WARBAND:  Diplomacy 3.3.2" : Return 8
					Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
					Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
					Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
					Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
					Case "WARBAND:  Prophesy of Pendor 3.41" : Return 8
					Case "WF&S:  Native 1.143  (default)" : Return 8
					Case "WF&S:  Native 1.138 - 1.139" : Return 8
					Case "M&B:  Native 1.011  (default)" : Return 8
				End Select
			End Get
		End Property

		''' <summary>
		''' Returns 60 for all listed setups except two, which return 55: WF&amp;S Native 1.143 and
		''' M&amp;B Native 1.011. The two WF&amp;S keys therefore disagree, because WF&amp;S 1.138 -
		''' 1.139 keeps 60.
		''' </summary>
		Public ReadOnly Property PrisonerLordRansomChanceField() As Integer
			Get
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)" : Return 60
					Case "WARBAND:  Native 1.134" : Return 60
					Case "WARBAND:  1257 AD 0.95pre10" : Return 60
					Case "WARBAND:  Brytenwalda 1.332" : Return 60
					Case "WARBAND:  Brytenwalda 1.335" : Return 60
					Case "WARBAND:  Brytenwalda 1.36" : Return 60
					Case "WARBAND:  Custom Commander 1.326" : Return 60
					Case "WARBAND:  Diplomacy 3.3.2" : Return 60
					Case "WARBAND:  Floris Mod Pack 2.30" : Return 60
					Case "WARBAND:  Floris Mod Pack 2.40" : Return 60
					Case "WARBAND:  Prophesy of Pendor 3.204" : Return 60
					Case "WARBAND:  Prophesy of Pendor 3.205" : Return 60
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 60
					Case "WARBAND:  Prophesy of Pendor 3.41" : Return 60
					' Example: with modType "WF&S:  Native 1.143  (default)" this property gives
					' 55, while PrisonersPerLeadershipField still gives 19 for the same setup.
					Case "WF&S:  Native 1.143  (default)" : Return 55
					Case "WF&S:  Native 1.138 - 1.139" : Return 60
					Case "M&B:  Native 1.011  (default)" : Return 55
				End Select
			End Get
		End Property

		''' <summary>
		''' Returns 1 for every listed setup and 0 when modType matches none of them.
		''' </summary>
		Public ReadOnly Property PrisonerLordRansomTimerField() As Integer
			Get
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
		''' <summary>
		''' Returns a complete dialogue record for the tavern keeper's sell-prisoners line. Across
		''' the Warband and WF&amp;S entries only the two numeric tokens around the
		''' I_have_prisoners_to_sell. text change; every other token is the same. The doubled spaces
		''' and the trailing space are part of the returned value, so editing them changes the text
		''' that callers receive.
		''' </summary>
		Public ReadOnly Property TavernKeepersBuyPrisonersText() As String
			Get
				Select Case frmMain.modType
					' Example: for Warband Native 1.143 the two varying tokens are 946 and 966.
					' For Native 1.134 they are 952 and 972.
					Case "WARBAND:  Native 1.143  (default)" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 946  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  966  0 NO_VOICEOVER "
					Case "WARBAND:  Native 1.134" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 952  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  972  0 NO_VOICEOVER "
					Case "WARBAND:  1257 AD 0.95pre10" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1154  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1181  0 NO_VOICEOVER "
					Case "WARBAND:  Brytenwalda 1.332" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1384  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1425  0 NO_VOICEOVER "
					Case "WARBAND:  Brytenwalda 1.335" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1450  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1499  0 NO_VOICEOVER "
					Case "WARBAND:  Brytenwalda 1.36" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1462  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1511  0 NO_VOICEOVER "
					Case "WARBAND:  Custom Commander 1.326" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 986  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1006  0 NO_VOICEOVER "
					Case "WARBAND:  Diplomacy 3.3.2" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1220  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1240  0 NO_VOICEOVER "
					Case "WARBAND:  Floris Mod Pack 2.30" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1254  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1274  0 NO_VOICEOVER "
					' This entry differs from Floris 2.30 only in its first varying token, 1251
					' against 1254. Both share 1274 as the second token.
					Case "WARBAND:  Floris Mod Pack 2.40" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1251  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1274  0 NO_VOICEOVER "
					' The Pendor 3.204, 3.205 and 3.3 - 3.301 entries return identical text, and
					' 3.41 differs in both varying tokens.
					Case "WARBAND:  Prophesy of Pendor 3.204" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1068  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1112  0 NO_VOICEOVER "
					Case "WARBAND:  Prophesy of Pendor 3.205" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1068  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1112  0 NO_VOICEOVER "
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1068  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1112  0 NO_VOICEOVER "
					Case "WARBAND:  Prophesy of Pendor 3.41" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1060  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1104  0 NO_VOICEOVER "
					Case "WF&S:  Native 1.143  (default)" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 831  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  848  0 NO_VOICEOVER "
					Case "WF&S:  Native 1.138 - 1.139" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 852  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  869  0 NO_VOICEOVER "
					' The M&B record ends with "626  0 " and has no NO_VOICEOVER token, so its
					' length and token count differ from every other entry.
					Case "M&B:  Native 1.011  (default)" : Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 610  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  626  0 "
					' This is the only property with a Case Else. An unrecognised setup gets an
					' empty string instead of falling through, so callers receive a non-Nothing
					' String for any modType.
					Case Else : Return ""
				End Select
			End Get
		End Property
		''' <summary>
		''' Returns 11 for all fourteen Warband setups and 15 for the two WF&amp;S setups and
		''' M&amp;B. Any other modType falls through to 0.
		''' </summary>
		Public ReadOnly Property TavernKeepersBuyPrisonersField() As Integer
			Get
				Select Case frmMain.modType
					Case "WARBAND:  Native 1.143  (default)" : Return 11
					Case "WARBAND:  Native 1.134" : Return 11
					Case "WARBAND:  1257 AD 0.95pre10" : Return 11
					Case "WARBAND:  Brytenwalda 1.332" : Return 11
					Case "WARBAND:  Brytenwalda 1.335" : Return 11
					Case "WARBAND:  Brytenwalda 1.36" : Return 11
					Case "WARBAND:  Custom Commander 1.326" : Return 11
					Case "WARBAND:  Diplomacy 3.3.2" : Return 11
					Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
					Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
					Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
					Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
					Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
					Case "WARBAND:  Prophesy of Pendor 3.41" : Return 11
					' Example: switching modType from "WARBAND:  Native 1.143  (default)" to
					' "WF&S:  Native 1.143  (default)" moves this result from 11 to 15.
					Case "WF&S:  Native 1.143  (default)" : Return 15
					Case "WF&S:  Native 1.138 - 1.139" : Return 15
					Case "M&B:  Native 1.011  (default)" : Return 15
				End Select
			End Get
		End Property

	End Structure

End Class
End Namespace
