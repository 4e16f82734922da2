' Gives one integer per named conversation entry, chosen by the mod selected in frmMain.modType,
' through read-only properties on the nested _Conversation structure of EFC. Each getter reads
' frmMain.modType again on every call and matches it against the same thirteen mod strings, so
' nothing is cached and a change of selection shows on the next read. Most properties return one
' value for every Warband and WF&S entry and a separate value for the M&B entry. The first and
' last properties also split the Warband and WF&S entries among themselves. A caller must set
' modType to one of these exact strings before reading.
Imports System.Xml, System.IO

Namespace MB_test
Partial Public Class EFC
    Partial Structure _Conversation


#Region "[ BEGIN : lord ]"


        ''' <summary>
        ''' Gives three values: 155 for the Native, 1257 AD, Brytenwalda, Custom Commander,
        ''' Diplomacy, Floris and WF&amp;S entries, 159 for the three Prophesy of Pendor entries,
        ''' and -1 for the M&amp;B entry. For example, modType "WARBAND:  Prophesy of Pendor 3.3 -
        ''' 3.301" reaches its case and yields 159, whereas "WARBAND:  Floris Mod Pack 2.40" yields
        ''' 155.
        ''' </summary>
        Public ReadOnly Property dlga_lord_recruit_7_decision_lord_recruit_pledge() As Integer
            Get
                ' Matching is on the whole string, including the double space after the colon and
                ' the two spaces before "(default)", so a string that differs by one space matches
                ' no case. With no match, or with modType Nothing, control leaves the Select and
                ' the getter ends without a Return. Visual Basic then hands back Integer's default
                ' 0, a value no table here uses.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 155
                    Case "WARBAND:  Native 1.134" : Return 155
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 155
                    Case "WARBAND:  Brytenwalda 1.332" : Return 155
                    Case "WARBAND:  Custom Commander 1.326" : Return 155
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 155
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 155
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 155
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 159
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 159
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 159
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 155
                    ' The M&B entry gets -1 rather than the fall-through 0, so a caller can tell
                    ' the two outcomes apart.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

#End Region
        ''' <summary>
        ''' Returns the same 12 for all twelve Warband and WF&amp;S entries; only the M&amp;B entry
        ''' differs, with -1.
        ''' </summary>
        Public ReadOnly Property dlga_intrigue_quest_state_complaint_failed_intrigue_quest_state_accept_blame() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 12
                    Case "WARBAND:  Native 1.134" : Return 12
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 12
                    Case "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case "WARBAND:  Custom Commander 1.326" : Return 12
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 12
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 12
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Has the same shape as the accept-blame property before it: 47 for all twelve Warband and
        ''' WF&amp;S entries and -1 for M&amp;B. The two blame properties differ only in that
        ''' number.
        ''' </summary>
        Public ReadOnly Property dlga_intrigue_quest_state_complaint_failed_intrigue_quest_state_deflect_blame() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 47
                    Case "WARBAND:  Native 1.134" : Return 47
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 47
                    Case "WARBAND:  Brytenwalda 1.332" : Return 47
                    Case "WARBAND:  Custom Commander 1.326" : Return 47
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 47
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 47
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 47
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 47
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 23 for every Warband and WF&amp;S entry and -1 for the M&amp;B entry. As with
        ''' the other single-value tables, changing it for one mod means editing only that mod's
        ''' case line.
        ''' </summary>
        Public ReadOnly Property dlga_lady_captive_confirm_close_window_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 23
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 17 for all twelve Warband and WF&amp;S entries and -1 for the M&amp;B entry.
        ''' </summary>
        Public ReadOnly Property dlga_lady_duel_lost_flaunt_conventions_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 17
                    Case "WARBAND:  Native 1.134" : Return 17
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 17
                    Case "WARBAND:  Brytenwalda 1.332" : Return 17
                    Case "WARBAND:  Custom Commander 1.326" : Return 17
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 17
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 17
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 17
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 17
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Here the M&amp;B entry gets a non-negative value instead of -1: 15, one below the 16
        ''' used by every Warband and WF&amp;S entry.
        ''' </summary>
        Public ReadOnly Property dlga_lady_qst_duel_for_lady_succeeded_1_lady_qst_duel_for_lady_succeeded_2_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 15
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Its table is identical to the _1 property above, 16 for Warband and WF&amp;S and 15 for
        ''' M&amp;B. The two therefore return the same number for any modType, including 0 for an
        ''' unmatched one, but an edit to one table is not carried over to the other.
        ''' </summary>
        Public ReadOnly Property dlga_lady_qst_duel_for_lady_succeeded_1_lady_qst_duel_for_lady_succeeded_2_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 15
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 40 for every Warband and WF&amp;S entry and 39 for the M&amp;B entry. For
        ''' example, modType "M&amp;B:  Native 1.011  (default)" passes all the Warband and WF&amp;S
        ''' cases, reaches the last case and gets 39.
        ''' </summary>
        Public ReadOnly Property dlga_sacrificed_messenger_cancel_2_sacrificed_messenger_cancel_3() As Integer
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
        ''' The WF&amp;S entry leaves the Warband group only in this table: 29 for all eleven
        ''' Warband entries, 41 for the WF&amp;S entry and 40 for the M&amp;B entry. Tracing
        ''' "WARBAND:  Native 1.143  (default)" gives 29 at the first case, while the WF&amp;S
        ''' string passes all eleven Warband cases before it reaches 41.
        ''' </summary>
        Public ReadOnly Property dlga_lord_mercenary_service_verify_2_lord_mercenary_service_accept_3() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 41
                    Case "M&B:  Native 1.011  (default)" : Return 40
                End Select
            End Get
        End Property

    End Structure
End Class
End Namespace
