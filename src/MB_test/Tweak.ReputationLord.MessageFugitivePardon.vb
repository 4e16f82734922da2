' Maps the game or mod label held in frmMain.modType to a fixed integer for each of ten named
' outcomes: delivering a message, killing a fugitive, asking for a pardon and capturing a lord.
' Each read-only property reads modType again on every access and caches nothing, so a change of
' selection shows up on the very next read. Every property tests the same thirteen labels in the
' same order. A label outside that set falls to an empty Case Else and yields 0. Values agree
' across all labels except in three fugitive properties, where the M&B Native 1.011 label returns
' 8 more.
Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _ReputationLord
        ''' <summary>
        ''' Returns 12 for every one of the thirteen recognised labels, so the selected mod only
        ''' matters here when it is unrecognised. Supporting a new mod means adding its label to
        ''' each property in this structure; any property that lacks the label returns 0 for it.
        ''' </summary>
        Public ReadOnly Property DeliverMessageRejectField() As Integer
            Get
                ' Select Case compares the whole string, so modType must equal a label exactly,
                ' including the two spaces after the colon and before the parenthesis; a label
                ' written with single spaces fails every Case.
                Select Case frmMain.modType
                    ' The cases are tested from top to bottom and the first match returns. Since
                    ' each label appears only once, the order does not change any result.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 12
                    Case "WARBAND:  Native 1.134"
                        Return 12
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 12
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 12
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 12
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 12
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 12
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 12
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 12
                    Case "M&B:  Native 1.011  (default)"
                        Return 12
                    ' Case Else holds no statement, so the Get ends without a Return and Visual
                    ' Basic returns the Integer default, 0. No listed label returns 0 in any
                    ' property here, so a 0 from this structure always means that modType matched
                    ' none of the cases.
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 30 for all thirteen labels. Like every property here, it goes through the same
        ''' label list and falls back to 0 on an unknown one.
        ''' </summary>
        Public ReadOnly Property DeliverMessageFriendSuccessField() As Integer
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
                        Return 30
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 26 for all thirteen labels, including the WF&amp;S and M&amp;B labels, which
        ''' differ from the WARBAND ones in other properties.
        ''' </summary>
        Public ReadOnly Property DeliverMessageEnemySuccessField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 26
                    Case "WARBAND:  Native 1.134"
                        Return 26
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 26
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 26
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 26
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 26
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 26
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 26
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 26
                    Case "M&B:  Native 1.011  (default)"
                        Return 26
                    ' Same empty fallback as in DeliverMessageRejectField: an unrecognised modType
                    ' gives 0 here.
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 17 for every label, M&amp;B included. KillFugitiveFailedField also gives 17 for
        ''' twelve labels but 25 for M&amp;B, so the two values cannot be treated as
        ''' interchangeable.
        ''' </summary>
        Public ReadOnly Property KillFugitiveAcceptField() As Integer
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
                        Return 17
                    Case Else

                End Select
            End Get

        End Property

        ''' <summary>
        ''' Returns 22 for the twelve WARBAND and WF&amp;S labels and 30 for the M&amp;B Native
        ''' 1.011 label. This is the first property whose value depends on which recognised mod is
        ''' selected.
        ''' </summary>
        Public ReadOnly Property KillFugitiveSuccessRewardField() As Integer
            Get
                Select Case frmMain.modType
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 22
                    ' Worked case: with modType set to "M&B:  Native 1.011  (default)", the twelve
                    ' Cases above fail and this one returns 30, which is 8 above the 22 the other
                    ' labels get. The same +8 offset for this label appears in the next two
                    ' properties.
                    Case "M&B:  Native 1.011  (default)"
                        Return 30
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 21 for twelve labels and 29 for M&amp;B. For every recognised label the result
        ''' is exactly one below KillFugitiveSuccessRewardField's (22 and 21, or 30 and 29).
        ''' </summary>
        Public ReadOnly Property KillFugitiveSuccessNoRewardField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 21
                    Case "WARBAND:  Native 1.134"
                        Return 21
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 21
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 21
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 21
                    ' The M&B label returns 29, which is 21 + 8, the same offset as the reward
                    ' variant above.
                    Case "M&B:  Native 1.011  (default)"
                        Return 29
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 17 for twelve labels and 25 for M&amp;B. It is the last of the three properties
        ''' where the M&amp;B label gets a higher value.
        ''' </summary>
        Public ReadOnly Property KillFugitiveFailedField() As Integer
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
                    ' 25 is 17 + 8. Across the three fugitive outcome properties, the M&B label is
                    ' always shifted by the same amount.
                    Case "M&B:  Native 1.011  (default)"
                        Return 25
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 49 for every recognised label. This is the largest value in this structure.
        ''' </summary>
        Public ReadOnly Property AskForPardonAcceptField() As Integer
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
                    Case "M&B:  Native 1.011  (default)"
                        Return 49
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 16 for every recognised label, with no difference between the WARBAND, WF&amp;S
        ''' and M&amp;B labels.
        ''' </summary>
        Public ReadOnly Property AskForPardonRejectField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 16
                    Case "WARBAND:  Native 1.134"
                        Return 16
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 16
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 16
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 16
                    Case "M&B:  Native 1.011  (default)"
                        Return 16
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 37 for every recognised label. Like the other nine properties, it gives 0 when
        ''' modType matches none of them.
        ''' </summary>
        Public ReadOnly Property CaptureLordAcceptField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 37
                    Case "WARBAND:  Native 1.134"
                        Return 37
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 37
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 37
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 37
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 37
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 37
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 37
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 37
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 37
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 37
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 37
                    Case "M&B:  Native 1.011  (default)"
                        Return 37
                    ' As in each property above, this empty branch leaves the Get without a
                    ' Return, so unrecognised labels read as 0.
                    Case Else

                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
