' Supplies per-mod constants for the deserter, manhunter and player-kingdom color tweaks. Each
' read-only property reads frmMain.modType on every call and picks its value by matching that
' string against a fixed list of mod labels. The integer properties hold only numbers, and the ID
' properties hold strings. Nothing is cached in the structure, so changing frmMain.modType changes
' every property's result at once. The only shared inputs are that global mod-type string and
' frmMain.dummyString, which is the fallback for the two string properties. The mod type has to be
' set before any of these are read.
Namespace TweakMB
Partial Public Class Tweak


    Partial Public Structure _FactionColors

#Region "Field Properties"


        ''' <summary>
        ''' Every listed mod type yields 5. A label that is not listed matches no case, so the
        ''' getter ends without a Return and the property yields Integer's default of 0. In practice
        ''' the result only tells whether the mod type is known.
        ''' </summary>
        Public ReadOnly Property DesertersColorField As Integer
            Get
                Select Case frmMain.modType
                    ' The labels, spacing included (two spaces after the colon and two before
                    ' "(default)"), must match the text frmMain.modType holds, or the case is
                    ' skipped and the default applies.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Most mod types return one shared ID string, one returns its own string, and seven return
        ''' an empty string. Unlike the integer properties, an unlisted mod type reaches Case Else
        ''' here.
        ''' </summary>
        Public ReadOnly Property DesertersID As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567642"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567642"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567642"
                    ' This label and the next two return an empty string in place of the shared
                    ' ID.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return ""
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return ""

                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567642"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567642"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567642"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567642"

                    ' All four labels in this group also return an empty string.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return ""
                    Case "WF&S:  Native 1.143  (default)"
                        Return "432345564227567642"
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return "432345564227567642"
                    ' This label gets its own ID string, which differs from the shared one in its
                    ' last digit. Merging it into the shared cases would change its result.
                    Case "M&B:  Native 1.011  (default)"
                        Return "432345564227567640"
                    ' Reached only for a mod type not listed above. The fallback text comes from
                    ' frmMain.dummyString, so its value is set outside this structure.
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same table as DesertersColorField: 5 for each listed mod type and 0 for any other,
        ''' because there is no Case Else.
        ''' </summary>
        Public ReadOnly Property ManhuntersColorField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed mod type returns the Integer -1, which the String return type converts to
        ''' the text "-1". An unlisted mod type gets frmMain.dummyString instead, so a caller
        ''' comparing against "-1" sees a difference only for unlisted types.
        ''' </summary>
        Public ReadOnly Property ManhuntersID As String
            Get
                Select Case frmMain.modType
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
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 79 for every label except the last. With no Case Else, an unlisted mod type
        ''' gives 0.
        ''' </summary>
        Public ReadOnly Property PlayerKingdomColor_ConversationField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 79
                    Case "WARBAND:  Native 1.134"
                        Return 79
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 79
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 79
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 79
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 79
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 79
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 79
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 79
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 79
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 79
                    Case "WF&S:  Native 1.143  (default)"
                        Return 79
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 79
                    ' Only this label maps to a different value: 85 instead of 79, an offset of
                    ' +6.
                    Case "M&B:  Native 1.011  (default)"
                        Return 85
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same shape as the property above, with 117 as the common value. An unlisted mod type
        ''' again yields 0.
        ''' </summary>
        Public ReadOnly Property PlayerKingdomColor_Conversation2Field As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 117
                    Case "WARBAND:  Native 1.134"
                        Return 117
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 117
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 117
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 117
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 117
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 117
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 117
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 117
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 117
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 117
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 117
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 117
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 117
                    Case "WF&S:  Native 1.143  (default)"
                        Return 117
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 117
                    ' This label again differs, giving 103. That is 14 below the shared 117, while
                    ' its counterpart above is 6 higher than 79, so neither offset can be worked
                    ' out from the other and each must be kept as listed.
                    Case "M&B:  Native 1.011  (default)"
                        Return 103
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Unlike the other integer properties, the listed labels split between 96 and 102. The
        ''' first label and the last both return 96, and an unlisted mod type gives 0.
        ''' </summary>
        Public ReadOnly Property PlayerKingdomColor_ScriptsField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 96
                    Case "WARBAND:  Native 1.134"
                        Return 96
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 96
                    ' This label and the next two use 102, not the 96 of the three labels above.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 102
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 102
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 102


                    ' This label returns 96 while the three that follow return 102. The group
                    ' therefore cannot be collapsed into one case.
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 96
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 102
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 102
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 102

                    ' The four labels in this group and the three after them all return 96 again.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 96
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 96
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 96
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 96

                    Case "WF&S:  Native 1.143  (default)"
                        Return 96
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 96
                    Case "M&B:  Native 1.011  (default)"
                        Return 96
                End Select
            End Get
        End Property

#End Region 'Field Properties

    End Structure

End Class
End Namespace
