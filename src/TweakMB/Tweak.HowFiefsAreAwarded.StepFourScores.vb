' Maps the currently selected mod label, read from frmMain.modType, to one integer per property
' for the fief-award tweak steps. Each read-only property in this part runs its own Select Case
' over the same seventeen labels, so the result follows whatever label is selected when the
' property is read, and nothing is stored in the structure. The fourteen WARBAND labels and the
' two WF&S labels share one value per property. The single M&B label gets -1 in every property
' here except NotAwardedCompensationField. A label outside the list matches no Case, and the
' getter then returns Integer's default of 0.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _HowFiefsAreAwarded

        '* Step 4 - Questions or issues about how or when fiefs are awarded to the player?
        Public ReadOnly Property Step4ControversyField As Integer
            Get

                ' Matching compares the whole label string, so the doubled spaces after the colon
                ' and before "(default)" are part of each key; a label that differs only in
                ' spacing matches no Case and yields 0.
                Select Case frmMain.modType

                    ' Example: with modType set to "WARBAND:  Diplomacy 3.3.2" this getter returns
                    ' 774, the same value as every other WARBAND and WF&S label in this list.
                    Case "WARBAND:  Native 1.143  (default)" : Return 774
                    Case "WARBAND:  Native 1.134" : Return 774
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 774
                    Case "WARBAND:  Brytenwalda 1.332" : Return 774
                    Case "WARBAND:  Brytenwalda 1.335" : Return 774
                    Case "WARBAND:  Brytenwalda 1.36" : Return 774
                    Case "WARBAND:  Custom Commander 1.326" : Return 774
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 774
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 774
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 774
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 774
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 774
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 774
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 774

                    ' The WF&S labels are separate Cases that happen to return the same 774, so
                    ' each group's value can be edited without touching the other.
                    Case "WF&S:  Native 1.143  (default)" : Return 774
                    Case "WF&S:  Native 1.138 - 1.139" : Return 774

                    ' Returning -1 here keeps the M&B label distinct from an unlisted label, which
                    ' falls through to 0.
                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select

            End Get
        End Property

        '* Step 4 - Quest #14 (Minimum relationship required is 2.0 instead of 10.0)
        Public ReadOnly Property Step4MinimumRelationshipField As Integer
            Get

                ' Same label list as the other getters. A mod added to only some properties would
                ' get real values from those and 0 from the rest, so a new label belongs in every
                ' property of this structure.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 759
                    Case "WARBAND:  Native 1.134" : Return 759
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 759
                    Case "WARBAND:  Brytenwalda 1.332" : Return 759
                    Case "WARBAND:  Brytenwalda 1.335" : Return 759
                    Case "WARBAND:  Brytenwalda 1.36" : Return 759
                    Case "WARBAND:  Custom Commander 1.326" : Return 759
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 759
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 759
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 759
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 759
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 759
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 759
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 759

                    Case "WF&S:  Native 1.143  (default)" : Return 759
                    Case "WF&S:  Native 1.138 - 1.139" : Return 759

                    ' M&B gets -1 here as well, matching the Step 4 controversy value above, while
                    ' every WARBAND and WF&S label gets 759.
                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select

            End Get
        End Property

        '* Step 5 - Quest #15 (Not awarded)
        Public ReadOnly Property NotAwardedCompensationField As Integer
            Get

                ' Unlike the other getters in this part, all seventeen labels return 34, M&B
                ' included, so the only other possible result is 0 for an unlisted label.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 34
                    Case "WARBAND:  Native 1.134" : Return 34
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 34
                    Case "WARBAND:  Brytenwalda 1.332" : Return 34
                    Case "WARBAND:  Brytenwalda 1.335" : Return 34
                    Case "WARBAND:  Brytenwalda 1.36" : Return 34
                    Case "WARBAND:  Custom Commander 1.326" : Return 34
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 34
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 34
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 34

                    Case "WF&S:  Native 1.143  (default)" : Return 34
                    Case "WF&S:  Native 1.138 - 1.139" : Return 34

                    ' This Case is needed even though its value equals the rest; without it the
                    ' M&B label would match nothing and this getter would return 0 instead of 34.
                    Case "M&B:  Native 1.011  (default)" : Return 34

                End Select

            End Get
        End Property

        '* Town score
        Public ReadOnly Property ScoreTownField As Integer
            Get

                ' Example: "WF&S:  Native 1.138 - 1.139" gives 141, "M&B:  Native 1.011
                ' (default)" gives -1, and an unlisted label gives 0.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 141
                    Case "WARBAND:  Native 1.134" : Return 141
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 141
                    Case "WARBAND:  Brytenwalda 1.332" : Return 141
                    Case "WARBAND:  Brytenwalda 1.335" : Return 141
                    Case "WARBAND:  Brytenwalda 1.36" : Return 141
                    Case "WARBAND:  Custom Commander 1.326" : Return 141
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 141
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 141
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 141
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 141
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 141
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 141
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 141

                    Case "WF&S:  Native 1.143  (default)" : Return 141
                    Case "WF&S:  Native 1.138 - 1.139" : Return 141

                    ' -1 for M&B, consistent with the village and castle score below.
                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select

            End Get
        End Property

        '* Village / castle score
        Public ReadOnly Property ScoreVillageCastleField As Integer
            Get

                ' Villages and castles share this one value: every WARBAND and WF&S label gives
                ' 130, which is 11 below the 141 that ScoreTownField returns for the same labels.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 130
                    Case "WARBAND:  Native 1.134" : Return 130
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 130
                    Case "WARBAND:  Brytenwalda 1.332" : Return 130
                    Case "WARBAND:  Brytenwalda 1.335" : Return 130
                    Case "WARBAND:  Brytenwalda 1.36" : Return 130
                    Case "WARBAND:  Custom Commander 1.326" : Return 130
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 130
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 130
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 130
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 130
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 130
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 130
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 130

                    Case "WF&S:  Native 1.143  (default)" : Return 130
                    Case "WF&S:  Native 1.138 - 1.139" : Return 130

                    ' The M&B label gets -1 for both the town score and this score.
                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select

            End Get
        End Property

        ''' <summary>
        ''' Evaluated on every read from frmMain.modType; if the selected mod changes between two
        ''' reads, the two reads can return different values.
        ''' </summary>
        Public ReadOnly Property Step1ControversyField2 As Integer
            Get

                ' Every WARBAND and WF&S label returns 316 and the M&B label returns -1; an
                ' unlisted label returns 0.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 316
                    Case "WARBAND:  Native 1.134" : Return 316
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 316
                    Case "WARBAND:  Brytenwalda 1.332" : Return 316
                    Case "WARBAND:  Brytenwalda 1.335" : Return 316
                    Case "WARBAND:  Brytenwalda 1.36" : Return 316
                    Case "WARBAND:  Custom Commander 1.326" : Return 316
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 316
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 316
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 316
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 316
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 316
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 316
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 316

                    Case "WF&S:  Native 1.143  (default)" : Return 316
                    Case "WF&S:  Native 1.138 - 1.139" : Return 316

                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select

            End Get
        End Property

        '* Step 3 - Quest #11 (Villages not assigned to trade goods)
        Public ReadOnly Property Step3ControversyField2 As Integer
            Get

                ' Example: "WARBAND:  Prophesy of Pendor 3.41" gives 643, as do the other fifteen
                ' WARBAND and WF&S labels.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 643
                    Case "WARBAND:  Native 1.134" : Return 643
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 643
                    Case "WARBAND:  Brytenwalda 1.332" : Return 643
                    Case "WARBAND:  Brytenwalda 1.335" : Return 643
                    Case "WARBAND:  Brytenwalda 1.36" : Return 643
                    Case "WARBAND:  Custom Commander 1.326" : Return 643
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 643
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 643
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 643
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 643
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 643
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 643
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 643

                    Case "WF&S:  Native 1.143  (default)" : Return 643
                    Case "WF&S:  Native 1.138 - 1.139" : Return 643

                    ' -1 for M&B keeps this getter in line with the other getters here that return
                    ' -1 for that label.
                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select

            End Get
        End Property

    End Structure

End Class
End Namespace
