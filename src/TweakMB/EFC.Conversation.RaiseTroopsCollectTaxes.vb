' Maps the currently selected game or mod, read from frmMain.modType, to a fixed integer for each
' of seven dialog-related entries. Every property reads the shared modType text each time it is
' called, so no value is cached, and a change to the selection shows up on the next read. Each
' getter picks its number with a Select Case on the exact selection text. If the text matches none
' of the listed cases, the getter ends without a Return and Visual Basic yields the Integer
' default, 0. Callers therefore get 0 for any selection outside these seventeen strings.
Namespace TweakMB
Partial Public Class EFC
    Partial Public Structure _Conversation
        ''' <summary>
        ''' Gives 74 for every Warband and WF&amp;S entry and 69 for the M&amp;B entry, so only the
        ''' M&amp;B selection differs here.
        ''' </summary>
        Public ReadOnly Property dlga_capture_enemy_hero_thank_capture_enemy_hero_thank_2() As Integer
            Get
                ' A Case matches only if modType has the same text and spacing as the literal,
                ' including the two spaces after the colon and before "(default)". Any other
                ' string falls through to the implicit 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 74
                    Case "WARBAND:  Native 1.134" : Return 74
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 74
                    Case "WARBAND:  Brytenwalda 1.332" : Return 74
                    Case "WARBAND:  Brytenwalda 1.335" : Return 74
                    Case "WARBAND:  Brytenwalda 1.36" : Return 74
                    Case "WARBAND:  Custom Commander 1.326" : Return 74
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 74
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 74
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 74
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 74
                    Case "WF&S:  Native 1.143  (default)" : Return 74
                    Case "WF&S:  Native 1.138 - 1.139" : Return 74
                    ' This is the only M&B entry in every property, and its number usually sits
                    ' apart from the Warband and WF&S numbers. A new M&B selection string would
                    ' need its own Case in each property.
                    Case "M&B:  Native 1.011  (default)" : Return 69
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses the same pattern with 42 for all Warband and WF&amp;S entries and 41 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property dlga_lord_mission_raise_troops_accepted_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 42
                    Case "WARBAND:  Native 1.134" : Return 42
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 42
                    Case "WARBAND:  Brytenwalda 1.332" : Return 42
                    Case "WARBAND:  Brytenwalda 1.335" : Return 42
                    Case "WARBAND:  Brytenwalda 1.36" : Return 42
                    Case "WARBAND:  Custom Commander 1.326" : Return 42
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 42
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 42
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 42
                    Case "WF&S:  Native 1.143  (default)" : Return 42
                    Case "WF&S:  Native 1.138 - 1.139" : Return 42
                    Case "M&B:  Native 1.011  (default)" : Return 41
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses 85 for the Warband and WF&amp;S entries and 84 for M&amp;B. This keeps the same
        ''' one-lower offset for M&amp;B as the two properties above.
        ''' </summary>
        Public ReadOnly Property dlga_lord_active_mission_2_lord_raise_troops_thank() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 85
                    Case "WARBAND:  Native 1.134" : Return 85
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 85
                    Case "WARBAND:  Brytenwalda 1.332" : Return 85
                    Case "WARBAND:  Brytenwalda 1.335" : Return 85
                    Case "WARBAND:  Brytenwalda 1.36" : Return 85
                    Case "WARBAND:  Custom Commander 1.326" : Return 85
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 85
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 85
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 85
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 85
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 85
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 85
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 85
                    Case "WF&S:  Native 1.143  (default)" : Return 85
                    Case "WF&S:  Native 1.138 - 1.139" : Return 85
                    Case "M&B:  Native 1.011  (default)" : Return 84
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses 44 for every Warband and WF&amp;S entry and 43 for M&amp;B. Adding a new mod means
        ''' adding its Case here as well as in each sibling property, or it reads 0.
        ''' </summary>
        Public ReadOnly Property dlga_lord_mission_collect_taxes_accepted_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 44
                    Case "WARBAND:  Native 1.134" : Return 44
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 44
                    Case "WARBAND:  Brytenwalda 1.332" : Return 44
                    Case "WARBAND:  Brytenwalda 1.335" : Return 44
                    Case "WARBAND:  Brytenwalda 1.36" : Return 44
                    Case "WARBAND:  Custom Commander 1.326" : Return 44
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 44
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 44
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 44
                    Case "WF&S:  Native 1.143  (default)" : Return 44
                    Case "WF&S:  Native 1.138 - 1.139" : Return 44
                    Case "M&B:  Native 1.011  (default)" : Return 43
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This is the first property where Warband entries disagree with each other. Most give 49,
        ''' the two later Brytenwalda entries give 53, and M&amp;B gives 48.
        ''' </summary>
        Public ReadOnly Property dlga_lord_collect_taxes_success_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 49
                    Case "WARBAND:  Native 1.134" : Return 49
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 49
                    Case "WARBAND:  Brytenwalda 1.332" : Return 49
                    ' Brytenwalda 1.335 and 1.36 return 53, which is 4 above the 49 used by
                    ' Brytenwalda 1.332 and the other Warband entries. For example, selecting
                    ' Brytenwalda 1.36 makes this getter return 53 instead of 49.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 53
                    Case "WARBAND:  Brytenwalda 1.36" : Return 53
                    Case "WARBAND:  Custom Commander 1.326" : Return 49
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 49
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 49
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 49
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 49
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 49
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 49
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 49
                    Case "WF&S:  Native 1.143  (default)" : Return 49
                    Case "WF&S:  Native 1.138 - 1.139" : Return 49
                    ' The M&B entry stays one below the common Warband number (48 against 49),
                    ' even though the two Brytenwalda entries above are higher.
                    Case "M&B:  Native 1.011  (default)" : Return 48
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Follows the same split as the property above, with the same offset of 4. Brytenwalda
        ''' 1.335 and 1.36 give 35, the other Warband and WF&amp;S entries give 31, and M&amp;B
        ''' gives 30.
        ''' </summary>
        Public ReadOnly Property dlga_lord_collect_taxes_fail_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 31
                    Case "WARBAND:  Native 1.134" : Return 31
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 31
                    Case "WARBAND:  Brytenwalda 1.332" : Return 31
                    ' These two Brytenwalda cases must stay in step with the matching pair in the
                    ' success property above, since both pairs carry the same +4 shift.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 35
                    Case "WARBAND:  Brytenwalda 1.36" : Return 35
                    Case "WARBAND:  Custom Commander 1.326" : Return 31
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 31
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 31
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 31
                    Case "WF&S:  Native 1.143  (default)" : Return 31
                    Case "WF&S:  Native 1.138 - 1.139" : Return 31
                    Case "M&B:  Native 1.011  (default)" : Return 30
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This property has the widest spread. Most Warband and WF&amp;S entries give 83, 1257 AD
        ''' gives 79, the four Prophesy of Pendor entries give 84, and M&amp;B gives 88.
        ''' </summary>
        Public ReadOnly Property dlga_lord_give_conclude_2_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 83
                    Case "WARBAND:  Native 1.134" : Return 83
                    ' 1257 AD 0.95pre10 is the only entry below the common 83 here, returning 79.
                    ' In every other property in this structure it shares the common Warband
                    ' number.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 79
                    Case "WARBAND:  Brytenwalda 1.332" : Return 83
                    Case "WARBAND:  Brytenwalda 1.335" : Return 83
                    Case "WARBAND:  Brytenwalda 1.36" : Return 83
                    Case "WARBAND:  Custom Commander 1.326" : Return 83
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 83
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 83
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 83
                    ' The four Prophesy of Pendor cases, 3.204 through 3.41, all return 84, one
                    ' above the common 83. Selecting any of them makes this getter return 84.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 84
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 84
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 84
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 84
                    Case "WF&S:  Native 1.143  (default)" : Return 83
                    Case "WF&S:  Native 1.138 - 1.139" : Return 83
                    ' Unlike the six properties above, where M&B is one lower than the common
                    ' Warband number, M&B here is higher at 88. That is 5 above the common 83, so
                    ' the M&B offset cannot be assumed when adding new properties.
                    Case "M&B:  Native 1.011  (default)" : Return 88
                End Select
            End Get
        End Property
    End Structure
End Class
End Namespace
