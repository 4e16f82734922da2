' Maps the label held in frmMain.modType to a fixed Integer for each read-only property, one
' Select Case table per property with no other input and no state. Every getter re-reads
' frmMain.modType on each access, so a changed label changes every result at once without any
' reset call. Each table lists the same thirteen labels. A label that matches none of them leaves
' the Select without a Return, so the getter yields the Integer default 0, which is distinct from
' the explicit -1 some tables give.
Namespace MB_test
Partial Public Class EFC

#Region "Conversation"
    Partial Public Structure _Conversation

        ''' <summary>
        ''' Twelve of the thirteen labels give 64 here, and only the "M&amp;B:  Native 1.011
        ''' (default)" label gives 22, so the lookup splits the M&amp;B label from all others.
        ''' </summary>
        Public ReadOnly Property dlga_lord_attack_verify_commit_close_window() As Integer
            Get
                ' Case labels are compared with string equality, so frmMain.modType must match a
                ' label character for character, including the double space after each colon and
                ' before the parenthesis; otherwise the result is 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 64
                    Case "WARBAND:  Native 1.134" : Return 64
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 64
                    Case "WARBAND:  Brytenwalda 1.332" : Return 64
                    Case "WARBAND:  Custom Commander 1.326" : Return 64
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 64
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 64
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 64
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 64
                    ' Last listed case; any other label, Nothing included, falls through and
                    ' returns 0.
                    Case "M&B:  Native 1.011  (default)" : Return 22
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Same split as the property above, but the M&amp;B label's value is just one below the
        ''' shared one: 22 for every other label, 21 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property dlga_freed_lord_answer_freed_lord_answer_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 22
                    Case "WARBAND:  Native 1.134" : Return 22
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 22
                    Case "WARBAND:  Brytenwalda 1.332" : Return 22
                    Case "WARBAND:  Custom Commander 1.326" : Return 22
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 22
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 22
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
            End Get
        End Property


        ''' <summary>
        ''' The M&amp;B label is again one lower than the rest: 36 everywhere else and 35 for the
        ''' M&amp;B label.
        ''' </summary>
        Public ReadOnly Property dlga_freed_lord_answer_freed_lord_answer_1() As Integer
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
        ''' Returns 40 for the twelve other labels and 39 for the M&amp;B label, the same one-lower
        ''' offset as the freed-lord tables.
        ''' </summary>
        Public ReadOnly Property dlga_defeat_lord_answer_defeat_lord_answer_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 40
                    Case "WARBAND:  Native 1.134" : Return 40
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 40
                    Case "WARBAND:  Brytenwalda 1.332" : Return 40
                    Case "WARBAND:  Custom Commander 1.326" : Return 40
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 40
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 40
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 40
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 40
                    Case "M&B:  Native 1.011  (default)" : Return 39
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Returns 25 for the twelve other labels and 24 for the M&amp;B label, so this table and
        ''' the three above share one pattern.
        ''' </summary>
        Public ReadOnly Property dlga_defeat_lord_answer_defeat_lord_answer_2() As Integer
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
                    Case "M&B:  Native 1.011  (default)" : Return 24
                End Select
            End Get
        End Property


        ''' <summary>
        ''' This table and the two response tables after it split one value, 79, between labels.
        ''' Tracing all thirteen, each label gets 79 from exactly one of the three, except the
        ''' M&amp;B label, which gets -1 from all three. For example, "WARBAND:  Native 1.134" gives
        ''' 79 here and -1 from the other two.
        ''' </summary>
        Public ReadOnly Property dlga_event_triggered_companion_rejoin_response_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 79
                    Case "WARBAND:  Native 1.134" : Return 79
                    ' -1 is an explicit result for a listed label. A caller can tell it apart from
                    ' the 0 an unlisted label produces.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return 79
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 79
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 79
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Only "WARBAND:  1257 AD 0.95pre10" gets 79 here, which matches the -1 it gets from the
        ''' table above.
        ''' </summary>
        Public ReadOnly Property dlga_event_triggered_companion_rejoin_response_3() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 79
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Four labels get 79 here: Brytenwalda 1.332, Diplomacy 3.3.2 and both Floris Mod Pack
        ''' labels. Each of them gets -1 from the other two response tables.
        ''' </summary>
        Public ReadOnly Property dlga_event_triggered_companion_rejoin_response_5() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 79
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 79
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 79
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Returns 73 for every listed label except the M&amp;B one, which gets -1. An unlisted
        ''' label still gets 0.
        ''' </summary>
        Public ReadOnly Property dlga_companion_embassy_results_companion_rejoin_response() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 73
                    Case "WARBAND:  Native 1.134" : Return 73
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 73
                    Case "WARBAND:  Brytenwalda 1.332" : Return 73
                    Case "WARBAND:  Custom Commander 1.326" : Return 73
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 73
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 73
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 73
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 73
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 73
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 73
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 73
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Has the most distinct values of any table here. 149 is shared by ten labels, while 1257
        ''' AD gives 145, Prophesy of Pendor 3.3 - 3.301 gives 155 and the M&amp;B label gives 123.
        ''' </summary>
        Public ReadOnly Property dlga_pretender_quit_rebel_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 149
                    Case "WARBAND:  Native 1.134" : Return 149
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 145
                    Case "WARBAND:  Brytenwalda 1.332" : Return 149
                    Case "WARBAND:  Custom Commander 1.326" : Return 149
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 149
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 149
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 149
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 149
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 149
                    ' Only the newest listed Prophesy of Pendor label differs. The 3.204 and 3.205
                    ' labels above stay at 149.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 155
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 149
                    ' The M&B label gives a value well below the others rather than -1, so this
                    ' table has a non-negative result for every listed label.
                    Case "M&B:  Native 1.011  (default)" : Return 123
                End Select
            End Get
        End Property


    End Structure
#End Region

End Class
End Namespace
