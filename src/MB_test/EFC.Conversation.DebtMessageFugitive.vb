Namespace MB_test
Partial Public Class EFC
    Partial Public Structure _Conversation

        ''' <summary>
        ''' Each property maps frmMain.modType to the position of one lord dialogue entry for that
        ''' game or mod version. The Case labels must match modType character for character,
        ''' including the double space after the colon and before "(default)". A label that differs
        ''' only in spacing falls through to the zero result.
        ''' </summary>
        Public ReadOnly Property dlga_lord_tell_mission_collect_debt_accepted_close_window As Integer
            Get
                ' No Case Else is given, so an unlisted modType lets the Get end without a Return.
                ' Visual Basic then returns the Integer default, 0. A new version string has to be
                ' added as a Case in every property here, or all of them yield 0 for it.
                Select Case frmMain.modType
                    ' The Get reads frmMain.modType again on every access, so the position
                    ' returned follows whatever version string is current at that moment. Nothing
                    ' is stored in the structure, and every instance of _Conversation gives the
                    ' same answer for the same modType.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 22
                    Case "WARBAND:  Native 1.134"
                        Return 22
                    ' Cases are tested from top to bottom and the first equal label wins. No two
                    ' labels in this block are equal, so reordering them would change no result.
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
                    ' A label that names a span of versions, like this one, is still one literal
                    ' string. Select Case does not read "3.3 - 3.301" as a range, so modType has
                    ' to hold that exact text for this Case to match.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 22
                    ' In every property of this structure, the WF&S label returns the same number
                    ' as the Native 1.143 label. That holds even in
                    ' dlga_lord_start_close_window_1, where it keeps 49.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 22
                    ' M&B 1.011 sits one position lower than every Warband and WF&S entry here, 21
                    ' against 22.
                    Case "M&B:  Native 1.011  (default)"
                        ' Worked example: with modType set to the M&B label, this property gives
                        ' 21 and dlga_lord_collect_debt_pay_lord_pretalk gives 23. The two entries
                        ' stay two apart, just as 22 and 24 are for the Warband labels.
                        Return 21
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses the same set of thirteen labels as the property above, in the same order. A version
        ''' added to one property has to be added here as well, or this one alone yields 0 for it.
        ''' </summary>
        Public ReadOnly Property dlga_lord_collect_debt_pay_lord_pretalk As Integer
            Get
                ' Only the M&B 1.011 value differs, 23 against 24.
                Select Case frmMain.modType
                    ' Trace: when modType equals "WARBAND:  Native 1.143  (default)", this first
                    ' Case matches and the Get returns 24 without testing the remaining labels.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 24
                    Case "WARBAND:  Native 1.134"
                        Return 24
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 24
                    Case "WARBAND:  Brytenwalda 1.332"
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 24
                    Case "M&B:  Native 1.011  (default)"
                        Return 23
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The numbers here, 48 to 53, sit well above those of every other property in this
        ''' structure, which fall between 21 and 34.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_close_window_1 As Integer
            Get
                ' Brytenwalda 1.332 is the only Warband version that differs here, at 53 instead
                ' of 49. Copying a neighbouring label's value when adding a version can therefore
                ' land on the wrong line for mods like this one.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 49
                    Case "WARBAND:  Native 1.134"
                        Return 49
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 49
                    ' With modType equal to this label, the property returns 53. Every other
                    ' property in this structure returns the same number for this label as for
                    ' Native 1.143, so this Case is the only place where the label breaks from the
                    ' group.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 53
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
                    ' The WF&S label keeps 49 here, so no label other than Brytenwalda's own
                    ' shares the 53.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 49
                    ' M&B 1.011 is again one lower, 48 against 49.
                    Case "M&B:  Native 1.011  (default)"
                        ' This property is the only one here with three distinct results: 49 for
                        ' most labels, 53 for Brytenwalda and 48 for M&B. Every other property has
                        ' two.
                        Return 48
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns one fixed value, 29, for all twelve Warband labels and the WF&amp;S label. A new
        ''' label copied from any of those Cases therefore gets 29 here.
        ''' </summary>
        Public ReadOnly Property dlga_lord_kill_local_merchant_let_go_2_lord_pretalk As Integer
            Get
                ' Only the M&B 1.011 value differs, 28 against 29.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 29
                    Case "WARBAND:  Native 1.134"
                        Return 29
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 29
                    Case "WARBAND:  Brytenwalda 1.332"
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 29
                    Case "M&B:  Native 1.011  (default)"
                        ' Example: the M&B label gives 28 here and 30 from
                        ' dlga_lord_message_delivered_lord_pretalk. That is the same gap of two as
                        ' between 29 and 31 for the Warband labels.
                        Return 28
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Reads modType in the same way as the other properties and has the same fall-through to 0
        ''' for a string that matches no Case.
        ''' </summary>
        Public ReadOnly Property dlga_lord_mission_deliver_message_rejected_rudely_3_close_window As Integer
            Get
                ' Only the M&B 1.011 value differs, 26 against 27.
                Select Case frmMain.modType
                    ' For the Warband labels, 27 here equals the value of
                    ' dlga_lord_hunt_down_fugitive_reward_accept_lord_pretalk. For the M&B label
                    ' the two part ways, 26 here against 34 there, so one cannot stand in for the
                    ' other under that version.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 27
                    Case "WARBAND:  Native 1.134"
                        Return 27
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 27
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 27
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 27
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 27
                    Case "M&B:  Native 1.011  (default)"
                        Return 26
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Each delivered-message property runs its own Select Case over the same modType string. A
        ''' caller that needs both positions does two separate lookups, and each one can fall
        ''' through to 0 on its own.
        ''' </summary>
        Public ReadOnly Property dlga_lord_message_delivered_lord_pretalk As Integer
            Get
                ' This property returns the same numbers as
                ' dlga_lord_message_delivered_enemy_close_window, 31 and 30 for M&B 1.011. The two
                ' entries are kept as separate properties, so changing one does not change the
                ' other.
                Select Case frmMain.modType
                    ' Trace: "WARBAND:  Native 1.143  (default)" matches here first and returns
                    ' 31. Under that label the same number comes from
                    ' dlga_lord_message_delivered_enemy_close_window.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 31
                    Case "WARBAND:  Native 1.134"
                        Return 31
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 31
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 31
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 31
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 31
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 31
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 31
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 31
                    Case "M&B:  Native 1.011  (default)"
                        Return 30
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Although its results match the lord_pretalk property above, this property has its own
        ''' full list of labels. A label added there has to be repeated here too.
        ''' </summary>
        Public ReadOnly Property dlga_lord_message_delivered_enemy_close_window As Integer
            Get
                ' The values are identical to dlga_lord_message_delivered_lord_pretalk. Each
                ' property is looked up on its own.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 31
                    Case "WARBAND:  Native 1.134"
                        Return 31
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 31
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 31
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 31
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 31
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 31
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 31
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 31
                    ' The M&B label returns 30 here, equal to the M&B value in the lord_pretalk
                    ' property, so the two properties agree under all thirteen labels.
                    Case "M&B:  Native 1.011  (default)"
                        Return 30
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Because its numbers are the same as those of the collect-debt accepted entry, editing
        ''' one label's value in either property leaves the other property untouched, and the two
        ''' can drift apart.
        ''' </summary>
        Public ReadOnly Property dlga_lord_mission_hunt_down_fugitive_accepted_close_window As Integer
            Get
                ' The values are identical to
                ' dlga_lord_tell_mission_collect_debt_accepted_close_window, 22 and 21 for M&B
                ' 1.011.
                Select Case frmMain.modType
                    ' Trace: under this label the Get returns 22, the same as
                    ' dlga_lord_tell_mission_collect_debt_accepted_close_window under the same
                    ' label.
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
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The two fugitive reward properties are the only ones in this structure where the M&amp;B
        ''' label returns a larger number than the Warband labels.
        ''' </summary>
        Public ReadOnly Property dlga_lord_hunt_down_fugitive_reward_accept_lord_pretalk As Integer
            Get
                ' Unlike the entries above, M&B 1.011 is higher here, 34 against 27. The one-lower
                ' pattern of the other properties does not hold for the fugitive reward entries.
                Select Case frmMain.modType
                    ' For the Warband and WF&S labels, 27 here is also the value of
                    ' dlga_lord_mission_deliver_message_rejected_rudely_3_close_window. Under
                    ' those labels the two properties give the same position.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 27
                    Case "WARBAND:  Native 1.134"
                        Return 27
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 27
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 27
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 27
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 27
                    ' This is 7 above the Warband value, matching the same gap in the reject
                    ' property below (33 against 26).
                    Case "M&B:  Native 1.011  (default)"
                        Return 34
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Has the same thirteen labels as the accept property above, in the same order. A label
        ''' added to only one of the pair breaks the accept-above-reject relation for that version,
        ''' because the missing side returns 0.
        ''' </summary>
        Public ReadOnly Property dlga_lord_hunt_down_fugitive_reward_reject_lord_pretalk As Integer
            Get
                ' M&B 1.011 is again higher, 33 against 26. Across both fugitive reward
                ' properties, accept stays one above reject in every version: 27 and 26 for the
                ' Warband and WF&S labels, 34 and 33 for M&B 1.011.
                Select Case frmMain.modType
                    ' Trace: "WARBAND:  Native 1.143  (default)" returns 26 here and 27 from the
                    ' accept property, one apart.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 26
                    Case "WARBAND:  Native 1.134"
                        Return 26
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 26
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 26
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 26
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 26
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 26
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 26
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 26
                    ' This is 7 above the Warband value, the same gap as in the accept property.
                    Case "M&B:  Native 1.011  (default)"
                        ' Worked numbers: 33 here and 34 in the accept property for the M&B label,
                        ' against 26 and 27 for the Warband labels. Each side shifts by the same
                        ' 7.
                        Return 33
                End Select
            End Get
        End Property

    End Structure
End Class
End Namespace
