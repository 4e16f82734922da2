Namespace MB_test
Public Partial Class EFC

#Region "Conversation"

    Partial Public Structure _Conversation

        ''' <summary>
        ''' Visual Basic requires a structure to declare at least one instance field. This one holds
        ''' no data, and none of the properties read it.
        ''' </summary>
        Private filler As Boolean

        ''' <summary>
        ''' Each property maps the selected game or mod version to the position of one dialogue
        ''' line. A value of -1 means that version lacks the line.
        ''' </summary>
        Public ReadOnly Property dlga_village_elder_request_mission_ask_village_elder_pretalk_1() As Integer
            Get
                ' modType is read on every access, so the result always follows the current
                ' selection. Case labels must match its text exactly, including the two spaces
                ' after the colon and before "(default)". A value matching no Case falls out of
                ' the Select and the property returns 0, the Integer default, not -1. A new
                ' version string therefore needs a Case in every property.
                Select Case frmMain.modType
                    ' All eleven WARBAND entries share position 13 in this property. Each Case
                    ' compares the whole string, so selecting "WARBAND:  Diplomacy 3.3.2" stops at
                    ' its own Case and returns 13 without reaching the Cases after it.
                    Case "WARBAND:  Native 1.143  (default)" : Return 13
                    Case "WARBAND:  Native 1.134" : Return 13
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 13
                    Case "WARBAND:  Brytenwalda 1.332" : Return 13
                    Case "WARBAND:  Custom Commander 1.326" : Return 13
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 13
                    ' WF&S keeps the Warband value 13 for this village elder line. In the six
                    ' arena master lines below, its entry is -1 instead.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 13
                    ' The original game sits one position below the Warband versions: 12 here
                    ' against 13. The same offset holds in every property where both have the
                    ' line.
                    Case "M&B:  Native 1.011  (default)" : Return 12
                End Select
            End Get
        End Property

        ''' <summary>
        ''' WF&amp;S has none of the six arena master lines, so each of them returns -1 for it.
        ''' </summary>
        Public ReadOnly Property dlga_arena_master_fight_result_arena_master_pre_talk_1() As Integer
            Get
                ' With modType set to "WARBAND:  Native 1.134", the second Case matches and this
                ' returns 24. With the M&B string, only the last Case matches and the result is
                ' 23.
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
                    ' -1 is not a valid position, so any code that uses this result as an index
                    ' has to test for it first. In this property, only the WF&S entry takes that
                    ' path.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return 23
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Both this property and pre_talk_4 return 37 for Warband and 36 for M&amp;B. For any
        ''' listed version, the two names therefore resolve to the same line.
        ''' </summary>
        Public ReadOnly Property dlga_arena_master_fight_result_arena_master_pre_talk_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 37
                    Case "WARBAND:  Native 1.134" : Return 37
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 37
                    Case "WARBAND:  Brytenwalda 1.332" : Return 37
                    Case "WARBAND:  Custom Commander 1.326" : Return 37
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 37
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 37
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 37
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 37
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 37
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 37
                    ' The WF&S entry is -1 here too, so WF&S lacks every arena master line in this
                    ' group.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return 36
                End Select
            End Get
        End Property

        ''' <summary>
        ''' At 41 for Warband and 40 for M&amp;B, this is the highest position among the six arena
        ''' master lines, even though its suffix is only 3.
        ''' </summary>
        Public ReadOnly Property dlga_arena_master_fight_result_arena_master_pre_talk_3() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 41
                    Case "WARBAND:  Native 1.134" : Return 41
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 41
                    Case "WARBAND:  Brytenwalda 1.332" : Return 41
                    Case "WARBAND:  Custom Commander 1.326" : Return 41
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 41
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 41
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 41
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return 40
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same positions as pre_talk_2: 37 for the Warband versions and 36 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property dlga_arena_master_fight_result_arena_master_pre_talk_4() As Integer
            Get
                ' Each property holds its own literals. Changing 37 here leaves pre_talk_2 as it
                ' is, so the two must be edited together to keep returning the same position.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 37
                    Case "WARBAND:  Native 1.134" : Return 37
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 37
                    Case "WARBAND:  Brytenwalda 1.332" : Return 37
                    Case "WARBAND:  Custom Commander 1.326" : Return 37
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 37
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 37
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 37
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 37
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 37
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 37
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return 36
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Warband 33 and M&amp;B 32 fall between pre_talk_6 at 25 and pre_talk_2 at 37.
        ''' </summary>
        Public ReadOnly Property dlga_arena_master_fight_result_arena_master_pre_talk_5() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 33
                    Case "WARBAND:  Native 1.134" : Return 33
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 33
                    Case "WARBAND:  Brytenwalda 1.332" : Return 33
                    Case "WARBAND:  Custom Commander 1.326" : Return 33
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 33
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 33
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 33
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 33
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 33
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 33
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return 32
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The suffixes do not follow position order. For Warband, 1 gives 24, 6 gives 25, 5 gives
        ''' 33, 2 and 4 give 37, and 3 gives 41. Code that walks the suffixes in turn therefore gets
        ''' positions that do not rise steadily.
        ''' </summary>
        Public ReadOnly Property dlga_arena_master_fight_result_arena_master_pre_talk_6() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return 24
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Only Native 1.143, Native 1.134, Brytenwalda, Diplomacy, WF&amp;S and M&amp;B have this
        ''' line. Every other listed mod returns -1.
        ''' </summary>
        Public ReadOnly Property dlga_companion_quitting_response_companion_quitting_no() As Integer
            Get
                ' Here the -1 entries fall among the Warband mods, not on WF&S. Selecting
                ' "WARBAND:  Floris Mod Pack 2.40" reaches its Case and returns -1, while
                ' "WARBAND:  Brytenwalda 1.332" returns 16.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    ' 1257 AD lacks this line even though it has all six arena master lines.
                    ' Whether a line exists has to be checked property by property, not decided
                    ' once per version.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    ' Both Floris versions return -1 here, yet each returns a real position for
                    ' every arena master line above.
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    ' WF&S matches the Warband value 16 in this property, and the M&B entry below
                    ' gives 15.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 15
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Present in every listed version, WF&amp;S included, at 22, or 21 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property dlga_village_elder_deliver_grain_mission_accept_close_window() As Integer
            Get
                ' "WF&S:  Native 1.138 - 1.139  (default)" matches its Case and returns 22, the
                ' same as every Warband entry. The M&B string returns 21. No listed version yields
                ' -1 here.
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

    End Structure

#End Region

    ''' <summary>
    ''' The structure carries no state beyond the filler, so this field only groups the lookups. Its
    ''' default value can be used without initialization.
    ''' </summary>
    Public Conversation As _Conversation
    ''' <summary>
    ''' Like Conversation, these fields have no initializer, so each starts at its type's default
    ''' value when an EFC object is created. They are Public instance fields, so each EFC object
    ''' holds its own set of them.
    ''' </summary>
    Public Factions As _Factions
    Public Item_Kinds As _Item_Kinds
    Public Menus As _Menus
    Public Mission_Templates As _Mission_Templates
    Public Party_Templates As _Party_Templates
    Public Presentations As _Presentations
    Public Scenes As _Scenes
    Public Scripts As _Scripts
    Public SimpleTriggers As _SimpleTriggers
    Public Skills As _Skills
    Public Triggers As _Triggers
    Public Troops As _Troops

End Class
End Namespace
