' Maps the currently selected game or mod, held in frmMain.modType as a display label, to a fixed
' integer for each of several named settings. Every read-only property runs the same Select Case
' over that label, so each value is worked out from the shared selection on every read and nothing
' is cached. A property yields a listed number only when the label equals one of its seventeen
' case strings exactly. Any other label falls out of the Select Case, and the getter returns
' Integer's default of 0. The structure reads no fields of its own, so all instances give the same
' answers for the same selection.
Namespace TweakMB
Partial Public Class EFC

    Partial Public Structure _SimpleTriggers

        ''' <summary>
        ''' The values fall into five groups. Most labels give 184, and three WARBAND labels give
        ''' 776. Three others give 467, and the four WARBAND labels with versions 3.204 to 3.41 give
        ''' 213. Only "WF&amp;S:  Native 1.143  (default)" gives 166. For example, "WARBAND:  Native
        ''' 1.134" matches the second case and returns 184. None of the listed results is 0, so a 0
        ''' from this getter can only mean the label was not recognised.
        ''' </summary>
        Public ReadOnly Property FiefIncome() As Integer
            Get
                ' Matching is done label by label against the full string. The spacing must agree
                ' character for character, including the double space after the colon and before
                ' "(default)"; otherwise no case fires and the result is 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 184
                    Case "WARBAND:  Native 1.134"
                        Return 184
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 184
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 776
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 776
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 776
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 184
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 467
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 467
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 467
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 213
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 213
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 213
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 213
                    Case "WF&S:  Native 1.143  (default)"
                        Return 166
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 184
                    Case "M&B:  Native 1.011  (default)"
                        ' The last case; a label that matched nothing above reaches End Get
                        ' without a Return.
                        Return 184
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Most labels give 190, one WARBAND label gives 250 and two WARBAND labels give 280. The
        ''' two WF&amp;S labels disagree here: the 1.138 - 1.139 entry gives 190, while the 1.143
        ''' entry gives 179. No listed result is 0, so 0 again marks an unrecognised label.
        ''' </summary>
        Public ReadOnly Property BookRead() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 190
                    Case "WARBAND:  Native 1.134"
                        Return 190
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 190
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 190
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 190
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 190
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 250
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 190
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 280
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 280
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 190
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 190
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 190
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 190
                    Case "WF&S:  Native 1.143  (default)"
                        Return 179
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 190
                    Case "M&B:  Native 1.011  (default)"
                        Return 190
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Most labels give 78, and three WARBAND labels give 79. The four labels with versions
        ''' 3.204 to 3.41 give -1, which this getter returns as an ordinary value. A caller
        ''' comparing results therefore has to allow for a negative number as well as the 0 that an
        ''' unmatched label produces.
        ''' </summary>
        Public ReadOnly Property MillProsperity() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 78
                    Case "WARBAND:  Native 1.134"
                        Return 78
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 78
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 79
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 79
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 79
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 78
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 78
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 78
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 78
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' These four cases are the only negative results in this property, and
                        ' they are the same four labels that share 213 in FiefIncome.
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return -1
                    Case "WF&S:  Native 1.143  (default)"
                        Return 78
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 78
                    Case "M&B:  Native 1.011  (default)"
                        Return 78
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every WARBAND label gives 37, and so does "WF&amp;S:  Native 1.138 - 1.139". The two
        ''' labels marked "(default)" outside WARBAND, WF&amp;S Native 1.143 and M&amp;B Native
        ''' 1.011, both give 32. Those two also agree with each other in FarmerProsperity but differ
        ''' in TournamentFrequency, so they cannot be treated as one case across properties.
        ''' </summary>
        Public ReadOnly Property SchoolRelation() As Integer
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 37
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 37
                    Case "WF&S:  Native 1.143  (default)"
                        Return 32
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 37
                    Case "M&B:  Native 1.011  (default)"
                        Return 32
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Four distinct values appear: 244 for most labels, 257 for four WARBAND labels, 271 for
        ''' two WARBAND labels and 267 for the WF&amp;S 1.143 and M&amp;B labels. The three labels
        ''' that share 776 in FiefIncome split here, with the 1.332 entry at 257 and the 1.335 and
        ''' 1.36 entries at 271. This shows that labels grouped together in one property need not
        ''' stay grouped in another.
        ''' </summary>
        Public ReadOnly Property FarmerProsperity() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 244
                    Case "WARBAND:  Native 1.134"
                        Return 244
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 244
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 257
                    Case "WARBAND:  Brytenwalda 1.335"
                        ' Differs from the 1.332 entry two cases above, even though both return
                        ' 776 in FiefIncome and 79 in MillProsperity.
                        Return 271
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 271
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 244
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 257
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 257
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 257
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 244
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 244
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 244
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 244
                    Case "WF&S:  Native 1.143  (default)"
                        Return 267
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 244
                    Case "M&B:  Native 1.011  (default)"
                        Return 267
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Most labels give 364, and the three labels that give 79 in MillProsperity give 365. The
        ''' four labels that give -1 there give 460, and only "M&amp;B:  Native 1.011  (default)"
        ''' gives 332. For example, "WF&amp;S:  Native 1.143  (default)" returns 364 here, while it
        ''' returned 166, 179 and 267 in the properties above.
        ''' </summary>
        Public ReadOnly Property TournamentFrequency() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 364
                    Case "WARBAND:  Native 1.134"
                        Return 364
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 364
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 365
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 365
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 365
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 364
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 364
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 364
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 364
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 460
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 460
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 460
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 460
                    Case "WF&S:  Native 1.143  (default)"
                        Return 364
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 364
                    Case "M&B:  Native 1.011  (default)"
                        Return 332
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other properties, this one takes an argument. For sixteen of the seventeen
        ''' labels it returns that argument offset by 5: a modifier of 3 gives 8, and a modifier of
        ''' -5 gives 0. Because an unrecognised label also yields 0, a 0 result does not by itself
        ''' show whether the selection matched. The modifier is used only in the Return expressions
        ''' and is not checked against any range.
        ''' </summary>
        Public ReadOnly Property FactionColorSaveCompat(ByVal modifier As Integer) As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Integer addition is used, so a modifier above Integer.MaxValue - 5
                        ' overflows and raises OverflowException under VB's default checked
                        ' arithmetic. The same holds for every "5 + modifier" case below.
                        Return 5 + modifier
                    Case "WARBAND:  Native 1.134"
                        Return 5 + modifier
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5 + modifier
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5 + modifier
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 5 + modifier
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 5 + modifier
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5 + modifier
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5 + modifier
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5 + modifier
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5 + modifier
                    Case "M&B:  Native 1.011  (default)"
                        ' This is the only case whose result ignores the modifier: it returns -1
                        ' whatever value is passed.
                        Return -1
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
