' Maps the mod type currently selected in frmMain.modType to a fixed integer for each named
' conversation entry, so callers get the right number for any supported game or mod build without
' branching themselves. Every property is read-only and keeps no state of its own; it reads that
' shared string on each call, so results follow modType at once and no call order is needed. Each
' listed Warband or WF&S build gets the same value, and M&B Native 1.011 gets a value one lower,
' except for the pretalk pair, which splits its value across two properties using -1.
Namespace MB_test
Partial Public Class EFC
    Partial Public Structure _Conversation
        ''' <summary>
        ''' Returns 36 for every Warband and WF&amp;S string and -1 for M&amp;B Native 1.011. Read
        ''' together with dlga_lord_start_lord_pretalk_2, exactly one property of the pair is
        ''' non-negative for any listed mod type.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_pretalk_1() As Integer
            Get
                ' modType must equal one of the listed strings, including the doubled spaces after
                ' the colon and before "(default)". A string that matches no Case leaves the Get
                ' without a Return, so Visual Basic returns the Integer default of 0 rather than
                ' -1.
                Select Case frmMain.modType
                    ' Each property keeps its own copy of this list, so supporting a new build
                    ' means adding a Case line to every property in the structure.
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
                    ' M&B Native 1.011 is the only listed type for which this property yields -1;
                    ' its value appears instead as 35 in dlga_lord_start_lord_pretalk_2.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Mirrors dlga_lord_start_lord_pretalk_1: -1 for all twelve Warband and WF&amp;S strings
        ''' and 35 for M&amp;B Native 1.011. Under Warband Native 1.143, for example, the
        ''' non-negative value is 36 from the first property; under M&amp;B it is 35 from this one.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_pretalk_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    ' 35 is one below the 36 that the Warband builds get from
                    ' dlga_lord_start_lord_pretalk_1, the same offset of one that every other
                    ' property here shows.
                    Case "M&B:  Native 1.011  (default)" : Return 35
                End Select
            End Get
        End Property
        ''' <summary>
        ''' All twelve Warband and WF&amp;S strings share 87, and M&amp;B Native 1.011 gets 86. Each
        ''' number is a separate literal, so changing the Warband value does not adjust the M&amp;B
        ''' value.
        ''' </summary>
        Public ReadOnly Property dlga_lord_tell_mission_follow_spy_accepted_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 87
                    Case "WARBAND:  Native 1.134" : Return 87
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 87
                    Case "WARBAND:  Brytenwalda 1.332" : Return 87
                    Case "WARBAND:  Custom Commander 1.326" : Return 87
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 87
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 87
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 87
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 87
                    Case "M&B:  Native 1.011  (default)" : Return 86
                End Select
            End Get
        End Property
        ''' <summary>
        ''' 69 for every Warband and WF&amp;S string, 68 for M&amp;B Native 1.011, and 0 for any
        ''' unlisted modType.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_follow_spy_completed() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 69
                    Case "WARBAND:  Native 1.134" : Return 69
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 69
                    Case "WARBAND:  Brytenwalda 1.332" : Return 69
                    Case "WARBAND:  Custom Commander 1.326" : Return 69
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 69
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 69
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 69
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 69
                    Case "M&B:  Native 1.011  (default)" : Return 68
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 64 for the Warband and WF&amp;S strings and 63 for M&amp;B Native 1.011.
        ''' dlga_lord_start_lord_follow_spy_half_completed_1 below returns exactly the same numbers
        ''' in every case.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_follow_spy_half_completed() As Integer
            Get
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
                    Case "M&B:  Native 1.011  (default)" : Return 63
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Matches dlga_lord_start_lord_follow_spy_half_completed case by case, 64 or 63. The two
        ''' properties return the same results only as long as both lists are edited together.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_follow_spy_half_completed_1() As Integer
            Get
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
                    Case "M&B:  Native 1.011  (default)" : Return 63
                End Select
            End Get
        End Property
        ''' <summary>
        ''' 46 for the Warband and WF&amp;S builds and 45 for M&amp;B Native 1.011. Like the other
        ''' properties, it reads frmMain.modType on each call and caches nothing.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_follow_spy_failed() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 46
                    Case "WARBAND:  Native 1.134" : Return 46
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 46
                    Case "WARBAND:  Brytenwalda 1.332" : Return 46
                    Case "WARBAND:  Custom Commander 1.326" : Return 46
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 46
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 46
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 46
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 46
                    Case "M&B:  Native 1.011  (default)" : Return 45
                End Select
            End Get
        End Property
        ''' <summary>
        ''' 40 for the Warband and WF&amp;S builds and 39 for M&amp;B Native 1.011, keeping the
        ''' one-lower value for the M&amp;B build.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_generic_mission_completed_2() As Integer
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
        ''' 17 for the Warband and WF&amp;S strings and 16 for M&amp;B Native 1.011. This is the
        ''' lowest non-negative value in the structure.
        ''' </summary>
        Public ReadOnly Property dlga_lord_bring_back_runaway_serfs_failed_1a_lord_pretalk() As Integer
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
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property
        ''' <summary>
        ''' 31 for the Warband and WF&amp;S strings and 30 for M&amp;B Native 1.011.
        ''' </summary>
        Public ReadOnly Property dlga_lord_bring_back_runaway_serfs_failed_1b_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 31
                    Case "WARBAND:  Native 1.134" : Return 31
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 31
                    Case "WARBAND:  Brytenwalda 1.332" : Return 31
                    Case "WARBAND:  Custom Commander 1.326" : Return 31
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 31
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 31
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 31
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 31
                    ' As in the other properties, the M&B value 30 is the Warband value 31 minus
                    ' one. An unmatched modType falls out of End Select and yields 0.
                    Case "M&B:  Native 1.011  (default)" : Return 30
                End Select
            End Get
        End Property
    End Structure
End Class
End Namespace
