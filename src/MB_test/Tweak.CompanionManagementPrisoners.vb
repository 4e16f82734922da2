' Supplies per-mod constants for companion, prisoner and arena settings by comparing the current
' frmMain.modType string against a fixed list of thirteen mod labels. Each read-only property
' reads modType again on every call, so its value follows whichever label is set at that moment;
' nothing is cached. The public fields are plain storage that no property here reads. Integer
' properties have no Case Else, so an unlisted label falls through and returns 0, while the two
' String properties return an empty string instead. Labels repeat in the same order in every
' Select, so a new mod needs a Case added to each property.
Namespace MB_test
Partial Public Class Tweak

    ' We will further extend this class in a new partial class, which we will use mostly
    ' for Script management. This may help reduces the amount of searching through a long page.

    ' _Subordinates
    Partial Public Structure _CompanionManagement
        ''' <summary>
        ''' These six flags are plain Boolean fields that nothing in this structure reads. A new
        ''' instance of the structure starts with all six set to False.
        ''' </summary>
        Public PreventCompanionsFromLeaving As Boolean
        Public WeHangDeserters As Boolean
        Public DisablePostBattleComplaints As Boolean
        Public DisableMoralityComplaints As Boolean
        Public DisablePersonalityComplaints As Boolean
        Public DisableCompanionInteraction As Boolean


        '_PreventCompanionsFromLeaving
        Public ReadOnly Property PreventCompanionsFromLeavingField() As Integer
            Get
                ' Each Case compares modType with a whole label, so spacing must match exactly,
                ' including the two spaces after the colon and the two before the parenthesized
                ' part. A label that matches no Case leaves the Select, and the getter then
                ' returns Integer's default of 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 56
                    Case "WARBAND:  Native 1.134"
                        Return 56
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 56
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 56
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 56
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 56
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 56
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' All three Prophesy of Pendor labels return 60 here, while the other
                        ' eight Warband labels share 56.
                        Return 60
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 60
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 60
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        ' The two non-Warband labels, WF&S and M&B, both return 8, so this
                        ' property holds three distinct values across the thirteen labels.
                        Return 8
                    Case "M&B:  Native 1.011  (default)"
                        Return 8
                End Select
            End Get
        End Property
    End Structure '_CompanionManagement

    ' _Prisoners
    Public Structure _Prisoners
        ''' <summary>
        ''' Four of the five prisoner settings are held as String rather than as numbers, so a
        ''' caller that does arithmetic with them must convert them and handle text that does not
        ''' parse. TavernKeepersBuyPrisoners is the only Boolean.
        ''' </summary>
        Public PrisonersPerLeadership As String
        Public PrisonerSellValue As String
        Public TavernKeepersBuyPrisoners As Boolean
        Public PrisonerLordRansomChance As String
        Public PrisonerLordRansomTimer As String

        ' _PrisonersPerLeadership
        Public ReadOnly Property PrisonersPerLeadershipField() As Integer
            Get
                ' Every listed label returns 19, but with no Case Else an unlisted label still
                ' gets 0, so a new mod only gets 19 once its label is added here.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 19
                    Case "WARBAND:  Native 1.134"
                        Return 19
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 19
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 19
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 19
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 19
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 19
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 19
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 19
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 19
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 19
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 19
                    Case "M&B:  Native 1.011  (default)"
                        Return 19
                End Select
            End Get
        End Property

        ' _PrisonerSellValue
        Public ReadOnly Property PrisonerSellValueField() As Integer
            Get
                ' This follows the same pattern: 8 for every listed label and 0 for any other
                ' text.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 8
                    Case "WARBAND:  Native 1.134"
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 8
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 8
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 8
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 8
                    Case "M&B:  Native 1.011  (default)"
                        Return 8
                End Select
            End Get
        End Property

        ' _PrisonerLordRansomChance
        Public ReadOnly Property PrisonerLordRansomChanceField() As Integer
            Get
                ' Only M&B Native 1.011 differs. With modType set to that label the getter returns
                ' 55, with any Warband or WF&S label it returns 60, and with an empty or unknown
                ' modType it falls through to 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 60
                    Case "WARBAND:  Native 1.134"
                        Return 60
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 60
                    Case "WARBAND:  Brytenwalda 1.332"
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
                        Return 60
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 60
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 60
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 60
                    Case "M&B:  Native 1.011  (default)"
                        Return 55
                End Select
            End Get
        End Property

        ' _PrisonerLordRansomTimer
        Public ReadOnly Property PrisonerLordRansomTimerField() As Integer
            Get
                ' Returns 1 for all thirteen labels, and 0 for an unknown label, as in the other
                ' integer getters.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 1
                    Case "WARBAND:  Native 1.134"
                        Return 1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 1
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 1
                    Case "M&B:  Native 1.011  (default)"
                        Return 1
                End Select
            End Get
        End Property

        '_TavernKeepersBuyPrisoners
        '[TEXT of script]
        Public ReadOnly Property TavernKeepersBuyPrisonersText() As String
            Get
                ' Returns a complete line of script text for the selected mod. The lines are
                ' identical except for the number following 69631 and the number following the
                ' sentence, which differ per mod. The M&B 1.011 line also stops after its final 0,
                ' without the NO_VOICEOVER token. Every string ends with a trailing space, so
                ' whitespace is part of the value. Unlike the integer getters, an unknown label
                ' reaches Case Else and gets an empty string.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 946  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  966  0 NO_VOICEOVER "
                    Case "WARBAND:  Native 1.134"
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 952  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  972  0 NO_VOICEOVER "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1154  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1181  0 NO_VOICEOVER "
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1384  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1425  0 NO_VOICEOVER "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 986  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1006  0 NO_VOICEOVER "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1220  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1240  0 NO_VOICEOVER "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1254  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1274  0 NO_VOICEOVER "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        ' Floris 2.30 and 2.40 differ only in the first number, 1254 against 1251;
                        ' the number after the sentence is 1274 in both, so the two labels need
                        ' separate Cases here even though they share values elsewhere.
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1251  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1274  0 NO_VOICEOVER "
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' The three Prophesy of Pendor labels return the identical string, just as
                        ' they share one value in every other property in this file.
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1068  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1112  0 NO_VOICEOVER "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1068  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1112  0 NO_VOICEOVER "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 1068  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  1112  0 NO_VOICEOVER "
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 852  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  869  0 NO_VOICEOVER "
                    Case "M&B:  Native 1.011  (default)"
                        ' This is the only line whose shape differs from the rest. Any code that
                        ' splits or compares these strings by token count sees one fewer token for
                        ' the M&B label.
                        Return "dlga_tavernkeeper_talk:ransom_broker_sell_prisoners 69631 610  2 2159 1 72057594037927936 30 2 72057594037927936 1 I_have_prisoners_to_sell.  626  0 "
                    Case Else
                        Return ""
                End Select
            End Get
        End Property

        ' [Reference location]
        Public ReadOnly Property TavernKeepersBuyPrisonersField() As Integer
            Get
                ' Returns 11 for all eleven Warband labels and 15 for both the WF&S and M&B
                ' labels. With no Case Else, an unlisted label gets 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 11
                    Case "WARBAND:  Native 1.134"
                        Return 11
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 11
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 11
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 11
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        ' WF&S shares 15 with M&B even though its script line keeps the
                        ' NO_VOICEOVER token, so this value does not follow the shape of the text
                        ' returned above.
                        Return 15
                    Case "M&B:  Native 1.011  (default)"
                        Return 15
                End Select
            End Get
        End Property

        ' [ID]  for Search / Replace
        Public ReadOnly Property TavernKeepersBuyPrisonersID() As String
            Get
                ' Returns an eighteen-digit value as text rather than as a number. A Long could
                ' hold it, but an Integer could not. Several labels share a value: Native 1.143,
                ' Native 1.134 and Diplomacy 3.3.2 share one, the two Floris labels share another,
                ' and the three Prophesy of Pendor labels share a third. An unlisted label reaches
                ' Case Else and returns an empty string.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "360287970189640302"
                    Case "WARBAND:  Native 1.134"
                        Return "360287970189640302"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "360287970189641713"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return "360287970189640611"
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "360287970189640351"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "360287970189640302"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "360287970189640303"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "360287970189640303"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return "360287970189640386"
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return "360287970189640386"
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return "360287970189640386"
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "360287970189640242"
                    Case "M&B:  Native 1.011  (default)"
                        ' The M&B value is one of five that belong to a single label, alongside
                        ' 1257 AD, Brytenwalda, Custom Commander and WF&S.
                        Return "360287970189640122"
                    Case Else
                        Return ""
                End Select
            End Get
        End Property

    End Structure '_Prisoners

    Partial Public Structure _ArenaMeleeRewards
        ''' <summary>
        ''' Returns 40 for every one of the thirteen labels. Without a Case Else, any other text
        ''' gets 0, the same fall-through rule as the integer getters above, so a new mod label must
        ''' be added here too.
        ''' </summary>
        Public ReadOnly Property Round5RewardDisplayIntro2Field() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 40
                    Case "WARBAND:  Native 1.134"
                        Return 40
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 40
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 40
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 40
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 40
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 40
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 40
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 40
                    Case "M&B:  Native 1.011  (default)"
                        Return 40
                End Select
            End Get
        End Property

    End Structure '_ArenaMeleeRewards
End Class
End Namespace
