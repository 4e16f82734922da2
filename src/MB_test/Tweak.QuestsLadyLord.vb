' Maps the mod label held in frmMain.modType to a fixed integer for one morale setting and for
' several lady and lord quests, using one Select Case per read-only property. Each getter reads
' the label afresh on every call, so results follow whatever label is current and nothing is
' cached in the structures. An unlisted label falls through to a return of 0, so callers get 0
' rather than an error for an unknown mod. The quest structures also declare a public String field
' beside each integer property, under the same quest name.
Namespace MB_test
Partial Public Class Tweak


    Partial Public Structure _PartyMorale
        ''' <summary>
        ''' Unlike the quest properties, these values share no fixed offset between mods: 135 for
        ''' the Native, Diplomacy and WF&amp;S labels, but 170, 419, 283, 287, 347 and 165 for the
        ''' others, and 847 for the M&amp;B label.
        ''' </summary>
        Public ReadOnly Property DisableCompanionInteractionField() As Integer
            Get
                ' Labels are compared as whole strings, so a label must match exactly, including
                ' the two spaces after the colon and before "(default)"; any near-miss falls
                ' through to the return below.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 135
                    Case "WARBAND:  Native 1.134" : Return 135
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 170
                    Case "WARBAND:  Brytenwalda 1.332" : Return 419
                    Case "WARBAND:  Custom Commander 1.326" : Return 283
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 135
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 287
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 347
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 165
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 165
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 165
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 135
                    Case "M&B:  Native 1.011  (default)" : Return 847
                End Select
                ' Reached only when no Case matched; 0 appears nowhere in the table, so it marks
                ' an unrecognised label.
                Return 0
            End Get
        End Property
    End Structure

    ''' <summary>
    ''' Groups lady quests; each quest has a String field and a matching integer property whose name
    ''' ends in Field.
    ''' </summary>
    Public Structure _QuestsLady
        Public DeliverMessageToPrisonerLord As String
        Public DuelForLady As String
        Public RescueLord As String

        ''' <summary>
        ''' Within this structure the per-mod values move together: against the Native value, the
        ''' Brytenwalda label adds 50 (1422 to 1472), the Pendor labels add 12 (1434) and the 1257
        ''' AD label subtracts 38 (1384); DuelForLadyField and RescueLordField keep the same
        ''' offsets.
        ''' </summary>
        Public ReadOnly Property DeliverMessageToPrisonerLordField() As Integer
            Get
                Select Case frmMain.modType
                    ' The two Native Warband labels return equal values in every property of this
                    ' file, so for these lookups they are interchangeable.
                    Case "WARBAND:  Native 1.143  (default)" : Return 1422
                    Case "WARBAND:  Native 1.134" : Return 1422
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1384
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1472
                    Case "WARBAND:  Custom Commander 1.326" : Return 1422
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1422
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1422
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1422
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1434
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1434
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1434
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1422
                    ' The M&B label keeps no common offset: 991 here is 431 below Native, while
                    ' the other two lady properties differ by 436 and 423.
                    Case "M&B:  Native 1.011  (default)" : Return 991
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Custom Commander, Diplomacy, both Floris versions and WF&amp;S all return the Native
        ''' 1500; only the Brytenwalda, Pendor, 1257 AD and M&amp;B labels differ.
        ''' </summary>
        Public ReadOnly Property DuelForLadyField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1500
                    Case "WARBAND:  Native 1.134" : Return 1500
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1462
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1550
                    Case "WARBAND:  Custom Commander 1.326" : Return 1500
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1500
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1500
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1500
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1512
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1512
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1512
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1500
                    Case "M&B:  Native 1.011  (default)" : Return 1064
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Same layout as the two properties above; a new mod label must be added to every property
        ''' in this file, or this quest alone will read 0 for it.
        ''' </summary>
        Public ReadOnly Property RescueLordField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1339
                    Case "WARBAND:  Native 1.134" : Return 1339
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1301
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1389
                    Case "WARBAND:  Custom Commander 1.326" : Return 1339
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1339
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1339
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1339
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1351
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1351
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1351
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1339
                    Case "M&B:  Native 1.011  (default)" : Return 916
                End Select
                Return 0
            End Get
        End Property
    End Structure

    Partial Public Structure _QuestsLord
        ''' <summary>
        ''' Public String fields, one per lord quest; only five of them, BringBackSerfs through
        ''' CollectTaxes, have a matching integer property in this file.
        ''' </summary>
        Public BringBackSerfs As String
        Public CaptureEnemyLord As String
        Public CapturePrisoners As String
        Public CollectDebt As String
        Public CollectTaxes As String
        Public DealWithBanditsAtVillage As String
        Public DeliverMessage As String
        Public DeliverMessageEnemyLord As String
        Public EscortLady As String
        Public FollowSpy As String
        Public HuntDownFugitive As String
        Public IncriminateCommander As String
        Public KillMerchant As String
        Public LendCompanion As String
        Public LendSurgeon As String
        Public MeetSpy As String
        Public RaidCaravan As String
        Public TrainTroops As String

        ''' <summary>
        ''' Lord-quest values shift by their own offsets from Native: Brytenwalda adds 50 (2539 to
        ''' 2589), the Pendor labels add 16 (2555) and 1257 AD subtracts 43 (2496); the four
        ''' properties below keep these same offsets.
        ''' </summary>
        Public ReadOnly Property BringBackSerfsField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2539
                    Case "WARBAND:  Native 1.134" : Return 2539
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2496
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2589
                    Case "WARBAND:  Custom Commander 1.326" : Return 2539
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2539
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2539
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2539
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2555
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2555
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2555
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 2539
                    ' The M&B value has no fixed relation to Native: 2052 is 487 below 2539,
                    ' whereas the gaps in the other lord properties range from 483 to 517.
                    Case "M&B:  Native 1.011  (default)" : Return 2052
                End Select
                ' Fallback for any unmatched label, as in every property of this file.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Trace for the Pendor 3.205 label: no earlier Case matches, so its own Case returns 2751,
        ''' which is the Native 2735 plus the 16 shared by the Pendor labels.
        ''' </summary>
        Public ReadOnly Property CaptureEnemyLordField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2735
                    Case "WARBAND:  Native 1.134" : Return 2735
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2692
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2785
                    Case "WARBAND:  Custom Commander 1.326" : Return 2735
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2735
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2735
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2735
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2751
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2751
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2751
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 2735
                    Case "M&B:  Native 1.011  (default)" : Return 2240
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Largest values in this group; 3406 for Native against 3363 for 1257 AD keeps the gap of
        ''' 43.
        ''' </summary>
        Public ReadOnly Property CapturePrisonersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3406
                    Case "WARBAND:  Native 1.134" : Return 3406
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3363
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3456
                    Case "WARBAND:  Custom Commander 1.326" : Return 3406
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3406
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3406
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3406
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3422
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3422
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3422
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 3406
                    Case "M&B:  Native 1.011  (default)" : Return 2889
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Native labels return 3038; Brytenwalda's 3088 and the Pendor labels' 3054 follow the +50
        ''' and +16 offsets.
        ''' </summary>
        Public ReadOnly Property CollectDebtField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3038
                    Case "WARBAND:  Native 1.134" : Return 3038
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2995
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3088
                    Case "WARBAND:  Custom Commander 1.326" : Return 3038
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3038
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3038
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3038
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3054
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3054
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3054
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 3038
                    Case "M&B:  Native 1.011  (default)" : Return 2529
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Smallest lord-quest values in this file, yet the same offsets hold: 2308 for Native,
        ''' 2358 for Brytenwalda, 2324 for Pendor and 2265 for 1257 AD, while M&amp;B returns 1825,
        ''' which is 483 below Native.
        ''' </summary>
        Public ReadOnly Property CollectTaxesField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2308
                    Case "WARBAND:  Native 1.134" : Return 2308
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2265
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2358
                    Case "WARBAND:  Custom Commander 1.326" : Return 2308
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2308
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2308
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2308
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2324
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2324
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2324
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 2308
                    Case "M&B:  Native 1.011  (default)" : Return 1825
                End Select
                ' Like every getter here, this returns 0 when frmMain.modType matches none of the
                ' thirteen listed labels.
                Return 0
            End Get
        End Property

    End Structure

End Class
End Namespace
