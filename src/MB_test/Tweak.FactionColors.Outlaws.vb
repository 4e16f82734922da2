' Per-mod lookup tables: each read-only property of _FactionColors switches on frmMain.modType and
' returns a hard-coded value for that mod entry, either an ID string or an integer field index.
' The structure holds no state of its own, and each getter re-reads frmMain.modType on every
' access, so results follow whatever that value currently is and the only call-order requirement
' is that it be set first. String properties fall back to frmMain.dummyString for unlisted mod
' types. Integer properties have an empty Case Else, so they end without a Return and yield 0, the
' Integer default.
Namespace MB_test
Partial Public Class Tweak

    Partial Structure _FactionColors

        ''' <summary>
        ''' Returns one shared ID string for nine of the thirteen listed entries and an empty string
        ''' for the other four.
        ''' </summary>
        Public ReadOnly Property OutlawsID() As String
            Get
                ' Each Case label is a full literal, including the doubled spaces and
                ' parenthesised suffixes, so modType must carry exactly that text to hit a table
                ' row; any other text reaches Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567618"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567618"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567618"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567618"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567618"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567618"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567618"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "432345564227567618"
                    Case "M&B:  Native 1.011  (default)"
                        Return "432345564227567618"
                    ' An unlisted modType gets frmMain.dummyString, the same fallback the other
                    ' string properties here use.
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Most entries return "432345564227567643" and four return an empty string. One entry
        ''' returns -1, and the final listed entry has its own value, "432345564227567641".
        ''' </summary>
        Public ReadOnly Property MountainBanditsID() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567643"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567643"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567643"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        ' The property is typed String, so the integer -1 is converted on return
                        ' and callers receive the text "-1". They get neither an empty string nor
                        ' frmMain.dummyString here.
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567643"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567643"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567643"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "432345564227567643"
                    Case "M&B:  Native 1.011  (default)"
                        Return "432345564227567641"
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Mirrors MountainBanditsID with "432345564227567644" as the common value, the same four
        ''' empty entries and the same -1 entry. The final entry returns "432345564227567642", which
        ''' is also the common DesertersID value for the other entries, so IDs must be read per
        ''' modType and not assumed unique across properties.
        ''' </summary>
        Public ReadOnly Property ForestBanditsID() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567644"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567644"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567644"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        ' As in MountainBanditsID, the -1 reaches callers as the string "-1".
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567644"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567644"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567644"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "432345564227567644"
                    Case "M&B:  Native 1.011  (default)"
                        ' This value differs from the common ForestBanditsID value, so a change to
                        ' the shared value must not be copied to this row blindly.
                        Return "432345564227567642"
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed entry returns 5. Adding a mod type means adding a Case here too, or it
        ''' silently gets 0 from the empty Case Else.
        ''' </summary>
        Public ReadOnly Property DesertersColorField() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                    ' No Return follows, so the getter runs off the end and yields 0 for an
                    ' unrecognised modType instead of a fallback like the string properties use.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Common value "432345564227567642", empty string for the same four entries as OutlawsID,
        ''' and "432345564227567640" for the final listed entry. For example, if modType is the
        ''' final label, callers get "...640", while the first label gives "...642".
        ''' </summary>
        Public ReadOnly Property DesertersID() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567642"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567642"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567642"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567642"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567642"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567642"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567642"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "432345564227567642"
                    Case "M&B:  Native 1.011  (default)"
                        ' The final listed entry takes a separate value here, as it does in
                        ' MountainBanditsID and ForestBanditsID.
                        Return "432345564227567640"
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Identical table to DesertersColorField: 5 for all thirteen listed entries and 0 for
        ''' anything else. The two are separate properties, so changing one does not change the
        ''' other.
        ''' </summary>
        Public ReadOnly Property ManhuntersColorField() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                    ' Empty branch, so an unlisted modType falls through to the Integer default of
                    ' 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed entry returns the integer -1, which the String return type turns into "-1".
        ''' Only an unlisted modType produces something else, frmMain.dummyString, so the mod type
        ''' cannot be told apart from this property unless it is unlisted.
        ''' </summary>
        Public ReadOnly Property ManhuntersID() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Implicit Integer-to-String conversion on return; the caller sees "-1".
                        Return -1
                    Case "WARBAND:  Native 1.134"
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Returns 79 for twelve entries and 85 for the final listed entry. For example, with
        ''' modType set to the final label the getter returns 85. With a label not in the list it
        ''' returns 0.
        ''' </summary>
        Public ReadOnly Property PlayerKingdomColor_ConversationField() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 79
                    Case "M&B:  Native 1.011  (default)"
                        ' Only this entry differs from 79, consistent with the final entry having
                        ' its own values in the ID properties above.
                        Return 85
                    ' No Return here, so the result for an unrecognised modType is 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as PlayerKingdomColor_ConversationField, with 117 for twelve entries and
        ''' 103 for the final listed entry. The two conversation fields are looked up independently,
        ''' so each needs its own Case when a mod type is added.
        ''' </summary>
        Public ReadOnly Property PlayerKingdomColor_Conversation2Field() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 117
                    Case "M&B:  Native 1.011  (default)"
                        ' The final entry's value here (103) is lower than the common 117, while
                        ' in the sibling property the final entry's value (85) is higher than 79,
                        ' so the two cannot be derived from each other by a fixed offset.
                        Return 103
                    ' Empty branch; an unlisted modType falls through to 0.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
