' Maps the mod chosen in frmMain.modType to fixed integer indices for game menus and menu options,
' with one read-only property per entry. Each getter runs a Select Case over mod-name strings, so
' the text in modType must match a listed label character for character, including the two spaces
' after each colon. No getter has a Case Else. A mod name that matches no case falls out of the
' Select, and the property returns the Integer default, 0. Some listed mods get -1 instead, which
' callers can tell apart from that 0. Nothing is cached, so changing modType changes every result
' on the next read.
Imports System.IO, System.Text.RegularExpressions

Namespace TweakMB
Partial Public Class EFC

    Partial Public Structure _Menus

        ''' <summary>
        ''' Returns 35 for each of the seventeen listed mod names, and 0 for any other modType
        ''' value.
        ''' </summary>
        Public ReadOnly Property menu_oath_fulfilled() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", "M&B:  Native 1.011  (default)"
                        Return 35
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Only the Prophesy of Pendor builds differ here. For example, modType "WARBAND:  Prophesy
        ''' of Pendor 3.41" matches the second case and returns 377. "M&amp;B:  Native 1.011
        ''' (default)" reaches the third case and returns 211, the same value as the first group.
        ''' </summary>
        Public ReadOnly Property menu_camp_recruit_prisoners() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40"
                        Return 211
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return 377
                    Case "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", "M&B:  Native 1.011  (default)"
                        Return 211
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Gives the option number within the recruit-prisoners menu. It varies per mod even where
        ''' the menu index above is shared. Brytenwalda 1.332 gives 154 but Brytenwalda 1.36 gives
        ''' 281. Both WARBAND Native labels and Diplomacy give 100.
        ''' </summary>
        Public ReadOnly Property mno_camp_recruit_prisoners() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134"
                        Return 100
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 107
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 154
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 168
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 281
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 205
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 100
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 386
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 416
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return 105
                    Case "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139"
                        Return 82
                    Case "M&B:  Native 1.011  (default)"
                        Return 78
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Only Custom Commander and the two Floris packs return 118. Every other listed mod lands
        ''' in the first or third case, and both of those return 62.
        ''' </summary>
        Public ReadOnly Property mno_camp_recruit_prisoners_accept() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36"
                        Return 62
                    Case "WARBAND:  Custom Commander 1.326", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40"
                        Return 118
                    Case "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", "M&B:  Native 1.011  (default)"
                        Return 62
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Here the Native entries differ between game editions. WARBAND Native gives 160, WF&amp;S
        ''' 1.143 gives 163 while WF&amp;S 1.138 - 1.139 keeps 160, and M&amp;B 1.011 gives 125.
        ''' Brytenwalda, Diplomacy, Floris and Prophesy of Pendor all return -1 rather than falling
        ''' through to 0.
        ''' </summary>
        Public ReadOnly Property menu_castle_taken() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10"
                        Return 160
                    Case "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 160
                    Case "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return -1
                    Case "WF&S:  Native 1.143  (default)"
                        Return 163
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 160
                    Case "M&B:  Native 1.011  (default)"
                        Return 125
                End Select
            End Get
        End Property

        ''' <summary>
        ''' M&amp;B 1.011 is the only listed mod that returns 35. The sixteen others all return 43.
        ''' </summary>
        Public ReadOnly Property menu_requested_castle_granted_to_another() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139"
                        Return 43
                    Case "M&B:  Native 1.011  (default)"
                        Return 35
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Custom Commander and both Floris packs return -1. Prophesy of Pendor splits by version:
        ''' 1785 for 3.204 and 3.205, and 1800 for 3.3 - 3.301 and 3.41. 1257 AD gives 1568, and all
        ''' remaining listed mods return 1525.
        ''' </summary>
        Public ReadOnly Property mno_begin_adventuring() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134"
                        Return 1525
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1568
                    Case "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36"
                        Return 1525
                    Case "WARBAND:  Custom Commander 1.326"
                        Return -1 'deleted in 1.326
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1525
                    Case "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205"
                        Return 1785
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return 1800
                    Case "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139"
                        Return 1525
                    Case "M&B:  Native 1.011  (default)"
                        Return 1525
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _Mission_Templates
        ''' <summary>
        ''' Unlike _Menus, this structure declares no properties in this file, and this private
        ''' Boolean is its only field here.
        ''' </summary>
        Private filler As Boolean
    End Structure

End Class
End Namespace
