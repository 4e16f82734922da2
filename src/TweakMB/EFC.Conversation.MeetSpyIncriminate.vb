' Supplies integer values for a set of named conversation entries, each chosen by the mod profile
' currently held in frmMain.modType. Every property here follows the same pattern: a Select Case
' compares that string against a fixed list of profile labels and returns the matching number. The
' sixteen Warband and WF&S profiles listed in each property share one value, and the single M&B
' 1.011 profile gets a value one lower. No state is cached, so a change to modType is seen by the
' next property read. A profile label that is not listed falls through to 0.
Namespace TweakMB
Partial Public Class EFC

    Partial Public Structure _Conversation

        ''' <summary>
        ''' The value comes from a lookup keyed on the exact profile label, including its doubled
        ''' spaces and parenthesised suffix. For example, "WARBAND:  Diplomacy 3.3.2" yields 25,
        ''' while "M&amp;B:  Native 1.011  (default)" yields 24.
        ''' </summary>
        Public ReadOnly Property dlga_lady_qst_duel_for_lady_succeeded_2_lady_pretalk() As Integer
            Get
                ' modType is read fresh on every access, so callers can read this property again
                ' after the profile is switched and will see the new value without any reset step.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 25
                    Case "WARBAND:  Native 1.134" : Return 25
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 25
                    Case "WARBAND:  Brytenwalda 1.332" : Return 25
                    Case "WARBAND:  Brytenwalda 1.335" : Return 25
                    Case "WARBAND:  Brytenwalda 1.36" : Return 25
                    Case "WARBAND:  Custom Commander 1.326" : Return 25
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 25
                    Case "WF&S:  Native 1.143  (default)" : Return 25
                    Case "WF&S:  Native 1.138 - 1.139" : Return 25
                    ' The M&B 1.011 profile is the only case in this block whose result differs,
                    ' one less than the shared value of 25.
                    Case "M&B:  Native 1.011  (default)" : Return 24
                End Select
                ' Any label not matched above reaches this line, including an empty or Nothing
                ' modType, since neither equals any listed label. Callers receive 0 in that case
                ' rather than an exception.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Same profile lookup as the entry above. The Warband and WF&amp;S labels give 20, and
        ''' M&amp;B 1.011 gives 19.
        ''' </summary>
        Public ReadOnly Property dlga_lady_qst_duel_for_lady_failed_2_lady_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 20
                    Case "WARBAND:  Native 1.134" : Return 20
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 20
                    Case "WARBAND:  Brytenwalda 1.332" : Return 20
                    Case "WARBAND:  Brytenwalda 1.335" : Return 20
                    Case "WARBAND:  Brytenwalda 1.36" : Return 20
                    Case "WARBAND:  Custom Commander 1.326" : Return 20
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 20
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 20
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 20
                    Case "WF&S:  Native 1.143  (default)" : Return 20
                    Case "WF&S:  Native 1.138 - 1.139" : Return 20
                    ' One lower than the value shared by the other sixteen profiles, matching the
                    ' offset seen in every property of this structure.
                    Case "M&B:  Native 1.011  (default)" : Return 19
                End Select
                ' Unlisted profiles get 0 here as well, so a new profile label must be added to
                ' this Select Case or it silently gets 0.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' The Warband and WF&amp;S profiles give 82, but M&amp;B 1.011 gives 76. This property
        ''' does not follow the offset of one used by the others.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 82
                    Case "WARBAND:  Native 1.134" : Return 82
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 82
                    Case "WARBAND:  Brytenwalda 1.332" : Return 82
                    Case "WARBAND:  Brytenwalda 1.335" : Return 82
                    Case "WARBAND:  Brytenwalda 1.36" : Return 82
                    Case "WARBAND:  Custom Commander 1.326" : Return 82
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 82
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 82
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 82
                    Case "WF&S:  Native 1.143  (default)" : Return 82
                    Case "WF&S:  Native 1.138 - 1.139" : Return 82
                    ' The gap of six from the shared value of 82 is the largest in this structure.
                    ' Code that derives one profile's value from another by a fixed offset would
                    ' be wrong for this entry.
                    Case "M&B:  Native 1.011  (default)" : Return 76
                End Select
                ' Fallback for labels not listed above. Adding a profile means adding a matching
                ' Case line to each property separately, because nothing here is shared between
                ' properties.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Keyed the same way as the other entries. The sixteen Warband and WF&amp;S labels give
        ''' 78, and M&amp;B 1.011 gives 77.
        ''' </summary>
        Public ReadOnly Property dlga_quest_meet_spy_in_enemy_town_accepted_quest_meet_spy_in_enemy_town_accepted_response() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 78
                    Case "WARBAND:  Native 1.134" : Return 78
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 78
                    Case "WARBAND:  Brytenwalda 1.332" : Return 78
                    Case "WARBAND:  Brytenwalda 1.335" : Return 78
                    Case "WARBAND:  Brytenwalda 1.36" : Return 78
                    Case "WARBAND:  Custom Commander 1.326" : Return 78
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 78
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 78
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 78
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 78
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 78
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 78
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 78
                    Case "WF&S:  Native 1.143  (default)" : Return 78
                    Case "WF&S:  Native 1.138 - 1.139" : Return 78
                    ' Differs by one from the shared value of 78.
                    Case "M&B:  Native 1.011  (default)" : Return 77
                End Select
                ' Returns 0 when modType matches none of the seventeen labels above.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Keyed the same way. For example, "WF&amp;S:  Native 1.138 - 1.139" gives 30, while the
        ''' M&amp;B 1.011 label gives 29.
        ''' </summary>
        Public ReadOnly Property dlga_quest_meet_spy_in_enemy_town_completed_2_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 30
                    Case "WARBAND:  Native 1.134" : Return 30
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 30
                    Case "WARBAND:  Brytenwalda 1.332" : Return 30
                    Case "WARBAND:  Brytenwalda 1.335" : Return 30
                    Case "WARBAND:  Brytenwalda 1.36" : Return 30
                    Case "WARBAND:  Custom Commander 1.326" : Return 30
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 30
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 30
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 30
                    Case "WF&S:  Native 1.143  (default)" : Return 30
                    Case "WF&S:  Native 1.138 - 1.139" : Return 30
                    ' One lower than the shared value of 30, in line with the offset used in most
                    ' entries of this structure.
                    Case "M&B:  Native 1.011  (default)" : Return 29
                End Select
                ' Fallback for any unlisted profile label.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Keyed the same way. The Warband and WF&amp;S profiles give 65, and M&amp;B 1.011 gives
        ''' 64.
        ''' </summary>
        Public ReadOnly Property dlga_lord_tell_mission_incriminate_commander_fin_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 65
                    Case "WARBAND:  Native 1.134" : Return 65
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 65
                    Case "WARBAND:  Brytenwalda 1.332" : Return 65
                    Case "WARBAND:  Brytenwalda 1.335" : Return 65
                    Case "WARBAND:  Brytenwalda 1.36" : Return 65
                    Case "WARBAND:  Custom Commander 1.326" : Return 65
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 65
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 65
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 65
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 65
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 65
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 65
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 65
                    Case "WF&S:  Native 1.143  (default)" : Return 65
                    Case "WF&S:  Native 1.138 - 1.139" : Return 65
                    ' Differs by one from the shared value of 65.
                    Case "M&B:  Native 1.011  (default)" : Return 64
                End Select
                ' Unmatched labels, including misspelt ones, end here with 0. The Case strings
                ' must match the stored label character for character.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Keyed the same way. The Warband and WF&amp;S profiles give 17, and M&amp;B 1.011 gives
        ''' 16.
        ''' </summary>
        Public ReadOnly Property dlga_lord_tell_mission_incriminate_commander_rejected_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 17
                    Case "WARBAND:  Native 1.134" : Return 17
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 17
                    Case "WARBAND:  Brytenwalda 1.332" : Return 17
                    Case "WARBAND:  Brytenwalda 1.335" : Return 17
                    Case "WARBAND:  Brytenwalda 1.36" : Return 17
                    Case "WARBAND:  Custom Commander 1.326" : Return 17
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 17
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 17
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 17
                    Case "WF&S:  Native 1.143  (default)" : Return 17
                    Case "WF&S:  Native 1.138 - 1.139" : Return 17
                    ' One lower than the shared value of 17.
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
                ' Final fallback of 0 for any profile label not listed in this property.
                Return 0
            End Get
        End Property

    End Structure

End Class
End Namespace
