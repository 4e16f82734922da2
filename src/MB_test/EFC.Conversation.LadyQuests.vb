' Maps the mod label held in frmMain.modType to a fixed integer for each of several named dialogue
' entries, with each read-only property owning one entry and answering for thirteen known mod
' labels. Every getter reads frmMain.modType afresh on each access, so changing that label changes
' every result at once, and no call order is needed. The label must match a Case string exactly,
' including the double spaces. An unmatched label falls out of the Select Case without a Return,
' so the getter yields Integer's default of 0. Across the Warband and WF&S labels most entries
' share one value, and the M&B 1.011 label usually gets that value minus one.
Namespace MB_test
Partial Public Class EFC

    Partial Public Structure _Conversation
        ''' <summary>
        ''' Warband and WF&amp;S labels get 120 here, except the three that get -1, while M&amp;B
        ''' 1.011 gets 119, so this entry does not follow the plain minus-one rule.
        ''' </summary>
        Public ReadOnly Property dlga_start_close_window_36() As Integer
            Get
                ' Compares the whole label string, so a label with a changed version number or
                ' spacing finds no Case and the property returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 120
                    Case "WARBAND:  Native 1.134" : Return 120
                    ' -1 is returned only for this mod and the three Prophesy of Pendor labels
                    ' below. It is a separate result from the 0 that an unknown label produces.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 120
                    Case "WARBAND:  Custom Commander 1.326" : Return 120
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 120
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 120
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 120
                    ' All three Prophesy of Pendor labels return -1 for this entry only. Every
                    ' other property in this structure gives them the common Warband value.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 120
                    ' 119 is one below the common Warband value of 120, which matches the offset
                    ' seen in most of the other properties.
                    Case "M&B:  Native 1.011  (default)" : Return 119
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every Warband label and the WF&amp;S label return 24. Only M&amp;B 1.011 differs, with
        ''' 23.
        ''' </summary>
        Public ReadOnly Property dlga_tavernkeeper_buy_drinks_end_tavernkeeper_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 24
                    Case "WARBAND:  Native 1.134" : Return 24
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 24
                    Case "WARBAND:  Brytenwalda 1.332" : Return 24
                    Case "WARBAND:  Custom Commander 1.326" : Return 24
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 24
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 24
                    ' Example: with frmMain.modType set to the M&B 1.011 label, this getter
                    ' returns 23. With the Floris 2.30 label it returns 24. With an empty or
                    ' unknown label it returns 0.
                    Case "M&B:  Native 1.011  (default)" : Return 23
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The pay and no-pay peace entries below both keep the minus-one rule: 36 against 35 here,
        ''' and 21 against 20 in the next property.
        ''' </summary>
        Public ReadOnly Property dlga_lord_persuade_lords_to_make_peace_pay_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 36
                    Case "WARBAND:  Native 1.134" : Return 36
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 36
                    Case "WARBAND:  Brytenwalda 1.332" : Return 36
                    Case "WARBAND:  Custom Commander 1.326" : Return 36
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 36
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 36
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 36
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 36
                    Case "M&B:  Native 1.011  (default)" : Return 35
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Holds the same values for every Warband label and WF&amp;S, so adding a new Warband
        ''' label here means adding one more Case returning 21. Without that Case the property
        ''' returns 0.
        ''' </summary>
        Public ReadOnly Property dlga_lord_persuade_lords_to_make_peace_no_pay_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 21
                    Case "WARBAND:  Native 1.134" : Return 21
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case "WARBAND:  Custom Commander 1.326" : Return 21
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 21
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 21
                    Case "M&B:  Native 1.011  (default)" : Return 20
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns the same 55 as dlga_start_lady_generic_mission_succeeded for all Warband and
        ''' WF&amp;S labels. The two entries diverge only for M&amp;B 1.011, where this one gives
        ''' 54.
        ''' </summary>
        Public ReadOnly Property dlga_start_lady_escort_lady_succeeded() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 55
                    Case "WARBAND:  Native 1.134" : Return 55
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 55
                    Case "WARBAND:  Brytenwalda 1.332" : Return 55
                    Case "WARBAND:  Custom Commander 1.326" : Return 55
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 55
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 55
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 55
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 55
                    Case "M&B:  Native 1.011  (default)" : Return 54
                End Select
            End Get
        End Property
        ''' <summary>
        ''' For the twelve Warband and WF&amp;S labels this returns 55, the same as the escort entry
        ''' above.
        ''' </summary>
        Public ReadOnly Property dlga_start_lady_generic_mission_succeeded() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 55
                    Case "WARBAND:  Native 1.134" : Return 55
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 55
                    Case "WARBAND:  Brytenwalda 1.332" : Return 55
                    Case "WARBAND:  Custom Commander 1.326" : Return 55
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 55
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 55
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 55
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 55
                    ' M&B 1.011 gets 67, which is higher than the Warband value of 55 rather than
                    ' one below it. It is the only property here where the M&B value exceeds the
                    ' Warband one.
                    Case "M&B:  Native 1.011  (default)" : Return 67
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Follows the minus-one rule: 51 for every Warband and WF&amp;S label, and 50 for M&amp;B
        ''' 1.011.
        ''' </summary>
        Public ReadOnly Property dlga_start_rescue_prisoner_succeed_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 51
                    Case "WARBAND:  Native 1.134" : Return 51
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 51
                    Case "WARBAND:  Brytenwalda 1.332" : Return 51
                    Case "WARBAND:  Custom Commander 1.326" : Return 51
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 51
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 51
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 51
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 51
                    Case "M&B:  Native 1.011  (default)" : Return 50
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The accepted and rejected duel entries follow the same pattern: 29 and 18 for Warband
        ''' and WF&amp;S, and 28 and 17 for M&amp;B 1.011.
        ''' </summary>
        Public ReadOnly Property dlga_lady_quest_duel_for_lady_3_accepted_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 29
                    Case "WARBAND:  Native 1.134" : Return 29
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 29
                    Case "WARBAND:  Brytenwalda 1.332" : Return 29
                    Case "WARBAND:  Custom Commander 1.326" : Return 29
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 29
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 29
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 29
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 29
                    Case "M&B:  Native 1.011  (default)" : Return 28
                End Select
            End Get
        End Property
        ''' <summary>
        ''' An unmatched label yields 0, which is lower than any value listed here. Code reading
        ''' this property cannot tell the unmatched case from a listed value only if some future
        ''' Case also returns 0.
        ''' </summary>
        Public ReadOnly Property dlga_lady_quest_duel_for_lady_3_rejected_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 18
                    Case "WARBAND:  Native 1.134" : Return 18
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 18
                    Case "WARBAND:  Brytenwalda 1.332" : Return 18
                    Case "WARBAND:  Custom Commander 1.326" : Return 18
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 18
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 18
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 18
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 18
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 18
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 18
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 18
                    Case "M&B:  Native 1.011  (default)" : Return 17
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 25 for every Warband and WF&amp;S label. The only other value, 24, comes from
        ''' M&amp;B 1.011.
        ''' </summary>
        Public ReadOnly Property dlga_lady_qst_duel_for_lady_succeeded_2_lady_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 25
                    Case "WARBAND:  Native 1.134" : Return 25
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 25
                    Case "WARBAND:  Brytenwalda 1.332" : Return 25
                    Case "WARBAND:  Custom Commander 1.326" : Return 25
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 25
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 25
                    ' This is the last Case, so any label not listed, including Nothing, leaves
                    ' the getter without a Return, and the result is 0.
                    Case "M&B:  Native 1.011  (default)" : Return 24
                End Select
            End Get
        End Property
    End Structure


End Class
End Namespace
