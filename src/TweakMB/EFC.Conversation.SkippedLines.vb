' Looks up a numeric line id for each named conversation line, chosen by which game or mod label
' is currently selected. Each read-only property reads frmMain.modType at the moment it is called
' and compares it against a fixed list of mod label strings. It then returns the number written
' for that label. Nothing is cached, so the same property can give a different value after the
' selection changes. The properties share no state with one another; their only common input is
' that label, and a label that is not listed falls through to a default branch that yields zero.
Imports System.ComponentModel

Namespace TweakMB
Partial Public Class EFC

#Region " Structs "

    'Associate variables to specific line Ids



    Partial Public Structure _Conversation

        ' Skipped Lines
#Region "Skipped Lines"
        ''' <summary>
        ''' For every Warband and WF&amp;S label the id is 47; only the M&amp;B 1.011 label differs,
        ''' returning -1. Example: with modType set to "WARBAND:  Diplomacy 3.3.2" the getter
        ''' returns 47, while "M&amp;B:  Native 1.011  (default)" gives -1.
        ''' </summary>
        Public ReadOnly Property dlga_intrigue_quest_state_complaint_failed_intrigue_quest_state_deflect_blame() As Integer
            Get
                ' Each Case compares against the whole label string, so the selected label must
                ' match one of these literals exactly, including the double space after the colon
                ' and the double space before "(default)"; a label written with single spaces
                ' would not match any listed case and would reach Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 47
                    Case "WARBAND:  Native 1.134" : Return 47
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 47
                    Case "WARBAND:  Brytenwalda 1.332" : Return 47
                    Case "WARBAND:  Brytenwalda 1.335" : Return 47
                    Case "WARBAND:  Brytenwalda 1.36" : Return 47
                    Case "WARBAND:  Custom Commander 1.326" : Return 47
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 47
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 47
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 47
                    Case "WF&S:  Native 1.143  (default)" : Return 47
                    Case "WF&S:  Native 1.138 - 1.139" : Return 47
                    ' The -1 here differs from the 0 that Case Else produces, so a caller can tell
                    ' this listed label apart from a label that is not in the list at all.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    ' Returning Nothing from an Integer property gives 0, so an unlisted or empty
                    ' mod label yields 0 rather than -1; callers get no error, only the value 0.
                    Case Else : Return Nothing
                End Select
            End Get
        End Property
#End Region

        ''' <summary>
        ''' Same pattern as the property above, with 23 for all Warband and WF&amp;S labels and -1
        ''' for the M&amp;B 1.011 label.
        ''' </summary>
        Public ReadOnly Property dlga_lady_captive_confirm_close_window_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    Case "WARBAND:  Brytenwalda 1.335" : Return 23
                    Case "WARBAND:  Brytenwalda 1.36" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 23
                    Case "WF&S:  Native 1.143  (default)" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139" : Return 23
                    ' -1 again sets the M&B 1.011 label apart from an unlisted label, which
                    ' returns 0 through Case Else.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else : Return Nothing
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 17 for all Warband and WF&amp;S labels and -1 for M&amp;B 1.011; an unlisted
        ''' label gives 0.
        ''' </summary>
        Public ReadOnly Property dlga_lady_duel_lost_flaunt_conventions_close_window() As Integer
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
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else : Return Nothing
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Unlike the properties above, the M&amp;B 1.011 label gets a real id here, 15, which is
        ''' one below the 16 returned for every Warband and WF&amp;S label.
        ''' </summary>
        Public ReadOnly Property dlga_lady_qst_duel_for_lady_succeeded_1_lady_qst_duel_for_lady_succeeded_2_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16
                    ' Example: with modType equal to "M&B:  Native 1.011  (default)" this getter
                    ' returns 15, while "WARBAND:  Native 1.134" returns 16.
                    Case "M&B:  Native 1.011  (default)" : Return 15
                    Case Else : Return Nothing
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Case by case, this property returns the same values as the property just above it, so
        ''' for any selected label the two names resolve to the same id: 16, 15 for M&amp;B 1.011,
        ''' or 0 when the label is unlisted.
        ''' </summary>
        Public ReadOnly Property dlga_lady_qst_duel_for_lady_succeeded_1_lady_qst_duel_for_lady_succeeded_2_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 15
                    Case Else : Return Nothing
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 40 for all Warband and WF&amp;S labels and 39 for M&amp;B 1.011, again one lower
        ''' for that label, as in the two duel properties above.
        ''' </summary>
        Public ReadOnly Property dlga_sacrificed_messenger_cancel_2_sacrificed_messenger_cancel_3() As Integer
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
                    ' Example: "M&B:  Native 1.011  (default)" returns 39 here, while any listed
                    ' Warband label returns 40.
                    Case "M&B:  Native 1.011  (default)" : Return 39
                    Case Else : Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' In this property the WF&amp;S labels do not share the Warband id. Every Warband label
        ''' returns 29, both WF&amp;S labels return 41, and M&amp;B 1.011 returns 40. Code that
        ''' reads this id must therefore use the exact selected label and cannot treat WF&amp;S as
        ''' having the same values as Warband.
        ''' </summary>
        Public ReadOnly Property dlga_lord_mercenary_service_verify_2_lord_mercenary_service_accept_3() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 29
                    Case "WARBAND:  Native 1.134" : Return 29
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 29
                    Case "WARBAND:  Brytenwalda 1.332" : Return 29
                    Case "WARBAND:  Brytenwalda 1.335" : Return 29
                    Case "WARBAND:  Brytenwalda 1.36" : Return 29
                    Case "WARBAND:  Custom Commander 1.326" : Return 29
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 29
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 29
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 29
                    ' Example: "WF&S:  Native 1.138 - 1.139" returns 41, while "WARBAND:  Native
                    ' 1.134" returns 29, a difference of 12 between the two families for this same
                    ' line.
                    Case "WF&S:  Native 1.143  (default)" : Return 41
                    Case "WF&S:  Native 1.138 - 1.139" : Return 41
                    ' The M&B 1.011 id, 40, lies between the Warband value 29 and the WF&S value
                    ' 41, so it cannot be derived from either family by a fixed offset.
                    Case "M&B:  Native 1.011  (default)" : Return 40
                    ' As in every other property in this structure, an unlisted label returns 0
                    ' through Nothing, which is a value none of the listed labels return.
                    Case Else : Return Nothing
                End Select
            End Get
        End Property

    End Structure
#End Region

End Class
End Namespace
