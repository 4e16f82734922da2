' Maps the mod type currently selected in frmMain.modType to a fixed integer for each of ten
' entries of the partial _Conversation structure nested in EFC. Every property is a read-only
' getter with the same shape: a Select Case over the same thirteen literal strings. Twelve of
' those strings share one value, and the last listed case returns a value of its own. No property
' reads or writes a field of the structure, so the calls need no order and each result follows
' modType at the moment of the call. A mod type outside the list yields 0.
Namespace MB_test
Partial Public Class EFC
    Partial Structure _Conversation

        ''' <summary>
        ''' Returns 20 for twelve of the thirteen listed mod types and 19 for the last one. For
        ''' example, with modType holding the first Case string, the getter returns 20.
        ''' </summary>
        Public ReadOnly Property dlga_lady_qst_duel_for_lady_failed_2_lady_pretalk() As Integer
            Get
                ' modType is read on every call and nothing is cached, so changing the selection
                ' changes the next result at once. Under VB's default binary Option Compare, the
                ' string must match a Case label character for character, including the doubled
                ' spaces after the colon and before the parenthesis. Otherwise it falls to Case
                ' Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 20
                    Case "WARBAND:  Native 1.134"
                        Return 20
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 20
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 20
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 20
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 20
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 20
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 20
                    ' This is the only listed mod type whose value differs here, one lower than
                    ' the shared 20.
                    Case "M&B:  Native 1.011  (default)"
                        Return 19
                    ' A new mod type has to be added as a Case to each of the ten properties in
                    ' this file. Any property that misses it will return 0 for that type.
                    Case Else
                        ' Exit Property leaves the getter without a Return, so the Integer result
                        ' is its default value, 0. No listed case returns 0 anywhere in this file,
                        ' so a caller can treat 0 as an unlisted mod type.
                        Exit Property
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Uses the same lookup with a shared value of 82, while the last listed mod type gets 76.
        ''' That gap of six differs from the gap of one that most properties in this file show.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 82
                    Case "WARBAND:  Native 1.134"
                        Return 82
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 82
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 82
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 82
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 82
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 82
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 82
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 82
                    ' This is the only case that does not return 82. A caller switching to this
                    ' mod type therefore sees 82 become 76.
                    Case "M&B:  Native 1.011  (default)"
                        Return 76
                    Case Else
                        ' Unlisted mod types fall through here and the getter returns 0.
                        Exit Property
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Twelve cases return 78 and the last listed case returns 77, which keeps the usual
        ''' one-lower pattern.
        ''' </summary>
        Public ReadOnly Property dlga_quest_meet_spy_in_enemy_town_accepted_quest_meet_spy_in_enemy_town_accepted_response() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 78
                    Case "WARBAND:  Native 1.134"
                        Return 78
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 78
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 78
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 78
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 78
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 78
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 78
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 78
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 78
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 78
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 78
                    ' A value of 77 means only this mod type matched. Every other listed string
                    ' gives 78.
                    Case "M&B:  Native 1.011  (default)"
                        Return 77
                    Case Else
                        Exit Property
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Twelve cases share the value 30, and the last listed case returns 29. The number 30 is
        ''' also what dlga_lord_start_close_window returns for that last case, so the same integer
        ''' can come from different properties depending on modType.
        ''' </summary>
        Public ReadOnly Property dlga_quest_meet_spy_in_enemy_town_completed_2_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 30
                    Case "WARBAND:  Native 1.134"
                        Return 30
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 30
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 30
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 30
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 30
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 30
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 30
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 30
                    Case "M&B:  Native 1.011  (default)"
                        Return 29
                    Case Else
                        Exit Property
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Twelve cases share 65, and the last listed mod type returns 64.
        ''' </summary>
        Public ReadOnly Property dlga_lord_tell_mission_incriminate_commander_fin_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 65
                    Case "WARBAND:  Native 1.134"
                        Return 65
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 65
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 65
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 65
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 65
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 65
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 65
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 65
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 65
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 65
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 65
                    ' This is the one case below the shared 65, by one.
                    Case "M&B:  Native 1.011  (default)"
                        Return 64
                    Case Else
                        Exit Property
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 17 for the twelve shared cases and 16 for the last listed mod type.
        ''' </summary>
        Public ReadOnly Property dlga_lord_tell_mission_incriminate_commander_rejected_lord_pretalk() As Integer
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
                    Case "M&B:  Native 1.011  (default)"
                        Return 16
                    Case Else
                        Exit Property
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 45 for the twelve shared cases and 44 for the last listed one. Unlisted types
        ''' still give 0 through Case Else.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_generic_mission_completed_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 45
                    Case "WARBAND:  Native 1.134"
                        Return 45
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 45
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 45
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 45
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 45
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 45
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 45
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 45
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 45
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 45
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 45
                    Case "M&B:  Native 1.011  (default)"
                        Return 44
                    Case Else
                        Exit Property
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Twelve cases share 31, and the last listed case returns 30. The shared value sits one
        ''' below the 32 that dlga_lord_mission_deal_with_bandits_accepted_close_window returns for
        ''' the same twelve types.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_close_window() As Integer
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
                    ' The value 30 here equals the shared value of
                    ' dlga_quest_meet_spy_in_enemy_town_completed_2_lord_pretalk.
                    Case "M&B:  Native 1.011  (default)"
                        Return 30
                    Case Else
                        Exit Property
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This property breaks the pattern. The last listed mod type returns 39, seven above the
        ''' shared 32 rather than one below it. For example, selecting that type changes the result
        ''' from 32 to 39, while the twelve other listed strings all give 32.
        ''' </summary>
        Public ReadOnly Property dlga_lord_mission_deal_with_bandits_accepted_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 32
                    Case "WARBAND:  Native 1.134"
                        Return 32
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 32
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 32
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 32
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 32
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 32
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 32
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 32
                    ' This is the only case in the file whose value is larger than its property's
                    ' shared value. Code that assumes the last case is always one lower would get
                    ' this property wrong.
                    Case "M&B:  Native 1.011  (default)"
                        Return 39
                    Case Else
                        Exit Property
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Twelve cases share 61, and the last listed mod type returns 60.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_deal_with_bandits_completed() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 61
                    Case "WARBAND:  Native 1.134"
                        Return 61
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 61
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 61
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 61
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 61
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 61
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 61
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 61
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 61
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 61
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 61
                    ' This is the one-lower value for the last listed type, following the same
                    ' pattern as most properties above.
                    Case "M&B:  Native 1.011  (default)"
                        Return 60
                    ' As in every property here, an unmatched modType ends the getter with the
                    ' default Integer 0.
                    Case Else
                        Exit Property
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
