' Each read-only property here maps the game or mod label in frmMain.modType to a fixed integer
' for one named conversation entry. Every property is a separate Select Case over the same
' seventeen label strings, and none of them keeps state. Each call reads frmMain.modType again, so
' callers get a new result as soon as that label changes. In every property, the fourteen WARBAND
' labels and the two WF&S labels share one value, and only the "M&B:  Native 1.011  (default)"
' label gets a different one.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Namespace TweakMB
Partial Public Class EFC

    Partial Structure _Conversation

        ''' <summary>
        ''' Returns 39 for every WARBAND and WF&amp;S label and 34 for M&amp;B 1.011. For example,
        ''' with frmMain.modType set to "WARBAND:  Diplomacy 3.3.2" the getter stops at that Case
        ''' and returns 39.
        ''' </summary>
        ReadOnly Property dlga_party_encounter_lord_hostile_ultimatum_surrender_close_window() As Integer
            Get
                ' The labels are matched as whole strings, not by prefix. When modType matches
                ' none of them, no Return runs, and the getter ends with the Integer default of 0.
                ' A caller cannot tell that apart from a real value unless it checks the label
                ' itself.
                Select Case frmMain.modType
                    ' The labels have two spaces after the colon and two before "(default)". A
                    ' label with one space falls through to the 0 result. Any label added here
                    ' must also be added to every other property in this structure, or those
                    ' properties will return 0 for it.
                    Case "WARBAND:  Native 1.143  (default)" : Return 39
                    Case "WARBAND:  Native 1.134" : Return 39
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 39
                    Case "WARBAND:  Brytenwalda 1.332" : Return 39
                    Case "WARBAND:  Brytenwalda 1.335" : Return 39
                    Case "WARBAND:  Brytenwalda 1.36" : Return 39
                    Case "WARBAND:  Custom Commander 1.326" : Return 39
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 39
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 39
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 39
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 39
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 39
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 39
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 39
                    Case "WF&S:  Native 1.143  (default)" : Return 39
                    Case "WF&S:  Native 1.138 - 1.139" : Return 39
                    ' This is the only label whose value differs. Here it is 5 below the shared
                    ' 39, so the M&B value cannot be worked out from the others and is listed on
                    ' its own.
                    Case "M&B:  Native 1.011  (default)" : Return 34
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 17 for the WARBAND and WF&amp;S labels and 16 for M&amp;B 1.011. It has the same
        ''' label list and the same 0 fall-through as the property above.
        ''' </summary>
        ReadOnly Property dlga_lord_attack_verify_cancel_close_window() As Integer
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
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 64 for the WARBAND and WF&amp;S labels but 22 for M&amp;B 1.011. That gap of 42
        ''' is the widest in this structure, which shows the two values are not related by a fixed
        ''' offset.
        ''' </summary>
        ReadOnly Property dlga_lord_attack_verify_commit_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 64
                    Case "WARBAND:  Native 1.134" : Return 64
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 64
                    Case "WARBAND:  Brytenwalda 1.332" : Return 64
                    Case "WARBAND:  Brytenwalda 1.335" : Return 64
                    Case "WARBAND:  Brytenwalda 1.36" : Return 64
                    Case "WARBAND:  Custom Commander 1.326" : Return 64
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 64
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 64
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 64
                    Case "WF&S:  Native 1.143  (default)" : Return 64
                    Case "WF&S:  Native 1.138 - 1.139" : Return 64
                    ' The M&B 1.011 value of 22 has to be kept here exactly as listed. Changing
                    ' the shared 64 has no effect on it.
                    Case "M&B:  Native 1.011  (default)" : Return 22
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 22 for the WARBAND and WF&amp;S labels and 21 for M&amp;B 1.011. The order the
        ''' properties are declared in has no effect on their results, because each getter stands
        ''' alone.
        ''' </summary>
        ReadOnly Property dlga_freed_lord_answer_freed_lord_answer_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 22
                    Case "WARBAND:  Native 1.134" : Return 22
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 22
                    Case "WARBAND:  Brytenwalda 1.332" : Return 22
                    Case "WARBAND:  Brytenwalda 1.335" : Return 22
                    Case "WARBAND:  Brytenwalda 1.36" : Return 22
                    Case "WARBAND:  Custom Commander 1.326" : Return 22
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 22
                    Case "WF&S:  Native 1.143  (default)" : Return 22
                    Case "WF&S:  Native 1.138 - 1.139" : Return 22
                    ' Here the M&B value is one less than the shared value, 22 minus 1. The same
                    ' one-step gap appears in every property below this one.
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 36 for the WARBAND and WF&amp;S labels and 35 for M&amp;B 1.011. As in every
        ''' property, a label that is not listed returns 0.
        ''' </summary>
        ReadOnly Property dlga_freed_lord_answer_freed_lord_answer_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 36
                    Case "WARBAND:  Native 1.134" : Return 36
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 36
                    Case "WARBAND:  Brytenwalda 1.332" : Return 36
                    Case "WARBAND:  Brytenwalda 1.335" : Return 36
                    Case "WARBAND:  Brytenwalda 1.36" : Return 36
                    Case "WARBAND:  Custom Commander 1.326" : Return 36
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 36
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 36
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 36
                    Case "WF&S:  Native 1.143  (default)" : Return 36
                    Case "WF&S:  Native 1.138 - 1.139" : Return 36
                    Case "M&B:  Native 1.011  (default)" : Return 35
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 40 for the WARBAND and WF&amp;S labels and 39 for M&amp;B 1.011. For example,
        ''' "WF&amp;S:  Native 1.138 - 1.139" reaches its Case and returns 40.
        ''' </summary>
        ReadOnly Property dlga_defeat_lord_answer_defeat_lord_answer_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 40
                    Case "WARBAND:  Native 1.134" : Return 40
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 40
                    Case "WARBAND:  Brytenwalda 1.332" : Return 40
                    Case "WARBAND:  Brytenwalda 1.335" : Return 40
                    Case "WARBAND:  Brytenwalda 1.36" : Return 40
                    Case "WARBAND:  Custom Commander 1.326" : Return 40
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 40
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 40
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 40
                    Case "WF&S:  Native 1.143  (default)" : Return 40
                    Case "WF&S:  Native 1.138 - 1.139" : Return 40
                    Case "M&B:  Native 1.011  (default)" : Return 39
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 25 for the WARBAND and WF&amp;S labels and 24 for M&amp;B 1.011. It is declared
        ''' after answer_1 but is read on its own like every other property.
        ''' </summary>
        ReadOnly Property dlga_defeat_lord_answer_defeat_lord_answer_2() As Integer
            Get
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
                    ' M&B 1.011 returns 24, one below the shared 25. A modType that is not in this
                    ' list still falls through to 0.
                    Case "M&B:  Native 1.011  (default)" : Return 24
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
