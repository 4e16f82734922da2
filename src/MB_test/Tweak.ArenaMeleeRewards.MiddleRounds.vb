' Supplies the nested _ArenaMeleeRewards structure with ten read-only integer properties whose
' value depends only on the string currently held in frmMain.modType. Each getter runs a Select
' Case that compares that string against the same thirteen literal labels and returns one fixed
' number. Within a property every listed label gives the same result, so the labels matter only in
' whether they match at all. Any other string falls to Case Else and yields 0, so a 0 from any
' getter here means the current label was not matched. Nothing is cached or stored: each read
' checks frmMain.modType again, so the result follows whatever value it holds at that moment, and
' the properties may be read in any order.
Namespace MB_test
Partial Public Class Tweak

    Partial Structure _ArenaMeleeRewards

#Region "Fields"

        ''' <summary>
        ''' Returns &amp;HC (12) for each of the thirteen labels. For example, with modType equal to
        ''' the first label, the first Case matches and 12 is returned at once. Select Case stops at
        ''' the first match, but since every Case here returns the same number, reordering the Case
        ''' lines would not change any result.
        ''' </summary>
        Public ReadOnly Property Round2ToDefeatField() As Integer
            Get
                ' The comparison is exact string equality under the project's Option Compare
                ' setting. The labels contain doubled spaces after the colon and before the
                ' opening parenthesis, so a label written with single spaces does not match any
                ' Case, and the getter returns 0 instead of 12.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return &HC
                    Case "WARBAND:  Native 1.134"
                        Return &HC
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return &HC
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return &HC
                    Case "WARBAND:  Custom Commander 1.326"
                        Return &HC
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return &HC
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return &HC
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return &HC
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return &HC
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return &HC
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &HC
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &HC
                    Case "M&B:  Native 1.011  (default)"
                        Return &HC
                    ' A label has to appear as a Case in every one of the ten properties in this
                    ' file. If it is left out of one, that property alone returns 0 for it while
                    ' the other nine still return their numbers, so adding a label means editing
                    ' all ten Select blocks.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns &amp;H10 (16) for every listed label, which is 4 more than the 12 from
        ''' Round2ToDefeatField. The two properties are independent Select blocks, so changing a
        ''' number in one does not change the other.
        ''' </summary>
        Public ReadOnly Property Round2ToDefeatIntroField() As Integer
            Get
                ' Uses the same thirteen labels in the same order as the block above. The strings
                ' are not shared through a constant, so a spelling change must be copied into
                ' every block in this file to keep the properties in step.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return &H10
                    Case "WARBAND:  Native 1.134"
                        Return &H10
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return &H10
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return &H10
                    Case "WARBAND:  Custom Commander 1.326"
                        Return &H10
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return &H10
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return &H10
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return &H10
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H10
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H10
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H10
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H10
                    Case "M&B:  Native 1.011  (default)"
                        Return &H10
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns the same 16 as Round2ToDefeatIntroField for every listed label and 0 otherwise.
        ''' Because the values live in separate Select blocks, the two properties can only differ
        ''' for a label if one block is edited and the other is not.
        ''' </summary>
        Public ReadOnly Property Round2ToDefeatIntro2Field() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return &H10
                    Case "WARBAND:  Native 1.134"
                        Return &H10
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return &H10
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return &H10
                    Case "WARBAND:  Custom Commander 1.326"
                        Return &H10
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return &H10
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return &H10
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return &H10
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H10
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H10
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H10
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H10
                    Case "M&B:  Native 1.011  (default)"
                        Return &H10
                    Case Else
                        Return 0
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Returns &amp;H1C (28) for each listed label. That is the largest value in this file, and
        ''' Round3RewardDisplayIntroField and Round3RewardDisplayIntro2Field return it too.
        ''' </summary>
        Public ReadOnly Property Round3RewardField() As Integer
            Get
                ' As in every getter here, an unmatched string skips all thirteen Cases and
                ' reaches Case Else. Lookup cost therefore grows with the number of labels, since
                ' each read compares strings one by one until a match is found or the list runs
                ' out.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return &H1C
                    Case "WARBAND:  Native 1.134"
                        Return &H1C
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return &H1C
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return &H1C
                    Case "WARBAND:  Custom Commander 1.326"
                        Return &H1C
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return &H1C
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return &H1C
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return &H1C
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H1C
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H1C
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H1C
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H1C
                    Case "M&B:  Native 1.011  (default)"
                        Return &H1C
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns &amp;H14 (20) for each listed label, which is 8 less than the 28 of
        ''' Round3RewardField. No other property in this file returns 20.
        ''' </summary>
        Public ReadOnly Property Round3RewardDisplayAfterWinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return &H14
                    Case "WARBAND:  Native 1.134"
                        Return &H14
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return &H14
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return &H14
                    Case "WARBAND:  Custom Commander 1.326"
                        Return &H14
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return &H14
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return &H14
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return &H14
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H14
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H14
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H14
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H14
                    Case "M&B:  Native 1.011  (default)"
                        Return &H14
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns &amp;H1C (28) for every listed label, the same number as Round3RewardField, and
        ''' 0 for any label that is not listed.
        ''' </summary>
        Public ReadOnly Property Round3RewardDisplayIntroField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return &H1C
                    Case "WARBAND:  Native 1.134"
                        Return &H1C
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return &H1C
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return &H1C
                    Case "WARBAND:  Custom Commander 1.326"
                        Return &H1C
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return &H1C
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return &H1C
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return &H1C
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H1C
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H1C
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H1C
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H1C
                    Case "M&B:  Native 1.011  (default)"
                        Return &H1C
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Gives the same 28 as Round3RewardDisplayIntroField label for label. An unlisted label
        ''' gives 0 here and from that property alike, so code reading both sees the two agree in
        ''' every case the shown code allows.
        ''' </summary>
        Public ReadOnly Property Round3RewardDisplayIntro2Field() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return &H1C
                    Case "WARBAND:  Native 1.134"
                        Return &H1C
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return &H1C
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return &H1C
                    Case "WARBAND:  Custom Commander 1.326"
                        Return &H1C
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return &H1C
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return &H1C
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return &H1C
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H1C
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H1C
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H1C
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H1C
                    Case "M&B:  Native 1.011  (default)"
                        Return &H1C
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns &amp;HC (12), matching Round2ToDefeatField for every label. For any listed label
        ''' the two properties give 12, and for an unlisted label both give 0.
        ''' </summary>
        Public ReadOnly Property Round3ToDefeatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return &HC
                    Case "WARBAND:  Native 1.134"
                        Return &HC
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return &HC
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return &HC
                    Case "WARBAND:  Custom Commander 1.326"
                        Return &HC
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return &HC
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return &HC
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return &HC
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return &HC
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return &HC
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &HC
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &HC
                    Case "M&B:  Native 1.011  (default)"
                        Return &HC
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns &amp;H18 (24) for each listed label, which is 8 above the 16 of
        ''' Round2ToDefeatIntroField. Round3ToDefeatIntro2Field below returns the same 24.
        ''' </summary>
        Public ReadOnly Property Round3ToDefeatIntroField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return &H18
                    Case "WARBAND:  Native 1.134"
                        Return &H18
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return &H18
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return &H18
                    Case "WARBAND:  Custom Commander 1.326"
                        Return &H18
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return &H18
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return &H18
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return &H18
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H18
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H18
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H18
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H18
                    Case "M&B:  Native 1.011  (default)"
                        Return &H18
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Last of the ten properties; it returns 24 for every listed label. In declaration order,
        ''' a listed label gives 12, 16, 16, 28, 20, 28, 28, 12, 24, 24 across the ten properties,
        ''' and an unlisted label gives 0 from all ten.
        ''' </summary>
        Public ReadOnly Property Round3ToDefeatIntro2Field() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return &H18
                    Case "WARBAND:  Native 1.134"
                        Return &H18
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return &H18
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return &H18
                    Case "WARBAND:  Custom Commander 1.326"
                        Return &H18
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return &H18
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return &H18
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return &H18
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return &H18
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return &H18
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return &H18
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return &H18
                    Case "M&B:  Native 1.011  (default)"
                        Return &H18
                    Case Else
                        ' The fallback 0 is also what an Integer defaults to, so a caller cannot
                        ' tell this branch apart from a stored zero. Any check for an unsupported
                        ' label has to compare against 0.
                        Return 0
                End Select
            End Get
        End Property

#End Region

    End Structure

End Class
End Namespace
