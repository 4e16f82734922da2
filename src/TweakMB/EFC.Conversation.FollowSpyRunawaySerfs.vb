' Returns, for the game or mod currently chosen in frmMain.modType, a fixed integer from each
' read-only property of the _Conversation structure inside the partial EFC class. Each getter
' reads frmMain.modType again on every call, so the result follows whatever selection is current
' at that moment, and nothing is cached or shared between properties. In every property, each
' listed Warband and WF&S entry maps to one number, and the single M&B Native 1.011 entry maps to
' that number minus one. A modType that matches no Case returns 0. The properties are independent,
' so they can be read in any order.
Namespace TweakMB
Partial Public Class EFC

    Partial Public Structure _Conversation

        ''' <summary>
        ''' Returns 17 for each of the sixteen Warband and WF&amp;S entries and 16 for M&amp;B
        ''' Native 1.011. For example, "WARBAND:  Diplomacy 3.3.2" falls to its Case and gives 17.
        ''' </summary>
        Public ReadOnly Property dlga_lord_bring_back_runaway_serfs_failed_1a_lord_pretalk As Integer
            Get
                ' Starts at Integer's default of 0 and stays there when no Case below matches,
                ' which is how an unlisted modType ends up returning 0.
                Dim value As Integer
                ' Each Case compares against the whole string, so the text must match exactly,
                ' including the two spaces after the colon and before "(default)". A label that
                ' differs only in spacing misses every Case and yields 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 17
                    Case "WARBAND:  Native 1.134" : value = 17
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 17
                    Case "WARBAND:  Brytenwalda 1.332" : value = 17
                    Case "WARBAND:  Brytenwalda 1.335" : value = 17
                    Case "WARBAND:  Brytenwalda 1.36" : value = 17
                    Case "WARBAND:  Custom Commander 1.326" : value = 17
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 17
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 17
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 17
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 17
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 17
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 17
                    Case "WF&S:  Native 1.143  (default)" : value = 17
                    Case "WF&S:  Native 1.138 - 1.139" : value = 17

                    ' The only entry that differs from the rest: M&B Native 1.011 gets 16, one
                    ' below the 17 shared by every Warband and WF&S entry.
                    Case "M&B:  Native 1.011  (default)" : value = 16


                End Select
                ' Returns the matched number, or 0 if modType matched nothing. A mod added
                ' elsewhere must also get a Case in each property of this file, or every property
                ' returns 0 for it.
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Works the same way as the property above: 31 for each Warband and WF&amp;S entry, and 30
        ''' for M&amp;B Native 1.011.
        ''' </summary>
        Public ReadOnly Property dlga_lord_bring_back_runaway_serfs_failed_1b_close_window As Integer
            Get
                ' Left at 0 unless a Case below assigns it.
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 31
                    Case "WARBAND:  Native 1.134" : value = 31
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 31
                    Case "WARBAND:  Brytenwalda 1.332" : value = 31
                    Case "WARBAND:  Brytenwalda 1.335" : value = 31
                    Case "WARBAND:  Brytenwalda 1.36" : value = 31
                    Case "WARBAND:  Custom Commander 1.326" : value = 31
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 31
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 31
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 31
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 31
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 31
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 31
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 31
                    Case "WF&S:  Native 1.143  (default)" : value = 31
                    Case "WF&S:  Native 1.138 - 1.139" : value = 31

                    ' M&B Native 1.011 is again one lower, 30 against 31.
                    Case "M&B:  Native 1.011  (default)" : value = 30

                End Select
                ' Returns 31, 30 or 0, depending on which Case matched.
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Returns 40 for every Warband and WF&amp;S entry and 39 for M&amp;B Native 1.011. It
        ''' follows the same one-lower pattern as the other properties.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_generic_mission_completed_2 As Integer
            Get
                ' Stays 0 when modType matches none of the seventeen Cases.
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 40
                    Case "WARBAND:  Native 1.134" : value = 40
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 40
                    Case "WARBAND:  Brytenwalda 1.332" : value = 40
                    Case "WARBAND:  Brytenwalda 1.335" : value = 40
                    Case "WARBAND:  Brytenwalda 1.36" : value = 40
                    Case "WARBAND:  Custom Commander 1.326" : value = 40
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 40
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 40
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 40
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 40
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 40
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 40
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 40
                    Case "WF&S:  Native 1.143  (default)" : value = 40
                    Case "WF&S:  Native 1.138 - 1.139" : value = 40

                    ' The M&B Native 1.011 value, 39, is the only one here that is not 40.
                    Case "M&B:  Native 1.011  (default)" : value = 39


                End Select
                ' Returns 40, 39, or 0 for an unmatched modType.
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Returns 46 for each Warband and WF&amp;S entry and 45 for M&amp;B Native 1.011. For
        ''' example, "WF&amp;S:  Native 1.138 - 1.139" gives 46.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_follow_spy_failed As Integer
            Get
                ' Defaults to 0 if no Case assigns it.
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 46
                    Case "WARBAND:  Native 1.134" : value = 46
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 46
                    Case "WARBAND:  Brytenwalda 1.332" : value = 46
                    Case "WARBAND:  Brytenwalda 1.335" : value = 46
                    Case "WARBAND:  Brytenwalda 1.36" : value = 46
                    Case "WARBAND:  Custom Commander 1.326" : value = 46
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 46
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 46
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 46
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 46
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 46
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 46
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 46
                    Case "WF&S:  Native 1.143  (default)" : value = 46
                    Case "WF&S:  Native 1.138 - 1.139" : value = 46

                    ' M&B Native 1.011 gives 45, one below the other entries.
                    Case "M&B:  Native 1.011  (default)" : value = 45


                End Select
                ' Returns 46, 45 or 0.
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Returns 64 for each Warband and WF&amp;S entry and 63 for M&amp;B Native 1.011. These
        ''' are exactly the same numbers the next property returns for every modType.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_follow_spy_half_completed_1 As Integer
            Get
                ' Remains 0 for a modType not listed below.
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 64
                    Case "WARBAND:  Native 1.134" : value = 64
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 64
                    Case "WARBAND:  Brytenwalda 1.332" : value = 64
                    Case "WARBAND:  Brytenwalda 1.335" : value = 64
                    Case "WARBAND:  Brytenwalda 1.36" : value = 64
                    Case "WARBAND:  Custom Commander 1.326" : value = 64
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 64
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 64
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 64
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 64
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 64
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 64
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 64
                    Case "WF&S:  Native 1.143  (default)" : value = 64
                    Case "WF&S:  Native 1.138 - 1.139" : value = 64

                    ' M&B Native 1.011 gives 63, one below the 64 used everywhere else in this
                    ' property.
                    Case "M&B:  Native 1.011  (default)" : value = 63


                End Select
                ' Returns 64, 63 or 0.
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Gives the same result as the property above for every listed modType: 64 for Warband and
        ''' WF&amp;S, 63 for M&amp;B Native 1.011, and 0 otherwise. Changing one of the two without
        ''' the other makes them disagree.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_follow_spy_half_completed As Integer
            Get
                ' Left at 0 when nothing matches.
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 64
                    Case "WARBAND:  Native 1.134" : value = 64
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 64
                    Case "WARBAND:  Brytenwalda 1.332" : value = 64
                    Case "WARBAND:  Brytenwalda 1.335" : value = 64
                    Case "WARBAND:  Brytenwalda 1.36" : value = 64
                    Case "WARBAND:  Custom Commander 1.326" : value = 64
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 64
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 64
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 64
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 64
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 64
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 64
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 64
                    Case "WF&S:  Native 1.143  (default)" : value = 64
                    Case "WF&S:  Native 1.138 - 1.139" : value = 64

                    ' M&B Native 1.011 maps to 63, matching the property above.
                    Case "M&B:  Native 1.011  (default)" : value = 63


                End Select
                ' Returns 64, 63 or 0.
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Returns 69 for every Warband and WF&amp;S entry and 68 for M&amp;B Native 1.011. It is
        ''' the highest number in this file.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_follow_spy_completed As Integer
            Get
                ' Keeps Integer's default of 0 unless a Case below sets it.
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 69
                    Case "WARBAND:  Native 1.134" : value = 69
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 69
                    Case "WARBAND:  Brytenwalda 1.332" : value = 69
                    Case "WARBAND:  Brytenwalda 1.335" : value = 69
                    Case "WARBAND:  Brytenwalda 1.36" : value = 69
                    Case "WARBAND:  Custom Commander 1.326" : value = 69
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 69
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 69
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 69
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 69
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 69
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 69
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 69
                    Case "WF&S:  Native 1.143  (default)" : value = 69
                    Case "WF&S:  Native 1.138 - 1.139" : value = 69

                    ' M&B Native 1.011 gives 68, again one below the shared Warband and WF&S
                    ' value.
                    Case "M&B:  Native 1.011  (default)" : value = 68


                End Select
                ' Returns 69, 68, or 0 when frmMain.modType holds any string not listed above.
                Return value
            End Get
        End Property

    End Structure

End Class
End Namespace
