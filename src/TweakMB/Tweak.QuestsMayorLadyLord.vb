' Maps the currently selected mod type string, read from frmMain.modType, to per-mod constants for
' quest tweaks: integers and, in one property, a full text block. Each read-only property runs its
' own Select Case on that string every time it is read. The structures keep no state of their own,
' so every result follows whatever modType holds at that moment. The mayor properties give an
' integer and a text block for the same mod types, and the lady structure gives three integers. An
' unmatched mod type yields 0 from the integer properties and an empty string from the text
' property, so modType must be set before any of them is read.
Option Explicit On

Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _QuestsMayor

        ''' <summary>
        ''' Select Case compares the whole string, so each label must match exactly, including the
        ''' double spaces after the colon and before the default marker; a label with one space
        ''' fewer falls to Case Else. Several groups return the same 567 on separate Case lines, so
        ''' one group's value can change without touching the others.
        ''' </summary>
        Public ReadOnly Property AddMeetToMenuField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134"
                        Return 567
                    Case "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40"
                        Return 567
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205"
                        Return 687
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 691
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 730
                    Case "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139"
                        Return 567
                    Case "M&B:  Native 1.011  (default)"
                        Return 446
                    ' Nothing converts to 0 for an Integer, so an unknown mod type reads as 0
                    ' instead of raising an error.
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Covers the same mod types as AddMeetToMenuField, so a new mod type needs a Case in both.
        ''' The Case grouping differs from that property's, but each mod type still gets one block.
        ''' The blocks match except for a few numeric tokens: the group for the last two labels of
        ''' the integer table's highest values changes one digit in one token, and the final Case
        ''' changes two distinct tokens, one of which appears twice. Keep the leading and trailing
        ''' spaces and the double spaces between tokens, since they are part of the returned value.
        ''' </summary>
        Public ReadOnly Property AddMeetToMenuText() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40"
                        Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205"
                        Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063517 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139"
                        Return " mno_guild_master_meeting  1 541 3 144115188075856213 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063516 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856213 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    Case "M&B:  Native 1.011  (default)"
                        Return " mno_guild_master_meeting  1 541 3 144115188075856056 0 3  Meet_with_the_Guild_Master.  12 4 0 1 1 936748722493063394 5 0 1261 1 720575940379279361 1262 0 1263 2 0 360287970189639680 521 3 1224979098644774912 144115188075856056 25 1263 2 11 1224979098644774912 1911 1 792633534417207297 1910 1 720575940379279361 2049 1 1224979098644774912 3 0  . "
                    ' Unlike the integer properties, this returns an empty String rather than
                    ' Nothing for an unmatched mod type.
                    Case Else
                        Return ""
                End Select
            End Get
        End Property

    End Structure

    Public Structure _QuestsLady
        ''' <summary>
        ''' Dim inside a Structure declares a Public field, so these strings are reachable from
        ''' outside the structure.
        ''' </summary>
        Dim DeliverMessageToPrisonerLord As String
        Dim DuelForLady As String
        Dim RescueLord As String

        ''' <summary>
        ''' The three lady properties share the same Case labels but are kept as separate tables
        ''' because their values differ per mod type. In the first group they are 1422 here, 1500
        ''' for the duel and 1339 for the rescue.
        ''' </summary>
        Public ReadOnly Property DeliverMessageToPrisonerLordField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134"
                        Return 1422
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1384
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1472
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 1490
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 1490
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1422
                    Case "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40"
                        Return 1422
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return 1434
                    Case "WF&S:  Native 1.143  (default)"
                        Return 1416
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 1422
                    Case "M&B:  Native 1.011  (default)"
                        Return 991
                    ' As in the mayor table, an unmatched mod type returns 0.
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' For most groups this value sits 78 above DeliverMessageToPrisonerLordField, for example
        ''' 1500 against 1422 or 1462 against 1384. That does not hold for every group: the two
        ''' groups returning 1583 sit 93 above their 1490, and 1064 sits 73 above 991. A fixed
        ''' offset from the other property would therefore give wrong values.
        ''' </summary>
        Public ReadOnly Property DuelForLadyField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 1500
                    Case "WARBAND:  Native 1.134"
                        Return 1500
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1462
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1550
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 1583
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 1583
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1500
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1500
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1500
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1500
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return 1512
                    Case "WF&S:  Native 1.143  (default)"
                        Return 1489
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 1500
                    Case "M&B:  Native 1.011  (default)"
                        Return 1064
                    ' An unmatched mod type gives 0 here as well.
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Most groups are 83 below DeliverMessageToPrisonerLordField, for example 1339 against
        ''' 1422 or 1351 against 1434. However, 1341 pairs with 1416 and 916 with 991, both gaps of
        ''' 75, so each Case value has to be kept on its own.
        ''' </summary>
        Public ReadOnly Property RescueLordField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 1339
                    Case "WARBAND:  Native 1.134"
                        Return 1339
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1301
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1389
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 1407
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 1407
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1339
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1339
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1339
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1339
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return 1351
                    Case "WF&S:  Native 1.143  (default)"
                        Return 1341
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 1339
                    Case "M&B:  Native 1.011  (default)"
                        Return 916
                    ' As in the other integer properties, an unmatched mod type returns 0.
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

    End Structure

    Partial Public Structure _QuestsLord

        ''' <summary>
        ''' In VB.NET a single trailing As String types every name in the Dim list, so all eighteen
        ''' fields on these lines are Strings. Because they are declared with Dim inside a
        ''' Structure, they are also Public.
        ''' </summary>
        Dim CaptureEnemyLord, DeliverMessage, EscortLady, HuntDownFugitive As String
        Dim FollowSpy, KillMerchant, MeetSpy, DealWithBanditsAtVillage As String
        Dim BringBackSerfs, CollectDebt, CollectTaxes, CapturePrisoners As String
        Dim TrainTroops, RaidCaravan As String
        Dim IncriminateCommander, LendCompanion, LendSurgeon, DeliverMessageEnemyLord As String

    End Structure

End Class
End Namespace
