' Maps the mod label held in frmMain.modType to one integer per property, through read-only
' properties on the nested _Scripts structure of EFC. Each getter reads frmMain.modType afresh on
' every call and matches it against the same thirteen literal labels in the same order. Nothing is
' cached, so a change to modType shows up on the next read. Some labels return -1 for some
' properties. A label that matches no Case leaves the Select with no Return, and Visual Basic then
' yields the Integer default of 0. Supporting a new label means adding a Case to every property
' here.
Namespace MB_test
Partial Public Class EFC

    Partial Public Structure _Scripts

        ''' <summary>
        ''' Returns 48 for every Warband and WF&amp;S label except the three Prophesy of Pendor
        ''' ones, which get -1. The M&amp;B Native 1.011 label gets 88.
        ''' </summary>
        Public ReadOnly Property get_center_ideal_prosperity() As Integer
            Get
                ' Select Case compares whole strings, so the double space after the colon and the
                ' parenthesised suffix must appear exactly as written. Any other text falls
                ' through every Case and the getter returns 0, not -1.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 48
                    Case "WARBAND:  Native 1.134" : Return 48
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 48
                    Case "WARBAND:  Brytenwalda 1.332" : Return 48
                    Case "WARBAND:  Custom Commander 1.326" : Return 48
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 48
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 48
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 48
                    ' These three labels also share -1 in decide_run_away_or_not and
                    ' game_event_simulate_battle.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 48
                    Case "M&B:  Native 1.011  (default)" : Return 88

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Most Warband labels and WF&amp;S give 572, for example Floris 2.40. The exceptions are
        ''' 1257 AD (576), Brytenwalda (579), Pendor 3.204 and 3.205 (623) and Pendor 3.3 - 3.301
        ''' (636). M&amp;B Native 1.011 gives 166.
        ''' </summary>
        Public ReadOnly Property process_alarms() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 572
                    Case "WARBAND:  Native 1.134" : Return 572
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 576
                    Case "WARBAND:  Brytenwalda 1.332" : Return 579
                    Case "WARBAND:  Custom Commander 1.326" : Return 572
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 572
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 572
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 572
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 623
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 623
                    ' The newest Pendor label parts from 3.204 and 3.205 here, although all three
                    ' agree in most other properties.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 636
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 572
                    Case "M&B:  Native 1.011  (default)" : Return 166

                End Select
            End Get
        End Property

        ''' <summary>
        ''' The two Native Warband labels split here. Native 1.143 maps to 558, the same as Pendor
        ''' 3.3 - 3.301. Native 1.134 maps to 490, as do the other non-Pendor Warband labels and
        ''' WF&amp;S. Pendor 3.204 and 3.205 give 564, and M&amp;B gives 358.
        ''' </summary>
        Public ReadOnly Property process_village_raids() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 558
                    Case "WARBAND:  Native 1.134" : Return 490
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 490
                    Case "WARBAND:  Brytenwalda 1.332" : Return 490
                    Case "WARBAND:  Custom Commander 1.326" : Return 490
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 490
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 490
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 490
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 564
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 564
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 558
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 490
                    Case "M&B:  Native 1.011  (default)" : Return 358

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Four labels return -1 here: the three Pendor ones and M&amp;B Native 1.011. The rest
        ''' take 180, 186 or 246. Custom Commander and Floris 2.30 give 246, while Floris 2.40 gives
        ''' 186.
        ''' </summary>
        Public ReadOnly Property decide_run_away_or_not() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 180
                    Case "WARBAND:  Native 1.134" : Return 180
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 186
                    Case "WARBAND:  Brytenwalda 1.332" : Return 186
                    Case "WARBAND:  Custom Commander 1.326" : Return 246
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 180
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 246
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 186
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 180
                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
            End Get
        End Property

        ''' <summary>
        ''' No label returns -1 here. Values run from 100 for M&amp;B to 299 for Floris 2.40.
        ''' Brytenwalda and Diplomacy share 248, the three Pendor labels share 133, and WF&amp;S
        ''' gives 149 while both Native Warband labels give 129.
        ''' </summary>
        Public ReadOnly Property party_get_ideal_size() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 129
                    Case "WARBAND:  Native 1.134" : Return 129
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 129
                    Case "WARBAND:  Brytenwalda 1.332" : Return 248
                    Case "WARBAND:  Custom Commander 1.326" : Return 145
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 248
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 264
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 299
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 133
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 133
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 133
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 149
                    Case "M&B:  Native 1.011  (default)" : Return 100

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Only three values appear. The three Pendor labels give 215, every other Warband label
        ''' and WF&amp;S give 175, and M&amp;B gives 69.
        ''' </summary>
        Public ReadOnly Property village_set_state() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 175
                    Case "WARBAND:  Native 1.134" : Return 175
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 175
                    Case "WARBAND:  Brytenwalda 1.332" : Return 175
                    Case "WARBAND:  Custom Commander 1.326" : Return 175
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 175
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 175
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 175
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 215
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 215
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 215
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 175
                    Case "M&B:  Native 1.011  (default)" : Return 69

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Native 1.143 is the one Warband label off the shared 158, giving 137, so switching
        ''' between the two Native labels changes the result here. M&amp;B gives 122.
        ''' </summary>
        Public ReadOnly Property refresh_village_merchant_inventory() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 137
                    Case "WARBAND:  Native 1.134" : Return 158
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 158
                    Case "WARBAND:  Brytenwalda 1.332" : Return 158
                    Case "WARBAND:  Custom Commander 1.326" : Return 158
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 158
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 158
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 158
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 158
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 158
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 158
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 158
                    Case "M&B:  Native 1.011  (default)" : Return 122

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Labels split between 261 and 266. Native, Custom Commander, Pendor and WF&amp;S labels
        ''' give 261, while 1257 AD, Brytenwalda, Diplomacy and both Floris labels give 266. M&amp;B
        ''' gives 238, and no label returns -1.
        ''' </summary>
        Public ReadOnly Property process_sieges() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 261
                    Case "WARBAND:  Native 1.134" : Return 261
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 266
                    Case "WARBAND:  Brytenwalda 1.332" : Return 266
                    Case "WARBAND:  Custom Commander 1.326" : Return 261
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 266
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 266
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 266
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 261
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 261
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 261
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 261
                    Case "M&B:  Native 1.011  (default)" : Return 238

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Four labels give -1: Diplomacy and the three Pendor ones. Native 1.143 (1471) and Native
        ''' 1.134 (1479) differ by 8, and WF&amp;S matches 1.134 at 1479. Both Floris labels share
        ''' 1915, and M&amp;B gives 749.
        ''' </summary>
        Public ReadOnly Property game_event_simulate_battle() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1471
                    Case "WARBAND:  Native 1.134" : Return 1479
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1621
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1868
                    Case "WARBAND:  Custom Commander 1.326" : Return 1541
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1915
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1915
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1479
                    Case "M&B:  Native 1.011  (default)" : Return 749

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Only M&amp;B Native 1.011 returns -1 here. Brytenwalda, Diplomacy and both Floris labels
        ''' give 246, and every other label gives 183.
        ''' </summary>
        Public ReadOnly Property do_merchant_town_trade() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 183
                    Case "WARBAND:  Native 1.134" : Return 183
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 183
                    Case "WARBAND:  Brytenwalda 1.332" : Return 246
                    Case "WARBAND:  Custom Commander 1.326" : Return 183
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 246
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 246
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 246
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 183
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 183
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 183
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 183
                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
