' Maps the mod type chosen in frmMain.modType to a fixed integer for each of ten conversation
' entries, one read-only property per dlga_ identifier. Every property runs the same Select Case
' over the same thirteen mod-type strings each time it is read. Nothing is cached, so a change to
' frmMain.modType shows up on the very next read. Within each property, the eleven WARBAND entries
' and the WF&S entry always return one shared value, and only the M&B Native 1.011 entry returns a
' different one. A mod type that matches no case gets 0.
Namespace MB_test
Partial Public Class EFC

    Partial Public Structure _Conversation

        ''' <summary>
        ''' Returns 22 for every WARBAND and WF&amp;S mod type and 29 for M&amp;B Native 1.011. For
        ''' example, a modType of "WARBAND:  Diplomacy 3.3.2" reads 22. This is the only property
        ''' here where the M&amp;B value is the larger one, so the gap between the two game families
        ''' is not a fixed offset that could be computed.
        ''' </summary>
        Public ReadOnly Property dlga_lord_hunt_down_fugitive_fail_lord_pretalk() As Integer
            Get
                ' Each case compares the whole modType string to a literal. The two spaces after
                ' the colon and the two before "(default)" must match exactly. "WARBAND: Native
                ' 1.143 (default)" written with single spaces would miss every case and fall to
                ' Case Else.
                Select Case frmMain.modType
                    ' Each supported mod has its own Case, even where several return the same
                    ' number. A newly supported mod string needs a Case added here and in all nine
                    ' other properties of this structure, or those properties will read 0 for it.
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
                    ' WF&S is grouped with the WARBAND entries and returns the same value they do
                    ' in every property of this structure.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 22
                    ' M&B Native 1.011 is the only mod type whose value differs in any of these
                    ' properties. Any value-specific change for it goes on this case alone.
                    Case "M&B:  Native 1.011  (default)"
                        Return 29
                    ' Case Else contains no statement, so control leaves the Select and reaches
                    ' End Get without a Return. Visual Basic then gives back the Integer default,
                    ' 0, rather than raising an error. Callers therefore cannot tell an unknown
                    ' mod type from a real entry numbered 0 by this result.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Uses the same selection scheme: 50 for every WARBAND and WF&amp;S entry and 49 for
        ''' M&amp;B Native 1.011. The M&amp;B value is one lower than the shared one, which holds in
        ''' eight of the ten properties in this structure.
        ''' </summary>
        Public ReadOnly Property dlga_lord_ask_pardon_after_renounce_peace_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 50
                    Case "WARBAND:  Native 1.134"
                        Return 50
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 50
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 50
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 50
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 50
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 50
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 50
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 50
                    ' This is the only branch that gives 49 here. Every other listed mod type
                    ' reads 50.
                    Case "M&B:  Native 1.011  (default)"
                        Return 49
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 17 for the WARBAND and WF&amp;S entries and 16 for M&amp;B Native 1.011. An
        ''' unlisted string reads 0.
        ''' </summary>
        Public ReadOnly Property dlga_lord_ask_pardon_terms_rejected_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 17
                    Case "WARBAND:  Native 1.134"
                        Return 17
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 17
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 17
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 17
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 17
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 17
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 17
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 17
                    ' M&B Native 1.011 reads 16, one below the shared value of 17.
                    Case "M&B:  Native 1.011  (default)"
                        Return 16
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 42 for the WARBAND and WF&amp;S entries and 41 for M&amp;B Native 1.011. This is
        ''' the same pair as dlga_lord_mission_raise_troops_accepted_close_window, but the two are
        ''' separate Select blocks, so editing one leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property dlga_lord_tell_mission_capture_enemy_hero_accepted_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 42
                    Case "WARBAND:  Native 1.134"
                        Return 42
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 42
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 42
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 42
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 42
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 42
                    ' M&B Native 1.011 reads 41 here.
                    Case "M&B:  Native 1.011  (default)"
                        Return 41
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 74 for the WARBAND and WF&amp;S entries and 69 for M&amp;B Native 1.011. The gap
        ''' here is five rather than one, so the M&amp;B number cannot be derived by subtracting one
        ''' from the shared value.
        ''' </summary>
        Public ReadOnly Property dlga_capture_enemy_hero_thank_capture_enemy_hero_thank_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 74
                    Case "WARBAND:  Native 1.134"
                        Return 74
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 74
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 74
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 74
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 74
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 74
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 74
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 74
                    ' M&B Native 1.011 gets 69, five below the shared 74.
                    Case "M&B:  Native 1.011  (default)"
                        Return 69
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 42 for the WARBAND and WF&amp;S entries and 41 for M&amp;B Native 1.011,
        ''' matching dlga_lord_tell_mission_capture_enemy_hero_accepted_close_window value for
        ''' value. For example, "WARBAND:  Floris Mod Pack 2.40" reads 42 from both properties.
        ''' </summary>
        Public ReadOnly Property dlga_lord_mission_raise_troops_accepted_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 42
                    Case "WARBAND:  Native 1.134"
                        Return 42
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 42
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 42
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 42
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 42
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 42
                    ' M&B Native 1.011 reads 41, one below the shared value.
                    Case "M&B:  Native 1.011  (default)"
                        Return 41
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 85 for the WARBAND and WF&amp;S entries and 84 for M&amp;B Native 1.011. This is
        ''' the largest shared value in the structure.
        ''' </summary>
        Public ReadOnly Property dlga_lord_active_mission_2_lord_raise_troops_thank() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 85
                    Case "WARBAND:  Native 1.134"
                        Return 85
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 85
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 85
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 85
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 85
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 85
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 85
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 85
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 85
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 85
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 85
                    ' M&B Native 1.011 reads 84.
                    Case "M&B:  Native 1.011  (default)"
                        Return 84
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 44 for the WARBAND and WF&amp;S entries and 43 for M&amp;B Native 1.011. An
        ''' unlisted mod type reads 0 through the empty Case Else.
        ''' </summary>
        Public ReadOnly Property dlga_lord_mission_collect_taxes_accepted_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 44
                    Case "WARBAND:  Native 1.134"
                        Return 44
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 44
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 44
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 44
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 44
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 44
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 44
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 44
                    ' M&B Native 1.011 reads 43, one below the shared 44.
                    Case "M&B:  Native 1.011  (default)"
                        Return 43
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 49 for the WARBAND and WF&amp;S entries and 48 for M&amp;B Native 1.011. The
        ''' shared value 49 is the same number that
        ''' dlga_lord_ask_pardon_after_renounce_peace_lord_pretalk returns for M&amp;B. Code that
        ''' checks which property produced a value cannot rely on the number alone.
        ''' </summary>
        Public ReadOnly Property dlga_lord_collect_taxes_success_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 49
                    Case "WARBAND:  Native 1.134"
                        Return 49
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 49
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 49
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 49
                    ' M&B Native 1.011 reads 48 here.
                    Case "M&B:  Native 1.011  (default)"
                        Return 48
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 31 for the WARBAND and WF&amp;S entries and 30 for M&amp;B Native 1.011. It uses
        ''' the same thirteen literals in the same order as every other property here.
        ''' </summary>
        Public ReadOnly Property dlga_lord_collect_taxes_fail_lord_pretalk() As Integer
            Get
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
                    ' M&B Native 1.011 reads 30, one below the shared 31, keeping the one-lower
                    ' pattern seen in most of these properties.
                    Case "M&B:  Native 1.011  (default)"
                        Return 30
                    ' As in every property above, no Return follows here, so an unmatched modType
                    ' makes this getter yield 0.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
