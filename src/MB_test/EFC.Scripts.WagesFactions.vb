' Maps the mod name in frmMain.modType to an integer for each named entry: every read-only
' property switches on that string and returns the number listed for the matching mod. Nothing is
' stored here, and every read looks at modType again, so a result always follows the mod selected
' when the property is read. A listed mod may map to -1. A string that matches no label falls
' through the empty Case Else, the getter ends without Return, and the result is Integer's default
' of 0. A label matches only when modType has the same spacing, including the two spaces after
' each colon.
Namespace MB_test
Partial Public Class EFC

    Partial Structure _Scripts
        ''' <summary>
        ''' The values differ by mod: 153 for most Warband entries, 175 for 1257 AD, 158 for Custom
        ''' Commander, 148 for the three Pendor entries and for M&amp;B 1.011, and -1 for WF&amp;S.
        ''' </summary>
        Public ReadOnly Property game_get_troop_wage() As Integer
            Get
                ' The selector is read each time the property is accessed, so if frmMain.modType
                ' changes between two reads, the second read returns the new mod's value with no
                ' reset needed here.
                Select Case frmMain.modType
                    ' The two Native Warband versions have different label texts, so each needs
                    ' its own case even when the returned number is the same.
                    Case "WARBAND:  Native 1.143  (default)" : Return 153
                    Case "WARBAND:  Native 1.134" : Return 153
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 175
                    Case "WARBAND:  Brytenwalda 1.332" : Return 153
                    Case "WARBAND:  Custom Commander 1.326" : Return 158
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 153
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 153
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 153
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 148
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 148
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 148
                    ' WF&S is the only entry here that maps to -1, and that stays different from
                    ' the 0 an unknown mod name gives.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return 148
                    ' Case Else has no statements, so control leaves the Select and the Get ends
                    ' without Return, and Visual Basic then returns 0 for an Integer property. For
                    ' example, "WARBAND: Native 1.143 (default)" written with one space after the
                    ' colon matches no label and gives 0.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed mod returns 123 except WF&amp;S, which returns -1, so only that entry and
        ''' unlisted names (which give 0) return something other than 123.
        ''' </summary>
        Public ReadOnly Property calculate_player_faction_wage() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 123
                    Case "WARBAND:  Native 1.134" : Return 123
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 123
                    Case "WARBAND:  Brytenwalda 1.332" : Return 123
                    Case "WARBAND:  Custom Commander 1.326" : Return 123
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 123
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 123
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 123
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 123
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 123
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 123
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return 123
                    ' This is the same fall-through as above: any unlisted modType gives 0, not
                    ' -1.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Here the -1 belongs to M&amp;B 1.011 instead of WF&amp;S, and the numbers vary widely.
        ''' With modType "WARBAND:  Floris Mod Pack 2.40" the result is 653, while "Floris Mod Pack
        ''' 2.30" gives 625.
        ''' </summary>
        Public ReadOnly Property give_center_to_lord() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 629
                    ' Native 1.134 and Native 1.143 differ here (606 against 629), so the two
                    ' Native labels cannot be merged for this property.
                    Case "WARBAND:  Native 1.134" : Return 606
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 630
                    Case "WARBAND:  Brytenwalda 1.332" : Return 625
                    Case "WARBAND:  Custom Commander 1.326" : Return 606
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 625
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 625
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 653
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 609
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 609
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 609
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 606
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' No listed entry returns -1 here: 1257 AD gives 62, both Floris entries give 48, and all
        ''' the others give 28, so only an unlisted name falls to 0.
        ''' </summary>
        Public ReadOnly Property update_mercenary_units_of_towns() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 28
                    Case "WARBAND:  Native 1.134" : Return 28
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 62
                    Case "WARBAND:  Brytenwalda 1.332" : Return 28
                    Case "WARBAND:  Custom Commander 1.326" : Return 28
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 48
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 48
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 28
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 28
                    Case "M&B:  Native 1.011  (default)" : Return 28
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every entry returns 172 except M&amp;B 1.011, which returns -1, and unlisted names still
        ''' give 0.
        ''' </summary>
        Public ReadOnly Property event_kingdom_make_peace_with_kingdom() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 172
                    Case "WARBAND:  Native 1.134" : Return 172
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 172
                    Case "WARBAND:  Brytenwalda 1.332" : Return 172
                    Case "WARBAND:  Custom Commander 1.326" : Return 172
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 172
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 172
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 172
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 172
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 172
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 172
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 172
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' 1257 AD (889) and Brytenwalda (918) are the only listed entries that differ from 904,
        ''' and M&amp;B 1.011 returns -1.
        ''' </summary>
        Public ReadOnly Property abort_quest() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 904
                    Case "WARBAND:  Native 1.134" : Return 904
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 889
                    Case "WARBAND:  Brytenwalda 1.332" : Return 918
                    Case "WARBAND:  Custom Commander 1.326" : Return 904
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 904
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 904
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 904
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 904
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 904
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 904
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 904
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' All entries return 631 except M&amp;B 1.011, which returns 709, so this property has no
        ''' -1 case.
        ''' </summary>
        Public ReadOnly Property cf_siege_assign_men_to_belfry() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 631
                    Case "WARBAND:  Native 1.134" : Return 631
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 631
                    Case "WARBAND:  Brytenwalda 1.332" : Return 631
                    Case "WARBAND:  Custom Commander 1.326" : Return 631
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 631
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 631
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 631
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 631
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 631
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 631
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 631
                    Case "M&B:  Native 1.011  (default)" : Return 709
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Two entries return -1 here, 1257 AD and M&amp;B 1.011. Brytenwalda, Diplomacy and both
        ''' Floris entries give 219, and all the others give 213.
        ''' </summary>
        Public ReadOnly Property activate_player_faction() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 213
                    Case "WARBAND:  Native 1.134" : Return 213
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 219
                    Case "WARBAND:  Custom Commander 1.326" : Return 213
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 219
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 219
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 219
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 213
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 213
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 213
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 213
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Only 1257 AD differs from 239, returning 235, and M&amp;B 1.011 returns -1.
        ''' </summary>
        Public ReadOnly Property faction_follows_controversial_policy() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 239
                    Case "WARBAND:  Native 1.134" : Return 239
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 235
                    Case "WARBAND:  Brytenwalda 1.332" : Return 239
                    Case "WARBAND:  Custom Commander 1.326" : Return 239
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 239
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 239
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 239
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 239
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 239
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 239
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 239
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Native 1.143 gives 214 while Native 1.134 gives 176, and M&amp;B 1.011 returns 172, so
        ''' no entry in this property maps to -1.
        ''' </summary>
        Public ReadOnly Property update_villages_infested_by_bandits() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 214
                    Case "WARBAND:  Native 1.134" : Return 176
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 176
                    Case "WARBAND:  Brytenwalda 1.332" : Return 176
                    Case "WARBAND:  Custom Commander 1.326" : Return 176
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 176
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 176
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 176
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 176
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 176
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 176
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 176
                    Case "M&B:  Native 1.011  (default)" : Return 172
                    ' Falling through here gives 0, just as in every other property of this
                    ' structure.
                    Case Else
                End Select
            End Get
        End Property
    End Structure
End Class
End Namespace
