' Maps the selected mod, read from frmMain.modType, to fixed integer values, with one read-only
' property per value. EFC holds groups of these properties as public fields, such as Conversation.
' Each property works out its result on every read by matching the mod string against a Select
' Case table. Nothing is cached, so a property follows whichever mod is selected when it is read,
' and frmMain.modType has to hold the intended mod text before any value is used. A mod string
' that matches no case yields 0 rather than an error.
Namespace TweakMB
Partial Public Class EFC

    ' ====================
    ' Constants and Values
    ' ====================

    Public Conversation As _Conversation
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

    Partial Public Structure _Conversation

        ''' <summary>
        ''' A Visual Basic structure must declare at least one instance field. The properties below
        ''' read only frmMain.modType, so this unused flag is what lets _Conversation compile.
        ''' </summary>
        Private filler As Boolean

        ''' <summary>
        ''' Returns 13 for every Warband and WF&amp;S entry and 12 for the M&amp;B Native entry.
        ''' This is the one property here where the WF&amp;S entries get a non-negative value
        ''' instead of -1.
        ''' </summary>
        Public ReadOnly Property dlga_village_elder_request_mission_ask_village_elder_pretalk_1() As Integer
            Get
                ' X starts at 0 and changes only when a Case matches, so an unrecognised mod
                ' string returns 0 and looks like an ordinary result.
                Dim X As Integer
                ' Each Case compares the whole string, so the text must match exactly, including
                ' the two spaces after the colon and before "(default)". A mod string with no Case
                ' line here gets 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : X = 13
                    Case "WARBAND:  Native 1.134" : X = 13
                    Case "WARBAND:  1257 AD 0.95pre10" : X = 13
                    Case "WARBAND:  Brytenwalda 1.332" : X = 13
                    Case "WARBAND:  Brytenwalda 1.335" : X = 13
                    Case "WARBAND:  Brytenwalda 1.36" : X = 13
                    Case "WARBAND:  Custom Commander 1.326" : X = 13
                    Case "WARBAND:  Diplomacy 3.3.2" : X = 13
                    Case "WARBAND:  Floris Mod Pack 2.30" : X = 13
                    Case "WARBAND:  Floris Mod Pack 2.40" : X = 13
                    Case "WARBAND:  Prophesy of Pendor 3.204" : X = 13
                    Case "WARBAND:  Prophesy of Pendor 3.205" : X = 13
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : X = 13
                    Case "WARBAND:  Prophesy of Pendor 3.41" : X = 13
                    Case "WF&S:  Native 1.143  (default)" : X = 13
                    Case "WF&S:  Native 1.138 - 1.139" : X = 13
                    ' In every property of this structure the M&B value is one below the Warband
                    ' value (13 against 12 here), a pattern to keep if entries are added.
                    Case "M&B:  Native 1.011  (default)" : X = 12
                End Select
                Return X
            End Get
        End Property
        ''' <summary>
        ''' Warband entries give 24, M&amp;B gives 23, and both WF&amp;S entries give -1. Since -1
        ''' is the only negative result in this structure, a caller can tell those two mods apart by
        ''' sign alone.
        ''' </summary>
        Public ReadOnly Property dlga_arena_master_fight_result_arena_master_pre_talk_1() As Integer
            Get
                Dim X As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : X = 24
                    Case "WARBAND:  Native 1.134" : X = 24
                    Case "WARBAND:  1257 AD 0.95pre10" : X = 24
                    Case "WARBAND:  Brytenwalda 1.332" : X = 24
                    Case "WARBAND:  Brytenwalda 1.335" : X = 24
                    Case "WARBAND:  Brytenwalda 1.36" : X = 24
                    Case "WARBAND:  Custom Commander 1.326" : X = 24
                    Case "WARBAND:  Diplomacy 3.3.2" : X = 24
                    Case "WARBAND:  Floris Mod Pack 2.30" : X = 24
                    Case "WARBAND:  Floris Mod Pack 2.40" : X = 24
                    Case "WARBAND:  Prophesy of Pendor 3.204" : X = 24
                    Case "WARBAND:  Prophesy of Pendor 3.205" : X = 24
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : X = 24
                    Case "WARBAND:  Prophesy of Pendor 3.41" : X = 24
                    ' Both WF&S entries share the -1 result in every arena_master property, unlike
                    ' the elder property above, which gives them 13.
                    Case "WF&S:  Native 1.143  (default)" : X = -1
                    Case "WF&S:  Native 1.138 - 1.139" : X = -1
                    Case "M&B:  Native 1.011  (default)" : X = 23
                End Select
                Return X
            End Get
        End Property
        ''' <summary>
        ''' Uses the same layout as pre_talk_1, with 37 for Warband, 36 for M&amp;B and -1 for
        ''' WF&amp;S. For example, with modType set to "WARBAND:  Diplomacy 3.3.2", the matching
        ''' Case assigns 37 and the getter returns 37.
        ''' </summary>
        Public ReadOnly Property dlga_arena_master_fight_result_arena_master_pre_talk_2() As Integer
            Get
                Dim X As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : X = 37
                    Case "WARBAND:  Native 1.134" : X = 37
                    Case "WARBAND:  1257 AD 0.95pre10" : X = 37
                    Case "WARBAND:  Brytenwalda 1.332" : X = 37
                    Case "WARBAND:  Brytenwalda 1.335" : X = 37
                    Case "WARBAND:  Brytenwalda 1.36" : X = 37
                    Case "WARBAND:  Custom Commander 1.326" : X = 37
                    Case "WARBAND:  Diplomacy 3.3.2" : X = 37
                    Case "WARBAND:  Floris Mod Pack 2.30" : X = 37
                    Case "WARBAND:  Floris Mod Pack 2.40" : X = 37
                    Case "WARBAND:  Prophesy of Pendor 3.204" : X = 37
                    Case "WARBAND:  Prophesy of Pendor 3.205" : X = 37
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : X = 37
                    Case "WARBAND:  Prophesy of Pendor 3.41" : X = 37
                    Case "WF&S:  Native 1.143  (default)" : X = -1
                    Case "WF&S:  Native 1.138 - 1.139" : X = -1
                    Case "M&B:  Native 1.011  (default)" : X = 36
                End Select
                Return X
            End Get
        End Property
        ''' <summary>
        ''' Returns 41 for Warband, 40 for M&amp;B and -1 for WF&amp;S, the largest values in this
        ''' structure. For example, "M&amp;B:  Native 1.011  (default)" leads to X = 40.
        ''' </summary>
        Public ReadOnly Property dlga_arena_master_fight_result_arena_master_pre_talk_3() As Integer
            Get
                Dim X As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : X = 41
                    Case "WARBAND:  Native 1.134" : X = 41
                    Case "WARBAND:  1257 AD 0.95pre10" : X = 41
                    Case "WARBAND:  Brytenwalda 1.332" : X = 41
                    Case "WARBAND:  Brytenwalda 1.335" : X = 41
                    Case "WARBAND:  Brytenwalda 1.36" : X = 41
                    Case "WARBAND:  Custom Commander 1.326" : X = 41
                    Case "WARBAND:  Diplomacy 3.3.2" : X = 41
                    Case "WARBAND:  Floris Mod Pack 2.30" : X = 41
                    Case "WARBAND:  Floris Mod Pack 2.40" : X = 41
                    Case "WARBAND:  Prophesy of Pendor 3.204" : X = 41
                    Case "WARBAND:  Prophesy of Pendor 3.205" : X = 41
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : X = 41
                    Case "WARBAND:  Prophesy of Pendor 3.41" : X = 41
                    Case "WF&S:  Native 1.143  (default)" : X = -1
                    Case "WF&S:  Native 1.138 - 1.139" : X = -1
                    Case "M&B:  Native 1.011  (default)" : X = 40
                End Select
                Return X
            End Get
        End Property
        ''' <summary>
        ''' Holds the same numbers as pre_talk_2 (37, 36, -1), so both properties return equal
        ''' results for every listed mod. Each still has to be edited separately.
        ''' </summary>
        Public ReadOnly Property dlga_arena_master_fight_result_arena_master_pre_talk_4() As Integer
            Get
                Dim X As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : X = 37
                    Case "WARBAND:  Native 1.134" : X = 37
                    Case "WARBAND:  1257 AD 0.95pre10" : X = 37
                    Case "WARBAND:  Brytenwalda 1.332" : X = 37
                    Case "WARBAND:  Brytenwalda 1.335" : X = 37
                    Case "WARBAND:  Brytenwalda 1.36" : X = 37
                    Case "WARBAND:  Custom Commander 1.326" : X = 37
                    Case "WARBAND:  Diplomacy 3.3.2" : X = 37
                    Case "WARBAND:  Floris Mod Pack 2.30" : X = 37
                    Case "WARBAND:  Floris Mod Pack 2.40" : X = 37
                    Case "WARBAND:  Prophesy of Pendor 3.204" : X = 37
                    Case "WARBAND:  Prophesy of Pendor 3.205" : X = 37
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : X = 37
                    Case "WARBAND:  Prophesy of Pendor 3.41" : X = 37
                    Case "WF&S:  Native 1.143  (default)" : X = -1
                    Case "WF&S:  Native 1.138 - 1.139" : X = -1
                    Case "M&B:  Native 1.011  (default)" : X = 36
                End Select
                Return X
            End Get
        End Property
        ''' <summary>
        ''' Returns 33 for Warband, 32 for M&amp;B and -1 for WF&amp;S, following the same one-below
        ''' rule for M&amp;B.
        ''' </summary>
        Public ReadOnly Property dlga_arena_master_fight_result_arena_master_pre_talk_5() As Integer
            Get
                Dim X As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : X = 33
                    Case "WARBAND:  Native 1.134" : X = 33
                    Case "WARBAND:  1257 AD 0.95pre10" : X = 33
                    Case "WARBAND:  Brytenwalda 1.332" : X = 33
                    Case "WARBAND:  Brytenwalda 1.335" : X = 33
                    Case "WARBAND:  Brytenwalda 1.36" : X = 33
                    Case "WARBAND:  Custom Commander 1.326" : X = 33
                    Case "WARBAND:  Diplomacy 3.3.2" : X = 33
                    Case "WARBAND:  Floris Mod Pack 2.30" : X = 33
                    Case "WARBAND:  Floris Mod Pack 2.40" : X = 33
                    Case "WARBAND:  Prophesy of Pendor 3.204" : X = 33
                    Case "WARBAND:  Prophesy of Pendor 3.205" : X = 33
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : X = 33
                    Case "WARBAND:  Prophesy of Pendor 3.41" : X = 33
                    Case "WF&S:  Native 1.143  (default)" : X = -1
                    Case "WF&S:  Native 1.138 - 1.139" : X = -1
                    Case "M&B:  Native 1.011  (default)" : X = 32
                End Select
                Return X
            End Get
        End Property
        ''' <summary>
        ''' Returns 25 for Warband, 24 for M&amp;B and -1 for WF&amp;S. The M&amp;B value here
        ''' equals the Warband value of pre_talk_1, so a number alone does not show which property
        ''' or mod produced it.
        ''' </summary>
        Public ReadOnly Property dlga_arena_master_fight_result_arena_master_pre_talk_6() As Integer
            Get
                Dim X As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : X = 25
                    Case "WARBAND:  Native 1.134" : X = 25
                    Case "WARBAND:  1257 AD 0.95pre10" : X = 25
                    Case "WARBAND:  Brytenwalda 1.332" : X = 25
                    Case "WARBAND:  Brytenwalda 1.335" : X = 25
                    Case "WARBAND:  Brytenwalda 1.36" : X = 25
                    Case "WARBAND:  Custom Commander 1.326" : X = 25
                    Case "WARBAND:  Diplomacy 3.3.2" : X = 25
                    Case "WARBAND:  Floris Mod Pack 2.30" : X = 25
                    Case "WARBAND:  Floris Mod Pack 2.40" : X = 25
                    Case "WARBAND:  Prophesy of Pendor 3.204" : X = 25
                    Case "WARBAND:  Prophesy of Pendor 3.205" : X = 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : X = 25
                    Case "WARBAND:  Prophesy of Pendor 3.41" : X = 25
                    Case "WF&S:  Native 1.143  (default)" : X = -1
                    Case "WF&S:  Native 1.138 - 1.139" : X = -1
                    Case "M&B:  Native 1.011  (default)" : X = 24
                End Select
                ' Every read reaches this line, whether a Case matched or not. No exception is
                ' raised for an unknown mod, so the 0 fallback is the only sign that modType held
                ' unlisted text.
                Return X
            End Get
        End Property

    End Structure


End Class
End Namespace
