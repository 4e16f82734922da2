' Maps the currently selected game or mod label to a fixed integer for each of several settings,
' grouped under kingdom fief awarding and tournament frequency. Every read-only property reads
' frmMain.modType at the moment it is called and runs a Select Case over literal labels, so no
' result is stored and each value follows whatever label is current. No property depends on
' another, so they can be read in any order. A label that matches no Case reaches a trailing
' Return 0, and the M&B Native label gets -1 from three of the kingdom properties, so callers see
' a positive value, -1 or 0.
Namespace TweakMB
Partial Public Class Tweak

#Region "Strucs etc."

#Region "Kingdoms"

    Partial Public Structure _HowFiefsAreAwarded
        ''' <summary>
        ''' Returns 638 for every WARBAND and WF&amp;S label listed, -1 for the M&amp;B Native 1.011
        ''' label and 0 for any other value of frmMain.modType; because nothing is cached, two reads
        ''' can differ if the selection changes between them.
        ''' </summary>
        Public ReadOnly Property Step3MinimumRelationshipField2 As Integer
            Get
                ' A label must match a Case as a whole string, including the double space after
                ' the colon and before the parenthesis; a label spelled differently, such as with
                ' a single space after the colon, matches nothing and gets the default 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 638
                    Case "WARBAND:  Native 1.134"
                        Return 638
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 638
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 638
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 638
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 638
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 638
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 638
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 638
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 638
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 638
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 638
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 638
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 638
                    ' The WF&S labels take the same value as the WARBAND labels in every property
                    ' shown, so only the M&B label and unlisted labels stand apart.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 638
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 638
                    Case "M&B:  Native 1.011  (default)"
                        ' This is the only negative result, so a test for a value above zero
                        ' treats this label and unlisted labels alike, while a test for -1 singles
                        ' it out.
                        Return -1
                End Select
                ' Reached only when no Case matched, which includes an empty or unset modType,
                ' since no listed label is empty.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Same shape as Step3MinimumRelationshipField2, with a different number: 833 for each
        ''' listed WARBAND and WF&amp;S label, -1 for M&amp;B Native 1.011 and 0 for anything else.
        ''' </summary>
        Public ReadOnly Property Step4ControversyField2 As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 833
                    Case "WARBAND:  Native 1.134"
                        Return 833
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 833
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 833
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 833
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 833
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 833
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 833
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 833
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 833
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 833
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 833
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 833
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 833
                    Case "WF&S:  Native 1.143  (default)"
                        Return 833
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 833
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Returns 828 for each listed WARBAND and WF&amp;S label, -1 for M&amp;B Native 1.011 and
        ''' 0 otherwise, following the same pattern as the two properties above.
        ''' </summary>
        Public ReadOnly Property Step4MinimumRelationshipField2 As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 828
                    Case "WARBAND:  Native 1.134"
                        Return 828
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 828
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 828
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 828
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 828
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 828
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 828
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 828
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 828
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 828
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 828
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 828
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 828
                    Case "WF&S:  Native 1.143  (default)"
                        Return 828
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 828
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Unlike the three properties above, the M&amp;B Native 1.011 label gets the same value as
        ''' every other listed label, 34, so no label returns -1 here and only an unlisted label
        ''' returns 0.
        ''' </summary>
        Public ReadOnly Property NotAwardedCompensationField2 As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 34
                    Case "WARBAND:  Native 1.134"
                        Return 34
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 34
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 34
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 34
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 34
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 34
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 34
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 34
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 34
                    Case "WF&S:  Native 1.143  (default)"
                        Return 34
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 34
                    Case "M&B:  Native 1.011  (default)"
                        Return 34
                End Select
                Return 0
            End Get
        End Property
    End Structure

#End Region 'Kingdoms

#Region "Tournaments"

    Partial Public Structure _TournamentFrequency
        ''' <summary>
        ''' Dim inside a Structure declares Public members, so these four strings are visible
        ''' outside the structure; on a new instance they start as Nothing.
        ''' </summary>
        Dim ChanceOfGettingTournament As String
        Dim MaxDays As String
        Dim MinDays As String
        Dim ThresholdForAddingTournament As String

        ''' <summary>
        ''' The results fall into four groups: 332 for the Native-based WARBAND and WF&amp;S labels
        ''' and for 1257 AD, Custom Commander, Diplomacy and Floris, 333 for the three Brytenwalda
        ''' labels, 428 for the four Prophesy of Pendor labels and 300 for M&amp;B Native 1.011. For
        ''' every listed label MinDaysField returns this value plus 9, for example 332 + 9 = 341 and
        ''' 428 + 9 = 437, so that spacing holds only while all three tables are edited together.
        ''' </summary>
        Public ReadOnly Property ChanceOfGettingTournamentField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 332
                    Case "WARBAND:  Native 1.134"
                        Return 332
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 332
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Brytenwalda labels sit exactly one above the Native value in each
                        ' tournament property: 333, 343 and 342 against 332, 342 and 341.
                        Return 333
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 333
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 333
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 332
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 332
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 332
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 332
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' Prophesy of Pendor labels use their own block of values, 428 here with
                        ' 438 for MaxDaysField and 437 for MinDaysField, keeping the same +9 and
                        ' +10 offsets as every other label.
                        Return 428
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 428
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 428
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 428
                    Case "WF&S:  Native 1.143  (default)"
                        Return 332
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 332
                    Case "M&B:  Native 1.011  (default)"
                        ' The M&B Native 1.011 label gets a positive value in all three tournament
                        ' properties, whereas it returns -1 from three of the four kingdom
                        ' properties.
                        Return 300
                End Select
                ' An unlisted label yields 0 here; no tournament property returns -1, so a caller
                ' cannot use -1 to detect the M&B label in this structure.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' For every listed label this is exactly one more than MinDaysField, for example 342 and
        ''' 341 for Native or 310 and 309 for M&amp;B. An unlisted label makes both properties
        ''' return 0, so the difference of one no longer holds in that case.
        ''' </summary>
        Public ReadOnly Property MaxDaysField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 342
                    Case "WARBAND:  Native 1.134"
                        Return 342
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 342
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 343
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 343
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 343
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 342
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 342
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 342
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 342
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 438
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 438
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 438
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 438
                    Case "WF&S:  Native 1.143  (default)"
                        Return 342
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 342
                    Case "M&B:  Native 1.011  (default)"
                        Return 310
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Each tournament property looks up modType again on every read, so reading all three
        ''' while the selection is changing can mix values that belong to two different labels.
        ''' </summary>
        Public ReadOnly Property MinDaysField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 341
                    Case "WARBAND:  Native 1.134"
                        Return 341
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 341
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 342
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 342
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 342
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 341
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 341
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 341
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 341
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 437
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 437
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 437
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 437
                    Case "WF&S:  Native 1.143  (default)"
                        Return 341
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 341
                    Case "M&B:  Native 1.011  (default)"
                        ' For this label, 309 is one below MaxDaysField's 310 and nine above
                        ' ChanceOfGettingTournamentField's 300, matching the offsets seen for
                        ' every other listed label.
                        Return 309
                End Select
                ' Reached for any label not listed above, including an empty or unset modType.
                Return 0
            End Get
        End Property
    End Structure

#End Region 'Tournaments

#End Region 'Strucs etc.

End Class
End Namespace
