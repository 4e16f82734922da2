' Maps the currently selected game or mod, held as a text label in frmMain.modType, to a fixed
' integer for each named entry of the _Conversation structure. Every property reads modType afresh
' on each Get and compares it against the same thirteen labels, so changing the selection changes
' every result at once with no caching or call order. Twelve Warband and WF&S labels share one
' value per property, while the "M&B:  Native 1.011  (default)" label usually gets a different
' one. Any label not listed falls through to Case Else and yields 0.
Namespace MB_test
Partial Public Class EFC

    Partial Structure _Conversation

        ''' <summary>
        ''' Returns 47 for all twelve Warband and WF&amp;S labels and 46 for the M&amp;B 1.011
        ''' label. For example, with modType set to "WARBAND:  Diplomacy 3.3.2" the Get returns 47,
        ''' and with "M&amp;B:  Native 1.011  (default)" it returns 46.
        ''' </summary>
        Public ReadOnly Property dlga_village_elder_deliver_grain_thank_village_elder_deliver_grain_thank_2() As Integer
            Get
                ' The comparison is a Select Case on the label text, so spacing must match
                ' exactly, including the two spaces after each colon and before "(default)".
                ' "WARBAND: Native 1.143 (default)" with single spaces matches nothing and returns
                ' 0.
                Select Case frmMain.modType
                    ' The twelve cases from here to the WF&S label all return the same number.
                    ' They are kept as separate cases, so adding a new mod label means adding a
                    ' case to every property in this structure.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 47
                    Case "WARBAND:  Native 1.134"
                        Return 47
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 47
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 47
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 47
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 47
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 47
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 47
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 47
                    ' The M&B 1.011 label is the only case whose value differs from the Warband
                    ' group in each property of this file.
                    Case "M&B:  Native 1.011  (default)"
                        Return 46
                    ' Case Else covers any modType missing from the list, including an empty
                    ' label.
                    Case Else
                        ' Nothing converted to Integer is 0, so an unlisted mod type yields 0. No
                        ' listed case here returns 0, so a caller can treat 0 as "no value for
                        ' this mod type".
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Gives 22 for the Warband and WF&amp;S labels and 21 for M&amp;B 1.011. These are the
        ''' same pair of values as
        ''' dlga_village_elder_train_peasants_against_bandits_mission_accept_close_window, but each
        ''' property has its own table, so changing one does not change the other.
        ''' </summary>
        Public ReadOnly Property dlga_village_elder_deliver_cattle_mission_accept_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 22
                    Case "WARBAND:  Native 1.134"
                        Return 22
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 22
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 22
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 22
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 22
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 22
                    ' The M&B 1.011 value is 21, one below the shared 22.
                    Case "M&B:  Native 1.011  (default)"
                        Return 21
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 53 for every Warband and WF&amp;S label and 62 for M&amp;B 1.011. This is the
        ''' only property in this file where the M&amp;B value is higher than the Warband value
        ''' rather than one lower.
        ''' </summary>
        Public ReadOnly Property dlga_start_village_elder_deliver_cattle_thank() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 53
                    Case "WARBAND:  Native 1.134"
                        Return 53
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 53
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 53
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 53
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 53
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 53
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 53
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 53
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 53
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 53
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 53
                    ' The M&B 1.011 value is 62, nine above the 53 used by the other labels, so no
                    ' offset rule links the two groups here.
                    Case "M&B:  Native 1.011  (default)"
                        Return 62
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Yields 22 for the twelve Warband and WF&amp;S labels and 21 for M&amp;B 1.011, matching
        ''' dlga_village_elder_deliver_cattle_mission_accept_close_window value for value.
        ''' </summary>
        Public ReadOnly Property dlga_village_elder_train_peasants_against_bandits_mission_accept_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 22
                    Case "WARBAND:  Native 1.134"
                        Return 22
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 22
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 22
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 22
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 22
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 22
                    Case "M&B:  Native 1.011  (default)"
                        Return 21
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 80 for all Warband and WF&amp;S labels and 79 for M&amp;B 1.011. An unlisted
        ''' label gives 0 through Case Else.
        ''' </summary>
        Public ReadOnly Property dlga_tavernkeeper_deliver_wine_tavernkeeper_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 80
                    Case "WARBAND:  Native 1.134"
                        Return 80
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 80
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 80
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 80
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 80
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 80
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 80
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 80
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 80
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 80
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 80
                    Case "M&B:  Native 1.011  (default)"
                        Return 79
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 36 for the Warband and WF&amp;S labels and 35 for M&amp;B 1.011. With modType
        ''' "WARBAND:  Floris Mod Pack 2.40" the Get returns 36.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_begin_lord_deal_with_night_bandits_completed() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 36
                    Case "WARBAND:  Native 1.134"
                        Return 36
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 36
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 36
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 36
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 36
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 36
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 36
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 36
                    Case "M&B:  Native 1.011  (default)"
                        Return 35
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 68 for the Warband and WF&amp;S group and 67 for M&amp;B 1.011, again one lower
        ''' for the M&amp;B label.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_looters_quest_destroyed_2_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 68
                    Case "WARBAND:  Native 1.134"
                        Return 68
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 68
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 68
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 68
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 68
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 68
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 68
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 68
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 68
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 68
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 68
                    Case "M&B:  Native 1.011  (default)"
                        Return 67
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Yields 58 for every listed Warband and WF&amp;S label and 57 for M&amp;B 1.011. An
        ''' unlisted label such as a mistyped Pendor version returns 0.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_begin_mayor_friendly_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 58
                    Case "WARBAND:  Native 1.134"
                        Return 58
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 58
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 58
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 58
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 58
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 58
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 58
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 58
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 58
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 58
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 58
                    Case "M&B:  Native 1.011  (default)"
                        Return 57
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 55 for the Warband and WF&amp;S labels and 54 for M&amp;B 1.011. Its numbers
        ''' differ from dlga_mayor_begin_close_window_1, so the two names are not interchangeable
        ''' despite the shared prefix.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_begin_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 55
                    Case "WARBAND:  Native 1.134"
                        Return 55
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 55
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 55
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 55
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 55
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 55
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 55
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 55
                    Case "M&B:  Native 1.011  (default)"
                        Return 54
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 64 for the Warband and WF&amp;S labels and 63 for M&amp;B 1.011, nine above
        ''' dlga_mayor_begin_close_window in both groups. For example, with "WF&amp;S:  Native 1.138
        ''' - 1.139  (default)" this Get gives 64 while dlga_mayor_begin_close_window gives 55.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_begin_close_window_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 64
                    Case "WARBAND:  Native 1.134"
                        Return 64
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 64
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 64
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 64
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 64
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 64
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 64
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 64
                    ' For the M&B 1.011 label this property returns 63.
                    Case "M&B:  Native 1.011  (default)"
                        Return 63
                    ' As in every other property here, an unrecognised modType ends up in this
                    ' branch.
                    Case Else
                        ' Because of the Integer conversion this returns 0, never a null
                        ' reference.
                        Return Nothing
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
