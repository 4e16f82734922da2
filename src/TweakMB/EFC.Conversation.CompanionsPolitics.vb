' Maps the mod chosen in frmMain.modType to an integer for each of seven conversation entries, one
' read-only property per entry inside the nested _Conversation structure of EFC. Every getter
' checks modType against the same seventeen mod strings, in the same order, and returns the number
' listed for that mod. No state is used besides modType, so the properties can be read in any
' order at any time. A mod string that is not among a property's cases reaches the empty Case
' Else, and the getter then ends without a Return, which in Visual Basic gives 0 for an Integer,
' not -1. Adding a mod therefore means adding a matching Case line to every property here.
Namespace TweakMB
Partial Public Class EFC

    Partial Structure _Conversation

         ''' <summary>
         ''' Returns 79 or -1 depending on the mod. With _3 and _5 it forms a set: for each listed
         ''' mod except the M&amp;B one, exactly one of the three returns 79 and the other two
         ''' return -1. For "M&amp;B:  Native 1.011  (default)" all three return -1. For example,
         ''' "WARBAND:  Native 1.134" gives 79 here and -1 from _3 and _5. A new mod entry should
         ''' keep this one-of-three pattern across the three properties.
         ''' </summary>
         Public ReadOnly Property dlga_event_triggered_companion_rejoin_response_1() As Integer
            Get
                ' The match is on the whole string, character for character, including the two
                ' spaces after the colon and before "(default)". Any change to the text stored in
                ' modType must therefore be copied into every Case line in every property.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 79
                    Case Is = "WARBAND:  Native 1.134" : Return 79
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 79
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 79
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 79
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 79
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return 79
                    Case Is = "WF&S:  Native 1.143  (default)" : Return 79
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return 79
                    ' The M&B entry gets -1 in six of the seven properties; only
                    ' dlga_pretender_quit_rebel_close_window gives it a value, 123.
                    Case Is = "M&B:  Native 1.011  (default)" : Return -1
                    ' No Return follows this branch, so an unlisted modType falls through to End
                    ' Get and the property yields 0. Callers comparing against -1 will not treat
                    ' that result as -1.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Of the listed mods, only "WARBAND:  1257 AD 0.95pre10" gets 79 here. That same mod gets
        ''' -1 from both _1 and _5, which keeps the one-of-three pattern.
        ''' </summary>
        Public ReadOnly Property dlga_event_triggered_companion_rejoin_response_3() As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return -1
                    Case Is = "WARBAND:  Native 1.134" : Return -1
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 79
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return -1
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                    Case Is = "WF&S:  Native 1.143  (default)" : Return -1
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case Is = "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 79 for the three Brytenwalda entries, the Diplomacy entry and both Floris
        ''' entries. These are exactly the mods for which _1 and _3 both return -1.
        ''' </summary>
        Public ReadOnly Property dlga_event_triggered_companion_rejoin_response_5() As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return -1
                    Case Is = "WARBAND:  Native 1.134" : Return -1
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 79
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return 79
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return 79
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return -1
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 79
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 79
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 79
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                    Case Is = "WF&S:  Native 1.143  (default)" : Return -1
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case Is = "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 73 for all sixteen WARBAND and WF&amp;S entries and -1 only for the M&amp;B
        ''' entry. No version differences show up here.
        ''' </summary>
        Public ReadOnly Property dlga_companion_embassy_results_companion_rejoin_response() As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 73
                    Case Is = "WARBAND:  Native 1.134" : Return 73
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 73
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 73
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return 73
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return 73
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 73
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 73
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 73
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 73
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 73
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 73
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 73
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return 73
                    Case Is = "WF&S:  Native 1.143  (default)" : Return 73
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return 73
                    Case Is = "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This property has no -1 case, so every listed mod gets a non-negative result. The values
        ''' are 149 for most entries, 145 for 1257 AD, 155 for the two later Prophesy of Pendor
        ''' entries and 123 for M&amp;B. Only an unlisted mod falls through to 0.
        ''' </summary>
        Public ReadOnly Property dlga_pretender_quit_rebel_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 149
                    Case Is = "WARBAND:  Native 1.134" : Return 149
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 145
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 149
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return 149
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return 149
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 149
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 149
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 149
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 149
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 149
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 149
                    ' Prophesy of Pendor splits here. Entries 3.204 and 3.205 keep 149, while 3.3
                    ' - 3.301 and 3.41 move to 155.
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 155
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return 155
                    Case Is = "WF&S:  Native 1.143  (default)" : Return 149
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return 149
                    Case Is = "M&B:  Native 1.011  (default)" : Return 123
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Three values are in use. Brytenwalda 1.335 and 1.36 and all four Prophesy of Pendor
        ''' entries get 159. The other WARBAND and WF&amp;S entries, including Brytenwalda 1.332,
        ''' get 155, and M&amp;B gets -1. For example, Brytenwalda 1.332 gives 155 while 1.335 gives
        ''' 159, so entries that differ only in version cannot share a value.
        ''' </summary>
        Public ReadOnly Property dlga_lord_recruit_7_decision_lord_recruit_pledge() As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 155
                    Case Is = "WARBAND:  Native 1.134" : Return 155
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 155
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 155
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return 159
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return 159
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 155
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 155
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 155
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 155
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 159
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 159
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 159
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return 159
                    Case Is = "WF&S:  Native 1.143  (default)" : Return 155
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return 155
                    Case Is = "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 12 for every listed mod except the M&amp;B entry, which gets -1. This is the
        ''' same split as in dlga_companion_embassy_results_companion_rejoin_response.
        ''' </summary>
        Public ReadOnly Property dlga_intrigue_quest_state_complaint_failed_intrigue_quest_state_accept_blame() As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 12
                    Case Is = "WARBAND:  Native 1.134" : Return 12
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 12
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return 12
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return 12
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 12
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 12
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 12
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 12
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 12
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 12
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 12
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return 12
                    Case Is = "WF&S:  Native 1.143  (default)" : Return 12
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return 12
                    Case Is = "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
