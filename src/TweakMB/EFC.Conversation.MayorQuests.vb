' Maps the currently selected game or mod label to one integer per named entry, with each entry as
' its own read-only property. Each getter reads frmMain.modType at the moment it is called and
' compares it against a fixed list of label strings. Nothing is cached here, so a change of
' selection changes every result on the next read. In every property, each Warband and WF&S label
' maps to the same value, except the five labels in dlga_start_close_window_36 that give -1. The
' "M&B:  Native 1.011  (default)" label always gets one less than the Warband value.
Namespace TweakMB
Partial Public Class EFC
    Partial Public Structure _Conversation
        ''' <summary>
        ''' Returns 36 for each listed Warband and WF&amp;S label and 35 for the M&amp;B label. For
        ''' example, with modType set to "WARBAND:  Diplomacy 3.3.2", the eighth Case matches and
        ''' the getter returns 36.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_begin_lord_deal_with_night_bandits_completed() As Integer
            Get
                ' Select Case compares the whole label string as written, so a label that differs
                ' even by one space fails every Case. Each label has two spaces after the colon,
                ' and the default labels also have two spaces before "(default)". Under Option
                ' Compare Text, letter case is ignored, but spacing still counts.
                Select Case frmMain.modType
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
                    Case "WF&S:  Native 1.143  (default)"
                        Return 36
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 36
                    ' Only the M&B label differs in this property. It gets 36 minus one, and that
                    ' offset of one holds in every property of this structure.
                    Case "M&B:  Native 1.011  (default)"
                        Return 35
                    ' For an unlisted label no statement runs, and the getter ends without a
                    ' Return, so it yields Integer's default of 0 rather than raising an error. A
                    ' new label therefore has to be added as a Case in every property; any
                    ' property that lacks the Case silently reports 0 for it.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Follows the same lookup, returning 68 for the Warband and WF&amp;S labels, 67 for
        ''' M&amp;B 1.011 and 0 for any other label.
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 68
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 68
                    Case "WF&S:  Native 1.143  (default)"
                        Return 68
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 68
                    ' Following the usual offset, 68 minus one gives 67 for the M&B label.
                    Case "M&B:  Native 1.011  (default)"
                        Return 67
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 58 for every listed Warband and WF&amp;S label and 57 for M&amp;B 1.011. An
        ''' unknown label falls through to 0.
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 58
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 58
                    Case "WF&S:  Native 1.143  (default)"
                        Return 58
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 58
                    ' The M&B value is 58 minus one.
                    Case "M&B:  Native 1.011  (default)"
                        Return 57
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 55 for the Warband and WF&amp;S labels and 54 for M&amp;B 1.011. This is a
        ''' separate entry from dlga_mayor_begin_close_window_1 below, with a different value, so
        ''' the two cannot be used in place of each other.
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
                    ' The M&B value is 55 minus one.
                    Case "M&B:  Native 1.011  (default)"
                        Return 54
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 64 for the Warband and WF&amp;S labels and 63 for M&amp;B 1.011. It is distinct
        ''' from dlga_mayor_begin_close_window, which gives 55 and 54 for the same labels.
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 64
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 64
                    Case "WF&S:  Native 1.143  (default)"
                        Return 64
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 64
                    ' The M&B value is 64 minus one.
                    Case "M&B:  Native 1.011  (default)"
                        Return 63
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' This is the only property in this file whose values differ among Warband labels. Most
        ''' Warband labels and both WF&amp;S labels return 120. The 1257 AD label and all four
        ''' Prophesy of Pendor labels return -1, and M&amp;B 1.011 returns 119. The property can
        ''' therefore produce three kinds of result: 120 or 119, -1, and the 0 that an unknown label
        ''' gets.
        ''' </summary>
        Public ReadOnly Property dlga_start_close_window_36() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 120
                    Case "WARBAND:  Native 1.134"
                        Return 120
                    ' The 1257 AD label returns -1 here, although it returns the shared Warband
                    ' value in every other property of this file. The -1 differs from the 0 that
                    ' an unlisted label produces, so code that needs to tell these results apart
                    ' must test for both.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 120
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 120
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 120
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 120
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 120
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 120
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 120
                    ' All four Prophesy of Pendor labels, 3.204 through 3.41, return -1 in this
                    ' property only. A caller handling this entry has to expect a negative number,
                    ' which no other property here returns.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return -1
                    Case "WF&S:  Native 1.143  (default)"
                        Return 120
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 120
                    ' The M&B value keeps the usual offset, 120 minus one giving 119. The M&B
                    ' label has no -1 case in this list.
                    Case "M&B:  Native 1.011  (default)"
                        Return 119
                    ' An unlisted label yields 0 here as well, which is distinct from both 120 and
                    ' the -1 returned for the five labels above.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 24 for every listed Warband and WF&amp;S label and 23 for M&amp;B 1.011. It is
        ''' the smallest value returned by any property in this file.
        ''' </summary>
        Public ReadOnly Property dlga_tavernkeeper_buy_drinks_end_tavernkeeper_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 24
                    Case "WARBAND:  Native 1.134"
                        Return 24
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 24
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 24
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 24
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 24
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 24
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 24
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 24
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 24
                    Case "WF&S:  Native 1.143  (default)"
                        Return 24
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 24
                    ' The M&B value is 24 minus one, the same offset seen in each property above.
                    Case "M&B:  Native 1.011  (default)"
                        Return 23
                    ' As in every other property, leaving the getter here without a Return gives 0
                    ' for a label that is not listed.
                    Case Else

                End Select
            End Get
        End Property
    End Structure
End Class
End Namespace
