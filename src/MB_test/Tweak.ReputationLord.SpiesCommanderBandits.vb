' Maps the currently selected game or mod to a fixed integer for each lord-reputation event:
' meeting a spy, incriminating a commander, dealing with bandits and following a spy. Each
' read-only property of the nested partial structure reads frmMain.modType on every call and
' returns the number for the matching case, with nothing cached or stored. All eight properties
' test the same eleven WARBAND labels, then the WF&S and M&B labels, and any other modType falls
' through to 0. The script comments above each property name the script each value is tied to.
Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _ReputationLord

#Region "LORD REPUTATION: 1. MeetSpy"

        'SCRIPT SCRIPT_CONVERSATION_FOLLOW_SPY_FIRST_MEET → "begin_encounter_conversation"...                                    'Warband Native, 1257AD, Brytenwalda, Diplomacy 3.x, Floris 2.x, Prophesy 3.2x - 3.30x (-1.0.3)
        'SCRIPT SCRIPT_CONVERSATION_FOLLOW_SPY_FIRST_MEET → "(start_encounter_conversation)"...                                   'Prophesy 3.30x - 3.301
        'SCRIPT FOLLOW_SPY_FIRST_MEET → "(start_encounter_conversation)"...                                                       'Warband TLD, Napoleonic Wars, Diplomacy 4.0.1+
        Public ReadOnly Property MeetSpySuccessField() As Integer
            Get
                ' modType is matched against the labels below as written, including the two spaces
                ' after each colon and before "(default)". A label that differs in spacing or
                ' wording lands in Case Else.
                Select Case frmMain.modType

                    ' Any one of these eleven WARBAND labels selects the same value. A new mod
                    ' sharing this script layout needs its label added to this list in every
                    ' property of the structure.
                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' With modType "WARBAND:  Native 1.134", control stops at this branch and
                        ' the getter returns 12.
                        Return 12
                    ' The WF&S and M&B labels sit in a separate branch from the WARBAND list. Here
                    ' they return the same number, but a property can give this branch its own
                    ' value, as DealWithBanditsAcceptField does for M&B.
                    Case "WF&S:  Native 1.138 - 1.139  (default)",
                         "M&B:  Native 1.011  (default)"
                        Return 12
                    ' No other branch returns 0, so a result of 0 from this property means only
                    ' that modType matched none of the listed labels.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

#End Region

#Region "LORD REPUTATION: 2. IncriminateCommander"

        'SCRIPT lord_accuses_player...                                    'Warband Native, 1257AD, Prophesy 3.2x - 3.3   (-1.204)
        Public ReadOnly Property IncriminateCommanderAcceptField() As Integer
            Get
                ' Uses the same label list and lookup order as MeetSpySuccessField, but gives
                ' different numbers.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' Every WARBAND label listed above yields 32 for the accept case of the
                        ' accusation script.
                        Return 32
                    ' The WF&S and M&B labels also yield 32, so every listed mod gets the same
                    ' accept value.
                    Case "WF&S:  Native 1.138 - 1.139  (default)",
                         "M&B:  Native 1.011  (default)"
                        Return 32
                    ' An unlisted modType gives 0 here, as in every property of this structure.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        'SCRIPT lord_accuses_player...                         'Warband Native, 1257AD, Prophesy 3.2x - 3.3   (-1.204)
        Public ReadOnly Property IncriminateCommanderRejectField() As Integer
            Get
                ' The reject value comes from the same script as the accept value above, but is a
                ' separate number: 12 here against 32 for accept.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' Each WARBAND label listed gives 12. For example, "WARBAND:  Floris Mod
                        ' Pack 2.40" reaches this line.
                        Return 12
                    Case "WF&S:  Native 1.138 - 1.139  (default)",
                         "M&B:  Native 1.011  (default)"
                        Return 12
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        'SCRIPT * → "lord_accuses_player_of_treason_after_player_gives_incriminating_evidence"...                     'Diplomacy 3.3.2
        'SCRIPT * → "lord_accuses_player_of_treason_after_player_gives_incriminating_evidence"...                     'Native 1.011 - 1.143, Prophesy 3.3 - 3.301, Floris 2.30 - 2.40
        Public ReadOnly Property IncriminateCommanderSuccessField() As Integer
            Get
                ' The success value is tied to the treason-accusation script named in the comments
                ' above, not to lord_accuses_player.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' For "WARBAND:  Diplomacy 3.3.2", the Select stops at the first branch
                        ' and returns 40.
                        Return 40
                    Case "WF&S:  Native 1.138 - 1.139  (default)",
                         "M&B:  Native 1.011  (default)"
                        ' The WF&S and M&B labels give the same 40 as the WARBAND branch.
                        Return 40
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        'SCRIPT * → "lord_accuses_player_of_treason_after_player_gives_incriminating_evidence"...
        Public ReadOnly Property IncriminateCommanderFailedField() As Integer
            Get
                ' The failed value belongs to the same accusation script as the success value
                ' above, with a different number.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' Any listed WARBAND label returns 26. The success and failed values for
                        ' this script therefore differ by 14 (40 against 26).
                        Return 26
                    Case "WF&S:  Native 1.138 - 1.139  (default)",
                         "M&B:  Native 1.011  (default)"
                        Return 26
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

#End Region

#Region "LORD REPUTATION: 3. DealWithBandits"

        'SCRIPT SCRIPT_CONVERSATION_FOLLOW_SPY_FIRST_MEET → "lord_talk_give_bandits_money_to_go_away_response_accept"...            'Warband Native, 1257AD, Prophesy 3.2x - 3.3   (-1.204)
        Public ReadOnly Property DealWithBanditsAcceptField() As Integer
            Get
                ' This is the only property in the structure where the WF&S and M&B labels are
                ' split into separate branches, because they return different numbers.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' Each of the eleven WARBAND labels returns 18.
                        Return 18
                    ' The WF&S label keeps the WARBAND value of 18.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 18
                    ' Only the M&B label gets 35 instead of 18, so a caller reading this property
                    ' with that modType sees a value 17 higher than with any other listed mod.
                    Case "M&B:  Native 1.011  (default)"
                        Return 35
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        'SCRIPT lord_talk_give_bandits_money_to_go_away (order#)...                                                    'Warband Native, 1257AD, Prophesy 3.2x - 3.3   (-1.204)...
        '(order)...                                                    'BW 1.332
        Public ReadOnly Property DealWithBanditsSuccessField() As Integer
            Get
                ' The comment above ties the success value to an order in the bandit-payment
                ' script. The lookup itself is the same label match as in the other properties.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' The WARBAND labels return 22 here. DealWithBanditsFailedField also
                        ' returns 22, so both bandit outcomes give the same number for every
                        ' listed mod.
                        Return 22
                    Case "WF&S:  Native 1.138 - 1.139  (default)",
                         "M&B:  Native 1.011  (default)"
                        ' The WF&S and M&B labels share 22 with the WARBAND branch. Only the
                        ' accept value above separates M&B from the rest.
                        Return 22
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        'SCRIPT SCRIPT_CONVERSATION_NEW_TAKING_PRISONER_FAIL → "" Else	(subsection = "lord_talk_give_bandits_money_to_go_away") Donor = -2 Amount = the cost - (-2)...
        Public ReadOnly Property DealWithBanditsFailedField() As Integer
            Get
                ' The failed value is read through the prisoner-fail conversation script named in
                ' the comment above, not the bandit-payment script itself. The label matching is
                ' unchanged.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' Every WARBAND label returns 22, the same as the success property.
                        Return 22
                    Case "WF&S:  Native 1.138 - 1.139  (default)",
                         "M&B:  Native 1.011  (default)"
                        Return 22
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

#End Region

#Region "LORD REPUTATION: 4. FollowSpy"

        'SCRIPT SCRIPT_CONVERSATION_FOLLOW_SPY_OPTIONS → "lord_start_following_spy"...
        Public ReadOnly Property FollowSpyAcceptField() As Integer
            Get
                ' The spy-following accept value uses the same label list as every other property.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' Each listed WARBAND label returns 32, the same number as
                        ' IncriminateCommanderAcceptField, even though the two are tied to
                        ' different scripts.
                        Return 32
                    Case "WF&S:  Native 1.138 - 1.139  (default)",
                         "M&B:  Native 1.011  (default)"
                        Return 32
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        'SCRIPT lord_follow_spy...                                 'Warband Native, 1257AD, Brytenwalda, Diplomacy 3.x, Floris, Prophesy 3.2x - 3.3   (-1.204)
        Public ReadOnly Property FollowSpyCaptureSpyField() As Integer
            Get
                ' Gives the value for capturing the spy during lord_follow_spy. It follows the
                ' same lookup as the properties above.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)",
                         "WARBAND:  Native 1.134",
                         "WARBAND:  1257 AD 0.95pre10",
                         "WARBAND:  Brytenwalda 1.332",
                         "WARBAND:  Custom Commander 1.326",
                         "WARBAND:  Diplomacy 3.3.2",
                         "WARBAND:  Floris Mod Pack 2.30",
                         "WARBAND:  Floris Mod Pack 2.40",
                         "WARBAND:  Prophesy of Pendor 3.204",
                         "WARBAND:  Prophesy of Pendor 3.205",
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ' For every listed WARBAND label this returns 51, the largest value in the
                        ' structure.
                        Return 51
                    Case "WF&S:  Native 1.138 - 1.139  (default)",
                         "M&B:  Native 1.011  (default)"
                        ' The WF&S and M&B labels also return 51.
                        Return 51
                    Case Else
                        ' As in every property here, 0 for an unlisted modType is the only result
                        ' that differs from the listed mods' values.
                        Return 0
                End Select
            End Get
        End Property

#End Region

    End Structure

End Class
End Namespace
