' Maps the game or mod label currently held in frmMain.modType to a fixed integer for each of
' several dialog entries, so a caller can ask for a value by entry name without branching on the
' selected variant itself. Each property reads modType again on every access, so a change of
' selection shows up on the next read; the structure keeps no state of its own. A label that none
' of the cases match makes the getter finish without a Return, and Visual Basic then yields
' Integer's default of 0. In each property the last listed label gets one less than the value
' shared by most other labels.
Namespace TweakMB
Partial Public Class EFC
    Partial Structure _Conversation

#Region "Line Ranges"

        ''' <summary>
        ''' Returns 22 for every listed label except the last, which gets 21. The cases are compared
        ''' as strings against modType, so a label differing even in its doubled spaces or bracketed
        ''' suffix falls through to the implicit 0.
        ''' </summary>
        Public ReadOnly Property dlga_lord_tell_mission_collect_debt_accepted_close_window As Integer
            Get
                ' Read anew each time the property is accessed, so callers always see the value
                ' for the current selection rather than one captured earlier.
                Select Case frmMain.modType
                    ' Every label in this chain also appears, in the same order and spelling, in
                    ' each of the other properties. A new variant has to be added to all of them,
                    ' or the properties it is missing from will silently return 0 for it.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 22
                    Case "WARBAND:  Native 1.134"
                        Return 22
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 22
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 22
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 22
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 22
                    Case "WF&S:  Native 1.143  (default)"
                        Return 22
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 22
                    ' The final case gets 21, one below the 22 the other labels share. The same
                    ' one-step offset repeats in every property of this structure.
                    Case "M&B:  Native 1.011  (default)"
                        Return 21
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Unlike the property above, this one does not give every label the same value. Most
        ''' labels get 24, the last gets 23, and two labels share a different value.
        ''' </summary>
        Public ReadOnly Property dlga_lord_collect_debt_pay_lord_pretalk As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 24
                    Case "WARBAND:  Native 1.134"
                        Return 24
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 24
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 24
                    ' This label and the next return 28 instead of 24. The label just before them,
                    ' which shares a prefix with them, still returns 24. Matching is on the whole
                    ' string, so prefixes play no part in choosing the value.
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 28
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 28
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 24
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 24
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 24
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 24
                    Case "WF&S:  Native 1.143  (default)"
                        Return 24
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 24
                    ' The one-below pattern holds here against the common 24 (23), not against the
                    ' 28 of the two exceptions above.
                    Case "M&B:  Native 1.011  (default)"
                        Return 23
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Most labels map to 49 and the last maps to 48. Three consecutive labels instead return
        ''' 53, so this property and the one above are where per-label differences must be kept when
        ''' editing.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_close_window_1 As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 49
                    Case "WARBAND:  Native 1.134"
                        Return 49
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 49
                    ' This is the first of three labels returning 53. In the property above, this
                    ' same label returned the common value, so the set of exceptions differs from
                    ' one property to the next.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 53
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 53
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 53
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 49
                    Case "WF&S:  Native 1.143  (default)"
                        Return 49
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 49
                    Case "M&B:  Native 1.011  (default)"
                        Return 48
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every label returns 29 except the last, which returns 28. Like most properties here, it
        ''' shows no per-label exceptions.
        ''' </summary>
        Public ReadOnly Property dlga_lord_kill_local_merchant_let_go_2_lord_pretalk As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 29
                    Case "WARBAND:  Native 1.134"
                        Return 29
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 29
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 29
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 29
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 29
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 29
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 29
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 29
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 29
                    Case "WF&S:  Native 1.143  (default)"
                        Return 29
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 29
                    Case "M&B:  Native 1.011  (default)"
                        Return 28
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every label returns 27 except the last, which returns 26. An unlisted label yields 0,
        ''' which a caller cannot tell apart from a real value unless it checks modType itself.
        ''' </summary>
        Public ReadOnly Property dlga_lord_mission_deliver_message_rejected_rudely_3_close_window As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 27
                    Case "WARBAND:  Native 1.134"
                        Return 27
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 27
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 27
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 27
                    Case "WF&S:  Native 1.143  (default)"
                        Return 27
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 27
                    Case "M&B:  Native 1.011  (default)"
                        Return 26
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every label returns 31 except the last, which returns 30.
        ''' </summary>
        Public ReadOnly Property dlga_lord_message_delivered_lord_pretalk As Integer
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 31
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 31
                    Case "WF&S:  Native 1.143  (default)"
                        Return 31
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 31
                    Case "M&B:  Native 1.011  (default)"
                        Return 30
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This property yields exactly the same numbers as the one above for every label: 31, or
        ''' 30 for the last. They are still separate Select blocks, so changing one does not change
        ''' the other.
        ''' </summary>
        Public ReadOnly Property dlga_lord_message_delivered_enemy_close_window As Integer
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 31
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 31
                    Case "WF&S:  Native 1.143  (default)"
                        Return 31
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 31
                    ' The last case again sits one below the shared value. Because no Case Else
                    ' follows, any modType outside these labels reaches End Get and returns 0.
                    Case "M&B:  Native 1.011  (default)"
                        Return 30
                End Select
            End Get
        End Property

#End Region

    End Structure

End Class
End Namespace
