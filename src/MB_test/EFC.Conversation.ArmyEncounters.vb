Namespace MB_test
Partial Public Class EFC

    Partial Public Structure _Conversation

        ''' <summary>
        ''' Ruler: Everything is ready. I don’t intend to dawdle here. Give the order to march on to the castle.
        ''' This is what happens at the end of DLG_LORD_GIVE_CONCLUDE_2
        ''' </summary>
        ''' <value>Presentations ID number for when Ruler gives orders to Pref Army to march on the castle.</value>
        Public ReadOnly Property dlga_lord_give_conclude_2_close_window() As Integer
            Get
                ' frmMain.modType is read on every access and nothing is cached. The result
                ' therefore follows whichever mod is selected at the moment of the call.
                Select Case (frmMain.modType)
                    ' Each Case label must equal the text of frmMain.modType exactly, including
                    ' the two spaces after the colon and the "  (default)" suffix. A label that
                    ' differs by a single space falls through to Case Else and gives 0.
                    Case "WARBAND:  Native 1.143  (default)"
                        ' The same thirteen mod labels repeat in every property of this structure.
                        ' A renamed or added mod entry has to be changed in all of them, or the
                        ' properties it was missed in will return 0.
                        Return 83
                    Case "WARBAND:  Native 1.134"
                        Return 83
                    ' 1257 AD moves this screen to 79, four below the 83 used by Native and most
                    ' Warband mods.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 79
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 83
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 83
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 83
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 83
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 83
                    ' The three Prophesy of Pendor builds sit one higher, at 84, than the Native
                    ' Warband 83.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 84
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 84
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 84
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 83
                    ' The M&B 1.011 edition uses 88 here, five above the Warband 83. The gap
                    ' between editions is not the same from one property to the next.
                    Case "M&B:  Native 1.011  (default)"
                        Return 88
                    ' There is no Return under Case Else, so an unlisted or misspelled mod name
                    ' ends the getter with the Integer default of 0. Callers get 0 for that mod
                    ' rather than an error.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Ruler: Ahem! (The companion leaves the party.)
        ''' This is what happens at the end of DLG_LORD_LEND_COMPANION_END_LORD_PRETALK_1
        ''' </summary>
        ''' <value>Presentations ID number for when the companion leaves the player's party.</value>
        Public ReadOnly Property dlga_lord_lend_companion_end_lord_pretalk_1() As Integer
            Get
                ' Every Warband mod and WF&S return the same 38. Each is still listed on its own
                ' line, so one mod's number can be changed without touching the others.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 38
                    Case "WARBAND:  Native 1.134"
                        Return 38
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 38
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 38
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 38
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 38
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 38
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 38
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 38
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 38
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 38
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 38
                    ' M&B 1.011 gives 37, one below the 38 shared by every Warband and WF&S entry.
                    ' Most of the following properties show the same one-step drop, for example 46
                    ' to 45 and 74 to 73.
                    Case "M&B:  Native 1.011  (default)"
                        Return 37
                    ' Same fall-through to 0 as the first property for any mod name not listed
                    ' above.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Ruler: Good. That's all then.  Whenever there is any news, I will send for you.
        ''' </summary>
        ''' <value>Presentations ID number for when last of army returns to the party and reports.</value>
        Public ReadOnly Property dlga_lord_report_to_army_completed_close_window() As Integer
            Get
                ' This getter returns the same numbers as the cattle-delivery close below, 46 and
                ' 45. The two are separate properties, so editing one leaves the other unchanged.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 46
                    Case "WARBAND:  Native 1.134"
                        Return 46
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 46
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 46
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 46
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 46
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 46
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 46
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 46
                    Case "M&B:  Native 1.011  (default)"
                        Return 45
                    ' An unmatched mod name yields 0 here as well.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is what happens at the end of DLG_LORD_MISSION-TOLD_DELIVER_CATTLE_TO_ARMY_ACCEPTED
        ''' </summary>
        ''' <value>Presentations ID number for closing dialog.</value>
        Public ReadOnly Property dlga_lord_mission_told_deliver_cattle_to_army_accepted_close_window() As Integer
            Get
                ' Values match the army-report close above: 46 for Warband and WF&S, 45 for M&B
                ' 1.011.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 46
                    Case "WARBAND:  Native 1.134"
                        Return 46
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 46
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 46
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 46
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 46
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 46
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 46
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 46
                    Case "M&B:  Native 1.011  (default)"
                        Return 45
                    ' An unmatched mod name yields 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Ruler: No need to bother with the details. Our provisions are running low, so these cattle will constitute our food for the day.
        ''' This happens at the end of DLG_LORD_START_LORD_DELIVER_CATTLE_TO_ARMY_THANK
        ''' </summary>
        ''' <value>Presentations ID number for when Ruler responds to the player's success in rounding up the cattle requested by Ruler.</value>
        Public ReadOnly Property dlga_lord_start_lord_deliver_cattle_to_army_thank() As Integer
            Get
                ' 74 for every Warband mod and WF&S, and 73 for M&B 1.011.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 74
                    Case "WARBAND:  Native 1.134"
                        Return 74
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 74
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 74
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 74
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 74
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 74
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 74
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 74
                    Case "M&B:  Native 1.011  (default)"
                        Return 73
                    ' An unmatched mod name yields 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is what happens after choosing "I will locate and scout them." in DLG_LORD_MISSION-TOLD_SCOUT_WAYPOINTS_ACCEPTED
        ''' </summary>
        ''' <value>Presentations ID number to close window after deciding to accept the mission to scout.</value>
        Public ReadOnly Property dlga_lord_mission_told_scout_waypoints_accepted_close_window() As Integer
            Get
                ' 49 for every Warband mod and WF&S, and 48 for M&B 1.011.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 49
                    Case "WARBAND:  Native 1.134"
                        Return 49
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 49
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 49
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 49
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 49
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 49
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 49
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 49
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 49
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 49
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 49
                    Case "M&B:  Native 1.011  (default)"
                        Return 48
                    ' An unmatched mod name yields 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Ruler: The enemies that I was looking for have been identified. That is all.
        ''' This is what happens at the end of DLG_LORD_START_LORD_SCOUT_WAYPOINTS_THANK
        ''' </summary>
        ''' <value>Presentations ID number to close window after completing the scouting mission.</value>
        Public ReadOnly Property dlga_lord_start_lord_scout_waypoints_thank() As Integer
            Get
                ' 62 for every Warband mod and WF&S, and 61 for M&B 1.011.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 62
                    Case "WARBAND:  Native 1.134"
                        Return 62
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 62
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 62
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 62
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 62
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 62
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 62
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 62
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 62
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 62
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 62
                    Case "M&B:  Native 1.011  (default)"
                        Return 61
                    ' An unmatched mod name yields 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Don’t attack me. (neutral to hostile gate keeper) / Don’t attack, I’ll walk away. (spotted enemy) / Get lost. I’ll fight you anyway. / We’re leaving, don’t attack. 
        ''' </summary>
        ''' <value>Presentations ID number for when Main Party does not want to fight enemy Lord / party.</value>
        Public ReadOnly Property dlga_party_encounter_offer_dont_fight_close_window() As Integer
            Get
                ' 37 for every Warband mod and WF&S, and 36 for M&B 1.011. Warband's 37 is the
                ' same number the companion-leave property returns for M&B, so the number alone
                ' does not identify the screen without the mod.
                Select Case (frmMain.modType)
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
                        Return 36
                    ' An unmatched mod name yields 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Correct: surrender.  Wrong: fight.  
        ''' This is what happens at the end of DLG_PARTY_ENCOUNTER_LORD_HOSTILE_ULTIMATUM
        ''' </summary>
        ''' <value>Presentations ID number for when enemy Lord ultimatum triggers for non-enemy Main Party (normally feudal liege) and forcing Main Party to surrender.</value>
        Public ReadOnly Property dlga_party_encounter_lord_hostile_ultimatum_surrender_close_window() As Integer
            Get
                ' Every Warband mod and WF&S share 39. Only the M&B entry breaks the usual
                ' one-step pattern.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 39
                    Case "WARBAND:  Native 1.134"
                        Return 39
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 39
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 39
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 39
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 39
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 39
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 39
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 39
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 39
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 39
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 39
                    ' M&B 1.011 gives 34 here, five below the 39 of every other entry, not the
                    ' one-step drop seen in most properties. No single fixed offset from the
                    ' Warband number reproduces the M&B column.
                    Case "M&B:  Native 1.011  (default)"
                        Return 34
                    ' An unmatched mod name yields 0. The blank line before End Get does not
                    ' change this.
                    Case Else
                End Select

            End Get
        End Property


        ''' <summary>
        ''' No... our plans have changed. Let's not attack this time. 
        ''' </summary>
        ''' <value>Presentations ID number for when attacking enemy's rank gets canceled.</value>
        Public ReadOnly Property dlga_lord_attack_verify_cancel_close_window() As Integer
            Get
                ' This is the lowest number in this structure: 17 for every Warband mod and WF&S,
                ' and 16 for M&B 1.011.
                Select Case (frmMain.modType)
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
                        Return 16
                    ' An unmatched mod name yields 0, the same as every other property here.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
