' Supplies one integer per named member, chosen by which mod is selected in frmMain.modType, so
' calling code can ask for a member by name and get the number that matches the chosen game
' module. Every property works the same way: a Select Case over the modType string, with one
' literal label per supported mod, each returning a fixed number. Nothing is cached, so each read
' checks frmMain.modType again and follows whatever mod is selected at that moment. A -1 appears
' where a mod has no value for that member. A string that matches no label leaves the Get without
' a Return, which in Visual Basic yields the Integer default of 0.
Namespace TweakMB
Partial Public Class EFC
    Partial Public Structure _Scripts
        ''' <summary>
        ''' Most mods share 904 here. 1257 AD gives 889 and all three Brytenwalda labels give 918,
        ''' so callers cannot assume one value across the WARBAND entries.
        ''' </summary>
        Public ReadOnly Property abort_quest As Integer
            Get
                ' A label only matches if its text agrees with modType exactly, including the two
                ' spaces after the colon and the two spaces before "(default)". A label that
                ' differs by a single space falls through every case and returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 904
                    Case "WARBAND:  Native 1.134" : Return 904
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 889
                    Case "WARBAND:  Brytenwalda 1.332" : Return 918
                    Case "WARBAND:  Brytenwalda 1.335" : Return 918
                    Case "WARBAND:  Brytenwalda 1.36" : Return 918
                    Case "WARBAND:  Custom Commander 1.326" : Return 904
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 904
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 904
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 904
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 904
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 904
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 904
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 904
                    Case "WF&S:  Native 1.143  (default)" : Return 904
                    Case "WF&S:  Native 1.138 - 1.139" : Return 904
                    ' This -1 marks a mod with no value for this member. It stays distinct from
                    ' the 0 that an unmatched modType produces, so callers can tell the two
                    ' situations apart.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Brytenwalda moves from 631 in 1.332 to 635 in 1.335 and 1.36, so a version change inside
        ''' one mod can change the number. WF&amp;S Native 1.143 and M&amp;B Native 1.011 share 709.
        ''' </summary>
        Public ReadOnly Property cf_siege_assign_men_to_belfry As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 631
                    Case "WARBAND:  Native 1.134" : Return 631
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 631
                    Case "WARBAND:  Brytenwalda 1.332" : Return 631
                    Case "WARBAND:  Brytenwalda 1.335" : Return 635
                    Case "WARBAND:  Brytenwalda 1.36" : Return 635
                    Case "WARBAND:  Custom Commander 1.326" : Return 631
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 631
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 631
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 631
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 631
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 631
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 631
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 631
                    ' Within the WF&S line, the two entries disagree: 1.143 gives 709 while 1.138
                    ' - 1.139 keeps the common 631. Each label must therefore be kept separate
                    ' rather than merged by mod family.
                    Case "WF&S:  Native 1.143  (default)" : Return 709
                    Case "WF&S:  Native 1.138 - 1.139" : Return 631
                    Case "M&B:  Native 1.011  (default)" : Return 709
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The split here is 213 against 219. Diplomacy, both Floris versions and every Brytenwalda
        ''' entry return 219, while 1257 AD and M&amp;B return -1.
        ''' </summary>
        Public ReadOnly Property activate_player_faction As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 213
                    Case "WARBAND:  Native 1.134" : Return 213
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 219
                    Case "WARBAND:  Brytenwalda 1.335" : Return 219
                    Case "WARBAND:  Brytenwalda 1.36" : Return 219
                    Case "WARBAND:  Custom Commander 1.326" : Return 213
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 219
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 219
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 219
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 213
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 213
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 213
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 213
                    Case "WF&S:  Native 1.143  (default)" : Return 213
                    Case "WF&S:  Native 1.138 - 1.139" : Return 213
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This property is nearly uniform at 239. Only 1257 AD differs with 235, and M&amp;B
        ''' returns -1.
        ''' </summary>
        Public ReadOnly Property faction_follows_controversial_policy As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 239
                    Case "WARBAND:  Native 1.134" : Return 239
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 235
                    Case "WARBAND:  Brytenwalda 1.332" : Return 239
                    Case "WARBAND:  Brytenwalda 1.335" : Return 239
                    Case "WARBAND:  Brytenwalda 1.36" : Return 239
                    Case "WARBAND:  Custom Commander 1.326" : Return 239
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 239
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 239
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 239
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 239
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 239
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 239
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 239
                    Case "WF&S:  Native 1.143  (default)" : Return 239
                    Case "WF&S:  Native 1.138 - 1.139" : Return 239
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Native 1.143 returns 214 while Native 1.134 returns 176. Likewise, WF&amp;S Native 1.143
        ''' returns 172 while WF&amp;S 1.138 - 1.139 returns 176. Entries with similar names can
        ''' therefore hold different numbers, so each case has to be checked on its own.
        ''' </summary>
        Public ReadOnly Property update_villages_infested_by_bandits As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 214
                    Case "WARBAND:  Native 1.134" : Return 176
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 176
                    Case "WARBAND:  Brytenwalda 1.332" : Return 176
                    Case "WARBAND:  Brytenwalda 1.335" : Return 214
                    Case "WARBAND:  Brytenwalda 1.36" : Return 214
                    Case "WARBAND:  Custom Commander 1.326" : Return 176
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 176
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 176
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 176
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 176
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 176
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 176
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 176
                    Case "WF&S:  Native 1.143  (default)" : Return 172
                    Case "WF&S:  Native 1.138 - 1.139" : Return 176
                    Case "M&B:  Native 1.011  (default)" : Return 172
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every Prophesy of Pendor entry returns -1 here. WF&amp;S Native 1.143 and M&amp;B return
        ''' 88, and all remaining mods return 48.
        ''' </summary>
        Public ReadOnly Property get_center_ideal_prosperity As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 48
                    Case "WARBAND:  Native 1.134" : Return 48
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 48
                    Case "WARBAND:  Brytenwalda 1.332" : Return 48
                    Case "WARBAND:  Brytenwalda 1.335" : Return 48
                    Case "WARBAND:  Brytenwalda 1.36" : Return 48
                    Case "WARBAND:  Custom Commander 1.326" : Return 48
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 48
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 48
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 48
                    ' These four -1 results are the only place where a whole mod family lacks a
                    ' value. Code that reads this property needs to handle -1 for any Pendor
                    ' selection.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                    Case "WF&S:  Native 1.143  (default)" : Return 88
                    Case "WF&S:  Native 1.138 - 1.139" : Return 48
                    Case "M&B:  Native 1.011  (default)" : Return 88
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The values spread widest here. Pendor 3.204 and 3.205 give 623, Pendor 3.3 - 3.301 and
        ''' 3.41 give 636, and Brytenwalda gives 579. Supporting another mod means adding a label to
        ''' this property and every other one, since none has a Case Else.
        ''' </summary>
        Public ReadOnly Property process_alarms As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 572
                    Case "WARBAND:  Native 1.134" : Return 572
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 576
                    Case "WARBAND:  Brytenwalda 1.332" : Return 579
                    Case "WARBAND:  Brytenwalda 1.335" : Return 579
                    Case "WARBAND:  Brytenwalda 1.36" : Return 579
                    Case "WARBAND:  Custom Commander 1.326" : Return 572
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 572
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 572
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 572
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 623
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 623
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 636
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 636
                    ' WF&S Native 1.143 and M&B both drop to 166, far below the 572 used by most
                    ' WARBAND entries. A wrong label match here would return a number from a very
                    ' different range.
                    Case "WF&S:  Native 1.143  (default)" : Return 166
                    Case "WF&S:  Native 1.138 - 1.139" : Return 572
                    Case "M&B:  Native 1.011  (default)" : Return 166
                End Select
            End Get
        End Property

    End Structure
End Class
End Namespace
