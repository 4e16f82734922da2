' Supplies integer constants for a set of conversation entries, with each value chosen at read
' time from the mod string held in frmMain.modType. Each read-only property runs its own Select
' Case over that string, so modType is the only shared state, and every result follows whatever
' modType holds at the moment of the read; nothing is cached. Within each property, every listed
' Warband and WF&S variant yields the same number, while the single M&B entry yields a different
' one. A string that matches no Case lets the getter end without a Return, so Visual Basic returns
' the Integer default, 0.
Namespace TweakMB
Partial Public Class EFC

    Partial Public Structure _Conversation
        ''' <summary>
        ''' Returns 36 for all sixteen Warband and WF&amp;S strings and 35 for the M&amp;B string.
        ''' For example, modType "WARBAND:  Floris Mod Pack 2.40" matches its Case and returns 36.
        ''' </summary>
        Public ReadOnly Property dlga_lord_persuade_lords_to_make_peace_pay_close_window() As Integer
            Get
                ' modType is read again on every access, and Select Case compares it against each
                ' Case string in turn for equality, so the spacing has to match exactly: two
                ' spaces after the colon and two before "(default)". A single-spaced "WARBAND:
                ' Native 1.143 (default)" matches no Case, and the getter falls through to 0.
                Select Case frmMain.modType
                    ' Listing order has no effect on the result, because no two Case strings here
                    ' are equal and every Warband branch returns the same value.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 36
                    Case "WARBAND:  Native 1.134"
                        Return 36
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 36
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 36
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 36
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 36
                    ' The WF&S variants share the Warband value, so a new WF&S entry added here
                    ' would need 36 to stay in line with the others.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 36
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 36
                    ' This is the only branch with a different value: 35, one below the Warband
                    ' and WF&S result.
                    Case "M&B:  Native 1.011  (default)"
                        Return 35
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses the same string table as the property above, returning 21 for Warband and WF&amp;S
        ''' and 20 for M&amp;B. Every property carries its own copy of the Cases, so adding or
        ''' renaming a mod string means editing each property separately; any property that is
        ''' missed returns 0 for the new string.
        ''' </summary>
        Public ReadOnly Property dlga_lord_persuade_lords_to_make_peace_no_pay_close_window() As Integer
            Get
                ' Same exact-match lookup on modType as above. For example, "WARBAND:  Brytenwalda
                ' 1.36" gives 21.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 21
                    Case "WARBAND:  Native 1.134"
                        Return 21
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 21
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 21
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 21
                    Case "WF&S:  Native 1.143  (default)"
                        Return 21
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 21
                    ' M&B gives 20, again one below the value shared by the other sixteen strings.
                    Case "M&B:  Native 1.011  (default)"
                        Return 20
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 55 for Warband and WF&amp;S and 54 for M&amp;B, following the same one-lower
        ''' M&amp;B pattern as the two properties before it.
        ''' </summary>
        Public ReadOnly Property dlga_start_lady_escort_lady_succeeded() As Integer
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 55
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 55
                    Case "WF&S:  Native 1.143  (default)"
                        Return 55
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 55
                    ' M&B gives 54.
                    Case "M&B:  Native 1.011  (default)"
                        Return 54
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Breaks the one-lower pattern. Warband and WF&amp;S give 55, the same value as the escort
        ''' property above, but M&amp;B gives 67, so the M&amp;B number cannot be derived from the
        ''' Warband one here.
        ''' </summary>
        Public ReadOnly Property dlga_start_lady_generic_mission_succeeded() As Integer
            Get
                ' For example, "WF&S:  Native 1.138 - 1.139" gives 55, while "M&B:  Native 1.011
                ' (default)" gives 67.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 55
                    Case "WARBAND:  Native 1.134"
                        Return 55
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 55
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 55
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 55
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 55
                    Case "WF&S:  Native 1.143  (default)"
                        Return 55
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 55
                    ' M&B gives 67, twelve above the Warband value rather than one below it.
                    Case "M&B:  Native 1.011  (default)"
                        Return 67
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 51 for Warband and WF&amp;S and 50 for M&amp;B, in the usual one-lower pattern.
        ''' </summary>
        Public ReadOnly Property dlga_start_rescue_prisoner_succeed_1() As Integer
            Get
                ' For example, "WARBAND:  Custom Commander 1.326" gives 51; an unlisted mod string
                ' gives 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 51
                    Case "WARBAND:  Native 1.134"
                        Return 51
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 51
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 51
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 51
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 51
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 51
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 51
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 51
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 51
                    Case "WF&S:  Native 1.143  (default)"
                        Return 51
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 51
                    ' M&B gives 50.
                    Case "M&B:  Native 1.011  (default)"
                        Return 50
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 29 for Warband and WF&amp;S and 28 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property dlga_lady_quest_duel_for_lady_3_accepted_close_window() As Integer
            Get
                ' For example, "WARBAND:  Prophesy of Pendor 3.3 - 3.301" must be matched in full,
                ' including the " - 3.301" range text, to return 29.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 29
                    Case "WARBAND:  Native 1.134"
                        Return 29
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 29
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 29
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 29
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 29
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 29
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 29
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 29
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 29
                    Case "WF&S:  Native 1.143  (default)"
                        Return 29
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 29
                    ' M&B gives 28.
                    Case "M&B:  Native 1.011  (default)"
                        Return 28
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 18 for Warband and WF&amp;S and 17 for M&amp;B. As in every property here, there
        ''' is no Case Else, so 0 is the result for any other string.
        ''' </summary>
        Public ReadOnly Property dlga_lady_quest_duel_for_lady_3_rejected_close_window() As Integer
            Get
                ' For example, "WARBAND:  1257 AD 0.95pre10" gives 18.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 18
                    Case "WARBAND:  Native 1.134"
                        Return 18
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 18
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 18
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 18
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 18
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 18
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 18
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 18
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 18
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 18
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 18
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 18
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 18
                    Case "WF&S:  Native 1.143  (default)"
                        Return 18
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 18
                    ' M&B gives 17, one below the value shared by the other variants.
                    Case "M&B:  Native 1.011  (default)"
                        Return 17
                End Select
            End Get
        End Property
    End Structure
End Class
End Namespace
