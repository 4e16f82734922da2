' Each read-only property here turns the mod type currently selected on frmMain into one integer,
' by exact string match in a Select Case. The properties share no state of their own; every Get
' reads frmMain.modType afresh, so a caller sees the value for whatever type is selected at the
' moment of the call, not when the structure was created. In every property the listed Warband and
' WF&S types share one value, and "M&B:  Native 1.011  (default)" gets its own. When the mod type
' matches no listed string, Case Else does nothing and the Get ends without a Return, so Visual
' Basic hands back the Integer default, 0.
Namespace TweakMB
Partial Public Class EFC

    Partial Structure _Conversation

        ''' <summary>
        ''' Returns 45 for every listed Warband or WF&amp;S type and 44 for the M&amp;B Native 1.011
        ''' type. For example, with modType set to "WARBAND:  Diplomacy 3.3.2" the result is 45.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_generic_mission_completed_1() As Integer
            Get
                ' Matching is on the full display string, including the doubled spaces after the
                ' colon and before "(default)". A label with a single space at either point falls
                ' to Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 45
                    Case "WARBAND:  Native 1.134"
                        Return 45
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 45
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 45
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 45
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 45
                    Case "WF&S:  Native 1.143  (default)"
                        Return 45
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 45
                    ' This is the only branch that differs from the rest in this property, one
                    ' lower than the shared 45.
                    Case "M&B:  Native 1.011  (default)"
                        Return 44
                    ' Nothing runs here, so control leaves the Select and the Get ends without a
                    ' Return. The property then yields 0, a value that no listed case in this file
                    ' returns.
                    Case Else
                End Select
            End Get

        End Property

        ''' <summary>
        ''' Returns 31 for all listed Warband and WF&amp;S types and 30 for M&amp;B Native 1.011,
        ''' the same offset of one as the property above.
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
                    ' If modType is "M&B:  Native 1.011  (default)", the value is 30 rather than
                    ' 31.
                    Case "M&B:  Native 1.011  (default)"
                        Return 30
                    ' An unmatched type yields 0 here as well. That lies outside both 30 and 31,
                    ' so a caller can tell a fallback result from a listed one.
                    Case Else

                End Select

            End Get
        End Property

        ''' <summary>
        ''' Returns 32 for the Warband and WF&amp;S types and 39 for M&amp;B Native 1.011. The gap
        ''' is seven, not the one seen in the neighbouring properties, so the M&amp;B value cannot
        ''' be worked out from the shared one.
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 32
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 32
                    Case "WF&S:  Native 1.143  (default)"
                        Return 32
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 32
                    ' Here the M&B Native 1.011 value is higher than the shared one: 39 against
                    ' 32.
                    Case "M&B:  Native 1.011  (default)"
                        Return 39
                    ' The empty Case Else gives 0 for unlisted types, the same fallback as every
                    ' other property in this structure.
                    Case Else

                End Select

            End Get
        End Property

        ''' <summary>
        ''' Returns 61 for every listed Warband and WF&amp;S type and 60 for M&amp;B Native 1.011.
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 61
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 61
                    Case "WF&S:  Native 1.143  (default)"
                        Return 61
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 61
                    Case "M&B:  Native 1.011  (default)"
                        Return 60
                    ' With an unrecognised or empty modType string, the Get finishes with no
                    ' Return and yields 0.
                    Case Else
                End Select

            End Get

        End Property

        ''' <summary>
        ''' Returns 36 for the Warband and WF&amp;S types but -1 for M&amp;B Native 1.011. It pairs
        ''' with the next property, which gives -1 exactly where this one gives a real number and
        ''' the reverse.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_pretalk_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 36
                    Case "WARBAND:  Native 1.134"
                        Return 36
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 36
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 36
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 36
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 36
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 36
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 36
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 36
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 36
                    Case "WF&S:  Native 1.143  (default)"
                        Return 36
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 36
                    ' -1 is returned on purpose for this type. It is a different result from the 0
                    ' that an unlisted type produces through Case Else.
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                    ' An unmatched type gives 0 here, not -1, so callers that test for -1 will not
                    ' catch an unknown mod type.
                    Case Else
                End Select

            End Get

        End Property

        ''' <summary>
        ''' This mirrors the property above. Every listed Warband and WF&amp;S type gets -1, and
        ''' only M&amp;B Native 1.011 gets a number, 35. For any one listed type, exactly one of the
        ''' two properties returns a value other than -1.
        ''' </summary>
        Public ReadOnly Property dlga_lord_start_lord_pretalk_2() As Integer
            Get
                Select Case frmMain.modType
                    ' Every Warband and WF&S branch in this property returns -1.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return -1
                    Case "WARBAND:  Native 1.134"
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return -1
                    Case "WF&S:  Native 1.143  (default)"
                        Return -1
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return -1
                    ' The only listed case that returns a number other than -1 in this property.
                    ' Its value, 35, is one below the 36 the previous property gives the other
                    ' types.
                    Case "M&B:  Native 1.011  (default)"
                        Return 35
                    ' Unlisted types fall through to 0, unlike the -1 that the listed Warband and
                    ' WF&S types return.
                    Case Else
                End Select

            End Get

        End Property

        ''' <summary>
        ''' Returns 87 for all listed Warband and WF&amp;S types and 86 for M&amp;B Native 1.011. As
        ''' in most properties here, the M&amp;B value is one less than the shared one.
        ''' </summary>
        Public ReadOnly Property dlga_lord_tell_mission_follow_spy_accepted_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 87
                    Case "WARBAND:  Native 1.134"
                        Return 87
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 87
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 87
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 87
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 87
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 87
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 87
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 87
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 87
                    Case "WF&S:  Native 1.143  (default)"
                        Return 87
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 87
                    ' With modType set to "M&B:  Native 1.011  (default)", the Get returns 86.
                    Case "M&B:  Native 1.011  (default)"
                        Return 86
                    ' Nothing runs for unlisted types, so the property returns 0. A mod type added
                    ' to the program needs a Case in each property of this structure, or every one
                    ' of them yields 0 for it.
                    Case Else
                End Select

            End Get

        End Property

    End Structure
End Class
End Namespace
