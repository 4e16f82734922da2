' Maps the currently selected mod string, read from frmMain.modType, to a fixed integer for each
' of several named script entries, with one read-only property per entry. Every property tests the
' same thirteen strings in the same order and keeps no state, so each read evaluates
' frmMain.modType afresh and follows whatever value it holds at that moment. A string that matches
' no case leaves the Select without a Return, and Visual Basic then yields the Int32 default of 0.
' Some cases return -1 instead, so a caller can get a listed value, -1 or 0.
Namespace MB_test
Partial Public Class EFC

    Partial Public Structure _Scripts

        ''' <summary>
        ''' Returns the number tied to the selected mod for this entry. Most strings give 52. The
        ''' fifth string gives 64, the seventh and eighth give 166 and 170, the ninth to eleventh
        ''' give 56, and the twelfth gives 127. Adding a mod means adding a Case with the same exact
        ''' string to every property here, or this one returns 0 for it.
        ''' </summary>
        Public ReadOnly Property game_get_party_companion_limit As Int32
            Get
                ' The test is a plain equality test on the whole string, so spacing must match
                ' exactly, including the double space after each colon and before "(default)". A
                ' string with one space less matches nothing and gives 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 52 '"arena_player_default_faction"
                    Case "WARBAND:  Native 1.134"
                        Return 52 '"use_lance_tilt_coefficient"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 52 '"arena_player_default_faction"
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' This entry returns -1, not 0, so it stays apart from the 0 an unlisted
                        ' string gives. Code that checks only for -1 would take an unlisted mod's
                        ' 0 as a real value.
                        Return -1 'not found'
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 64 '"bug_not_auto_load_sources"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 52 '"arena_player_default_faction"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 166 '"unnamed_troops"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 170 '"unnamed_troops"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 56 '"lance_weapon_length_vs_steed_height_factor"
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 56 '"lance_weapon_length_vs_steed_height_factor"
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 56 '"lance_weapon_length_vs_steed_height_factor"
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 127 '"logistics_shield_items_begin"
                    Case "M&B:  Native 1.011  (default)"
                        Return 52 '"arena_player_default_faction"
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Follows the same lookup pattern and returns one of six values. The value 202 covers the
        ''' first, second and sixth strings and the ninth to eleventh. The others each have their
        ''' own number, for example 182 for the twelfth string and 166 for the last. It never
        ''' returns -1 except for the fourth string, so 0 still means the string was not listed.
        ''' </summary>
        Public ReadOnly Property get_player_party_morale_values As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 202 '"par_k1__k2"
                    Case "WARBAND:  Native 1.134"
                        Return 202 '"par_k1__k2"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 429 '"par_w1__w2"
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' The fourth string gives -1 here too, as it does for the companion limit.
                        ' In this property it has no trailing note.
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 240 '"par_i1__i2"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 202 '"par_k1__k2"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 256 '"par_a__b"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 310 '"par_g__h"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 202 '"par_k1__k2"
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 202 '"par_k1__k2"
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 202 '"par_k1__k2"
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 182 '"par_e1__e2"
                    Case "M&B:  Native 1.011  (default)"
                        Return 166 '"par_a__b"
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns a larger number, mostly 3537. The third string gives 3494, the fourth gives
        ''' 3587, the ninth to eleventh give 3553 and the last gives 3019. The fifth string also
        ''' gives 3537, but its trailing note names a different entry, so the shared number comes
        ''' from the Return value and not from the note.
        ''' </summary>
        Public ReadOnly Property get_random_quest As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3537 '"qt_sell_prisoner_to_town"
                    Case "WARBAND:  Native 1.134"
                        Return 3537 '"qt_sell_prisoner_to_town"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3494 '"qt_retrieve_grain_festival_goods"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3587 '"qt_custom_crashed_the_battleground""
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3537 '"qt_hunting_brigands""
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3537 '"qt_sell_prisoner_to_town"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3537 '"qt_sell_prisoner_to_town"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3537 '"qt_sell_prisoner_to_town"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3553 '"qt_hunt_brigands"
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3553 '"qt_hunt_brigands"
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3553 '"qt_hunt_brigands"
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3537 '"qt_sell_prisoner_to_town"
                    Case "M&B:  Native 1.011  (default)"
                        Return 3019 '"qt_deliver_message_to_prisoner_lord"
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every trailing note in this property carries the same label, but the numbers differ: 95
        ''' for most strings, 130 for the fifth, 108 for the ninth to eleventh and 42 for the last.
        ''' A label match across mods therefore does not mean a number match.
        ''' </summary>
        Public ReadOnly Property cf_check_hero_can_escape_from_player As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 95 '"neg|party_is_in_town"
                    Case "WARBAND:  Native 1.134"
                        Return 95 '"neg|party_is_in_town"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 95 '"neg|party_is_in_town"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 95 '"neg|party_is_in_town"
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 130 '"neg|party_is_in_town"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 95 '"neg|party_is_in_town"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 95 '"neg|party_is_in_town"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 95 '"neg|party_is_in_town"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 108 '"neg|party_is_in_town"
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 108 '"neg|party_is_in_town"
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 108 '"neg|party_is_in_town"
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 95 '"neg|party_is_in_town"
                    Case "M&B:  Native 1.011  (default)"
                        Return 42 '"neg|party_is_in_town"
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This entry varies the most between mods, with seven distinct values from 142 to 335. The
        ''' three strings in the ninth to eleventh places share 241, and the first, second, fifth,
        ''' twelfth and thirteenth share 142. A new mod has no safe default to copy from any other
        ''' case.
        ''' </summary>
        Public ReadOnly Property update_volunteer_troops_in_village As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 142 '"total_garrison_change"
                    Case "WARBAND:  Native 1.134"
                        Return 142 '"total_garrison_change"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 335 '"total_troops_produced"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 292 '"reg6"
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 142 '"total_garrison_change"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 267 '"troop_begin_quantity"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 266 '"production_modifier_mills"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 267 '"reg4"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 241 '"total_troops_recruited_last_time"
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 241 '"total_troops_recruited_last_time"
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 241 '"total_troops_recruited_last_time"
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 142 '"total_garrison_change"
                    Case "M&B:  Native 1.011  (default)"
                        Return 142 '"total_garrison_change"
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 26 for eleven of the thirteen strings. The fourth gives 30 and the fifth gives
        ''' 38.
        ''' </summary>
        Public ReadOnly Property game_get_party_prisoner_limit As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 26 '"hirable_troops_end"
                    Case "WARBAND:  Native 1.134"
                        Return 26 '"hirable_troops_end"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 26 '"hirable_troops_end"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 30 '"max_prisoners_in_party"
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 38 '"def_flag_pole"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 26 '"hirable_troops_end"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 26 '"hirable_troops_end"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 26 '"hirable_troops_end"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 26 '"hirable_troops_end"
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 26 '"hirable_troops_end"
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 26 '"hirable_troops_end"
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 26 '"hirable_troops_end"
                    Case "M&B:  Native 1.011  (default)"
                        Return 26 '"hirable_troops_end"
                End Select
            End Get
        End Property

        ''' <summary>
        ''' All thirteen cases return 40. The Select therefore only tells a listed string (40) from
        ''' an unlisted one (0). Changing the value for every mod means editing each case, because
        ''' there is no shared constant.
        ''' </summary>
        Public ReadOnly Property game_get_prisoner_price As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 40 '"prisoner_price_multiplier"
                    Case "WARBAND:  Native 1.134"
                        Return 40 '"prisoner_price_multiplier"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 40 '"prisoner_price_multiplier"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 40 '"prisoner_price_multiplier"
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 40 '"prisoner_price_multiplier"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 40 '"prisoner_price_multiplier"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 40 '"prisoner_price_multiplier"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 40 '"prisoner_price_multiplier"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 40 '"prisoner_price_multiplier"
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 40 '"prisoner_price_multiplier"
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 40 '"prisoner_price_multiplier"
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 40 '"prisoner_price_multiplier"
                    Case "M&B:  Native 1.011  (default)"
                        Return 40 '"prisoner_price_multiplier"
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns values between 2944 and 11967. The third string gives the largest, 11967, and
        ''' the fourth gives 5997. The first, second and twelfth strings share 2944, the sixth gives
        ''' 2947, and the ninth to eleventh share 3845. Some trailing notes here name the property
        ''' itself and others do not, so the notes are not a reliable key to the numbers.
        ''' </summary>
        Public ReadOnly Property game_start As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 2944 '"ce__add_recruits_to_towns_in_reserve"
                    Case "WARBAND:  Native 1.134"
                        Return 2944 '"ce__add_recruits_to_towns_in_reserve"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 11967 '"game_start"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5997 '"reg2"
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3092 '"MU_game_start"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 2947 '"game_start"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3102 '"ce__gold_changers_after_loans"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3181 '"ce__items_in_shops"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3845 '"start_game_0"
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3845 '"start_game_0"
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3845 '"start_game_0"
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 2944 '"ce__add_recruits_to_towns_in_reserve"
                    Case "M&B:  Native 1.011  (default)"
                        Return 5087 '"game_start"
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Five strings give -1 for this entry: the third, fourth and ninth to eleventh. The rest
        ''' give a positive number between 252 and 747. A caller that uses the result without
        ''' checking for -1 would pass -1 on for those mods.
        ''' </summary>
        Public ReadOnly Property spawn_bandits As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 674 '"spawn_bandits"
                    Case "WARBAND:  Native 1.134"
                        Return 674 '"spawn_bandits"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1 '"-1"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return -1 '"-1"
                    Case "WARBAND:  Custom Commander 1.326"
                        ' The fifth and seventh strings both give 728, while the eighth gives 747.
                        ' Neighbouring cases cannot be assumed to share a value.
                        Return 728 '"spawn_bandits"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 674 '"spawn_bandits"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 728 '"spawn_bandits"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 747 '"cppo_init_bandits_spawn"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return -1 '"-1"
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1 '"-1"
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1 '"-1"
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 674 '"spawn_bandits"
                    Case "M&B:  Native 1.011  (default)"
                        ' The last string gives 252. That is lower than every other positive value
                        ' in this property, and its trailing note differs from the others.
                        Return 252 '"neg|troop_is_hero"
                End Select
            End Get
        End Property
        
        ''' <summary>
        ''' Returns 91 for the first twelve strings and 86 for the last. As in the other properties,
        ''' a string outside these thirteen gives 0.
        ''' </summary>
        Public ReadOnly Property offer_ransom_amount_to_player_for_prisoners_in_party As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 91 '"or|party_is_in_town"
                    Case "WARBAND:  Native 1.134"
                        Return 91 '"or|party_is_in_town"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 91 '"or|party_is_in_town"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 91 '"or|party_is_in_town"
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 91 '"or|party_is_in_town"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 91 '"or|party_is_in_town"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 91 '"or|party_is_in_town"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 91 '"or|party_is_in_town"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 91 '"or|party_is_in_town"
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 91 '"or|party_is_in_town"
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 91 '"or|party_is_in_town"
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 91 '"or|party_is_in_town"
                    Case "M&B:  Native 1.011  (default)"
                        ' The last string is the only case in this property with a different
                        ' number and a different trailing note. The same pattern of the last
                        ' string standing apart shows up in several other properties in this
                        ' structure.
                        Return 86 '"neq|party_slot_eq"
                End Select
            End Get
        End Property


    End Structure

End Class
End Namespace
