' Supplies per-mod integer settings for the fief-award tweak. Each read-only property of
' _HowFiefsAreAwarded reads the mod name in frmMain.modType and returns the integer tied to that
' name, while _CattleMoveSpeed only holds three string values as plain fields. No result is
' cached, so every read reflects whichever mod is selected at that moment, and the only
' precondition is that modType holds one of the listed names. The Warband and WF&S entries share
' one value per property, and the M&B 1.011 entry returns -1 except in the two compensation
' properties, where it returns 34. A name that no Case lists leaves a property at the Integer
' default of 0.
Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _HowFiefsAreAwarded

        ''' <summary>
        ''' Returns 759 for every listed Warband and WF&amp;S name and -1 for M&amp;B 1.011; it
        ''' pairs with nothing else in this structure, unlike the "2" properties further down, which
        ''' come in Controversy and MinimumRelationship pairs.
        ''' </summary>
        Public ReadOnly Property Step4MinimumRelationshipField As Integer
            Get
                ' modType is fetched through the form's default instance on every access, and each
                ' Case is compared as a whole string, so the double spaces after the colon and
                ' before "(default)" must match exactly; there is no Case Else, so any other text
                ' skips every branch and the Get returns 0.
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Assigning to the property name sets the Get's return value, and only the
                        ' first matching Case runs, so reading this while modType is "WARBAND:
                        ' Native 1.143  (default)" yields 759.
                        Step4MinimumRelationshipField = 759
                    Case "WARBAND:  Native 1.134"
                        Step4MinimumRelationshipField = 759
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Step4MinimumRelationshipField = 759
                    Case "WARBAND:  Brytenwalda 1.332"
                        Step4MinimumRelationshipField = 759
                    Case "WARBAND:  Custom Commander 1.326"
                        Step4MinimumRelationshipField = 759
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Step4MinimumRelationshipField = 759
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Step4MinimumRelationshipField = 759
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Step4MinimumRelationshipField = 759
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Step4MinimumRelationshipField = 759
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Step4MinimumRelationshipField = 759
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Step4MinimumRelationshipField = 759
                    ' The WF&S entry shares the Warband value here and in every other property of
                    ' this structure, so the two games differ in no property of this structure.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Step4MinimumRelationshipField = 759
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 is the only listed entry with a different result; -1 is also
                        ' distinct from the 0 that an unlisted name produces, so the two cases can
                        ' be told apart by value.
                        Step4MinimumRelationshipField = -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 34 for all thirteen listed names, M&amp;B 1.011 included, so the only way to get
        ''' anything else from it is an unlisted modType, which gives 0.
        ''' </summary>
        Public ReadOnly Property NotAwardedCompensationField As Integer
            Get
                ' Supporting another mod means adding its exact name as a Case in every property
                ' of this structure; a property left without the new Case returns 0 for that mod
                ' while the others return their values.
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        NotAwardedCompensationField = 34
                    Case "WARBAND:  Native 1.134"
                        NotAwardedCompensationField = 34
                    Case "WARBAND:  1257 AD 0.95pre10"
                        NotAwardedCompensationField = 34
                    Case "WARBAND:  Brytenwalda 1.332"
                        NotAwardedCompensationField = 34
                    Case "WARBAND:  Custom Commander 1.326"
                        NotAwardedCompensationField = 34
                    Case "WARBAND:  Diplomacy 3.3.2"
                        NotAwardedCompensationField = 34
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        NotAwardedCompensationField = 34
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        NotAwardedCompensationField = 34
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        NotAwardedCompensationField = 34
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        NotAwardedCompensationField = 34
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        NotAwardedCompensationField = 34
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        NotAwardedCompensationField = 34
                    ' Unlike the score, controversy and relationship properties, the M&B entry
                    ' here keeps the shared value 34 instead of -1.
                    Case "M&B:  Native 1.011  (default)"
                        NotAwardedCompensationField = 34
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 141 for each Warband and WF&amp;S name and -1 for M&amp;B 1.011; the value is
        ''' stored in no field, so two reads only differ if modType changed between them.
        ''' </summary>
        Public ReadOnly Property ScoreTownField As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ScoreTownField = 141
                    Case "WARBAND:  Native 1.134"
                        ScoreTownField = 141
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ScoreTownField = 141
                    Case "WARBAND:  Brytenwalda 1.332"
                        ScoreTownField = 141
                    Case "WARBAND:  Custom Commander 1.326"
                        ScoreTownField = 141
                    Case "WARBAND:  Diplomacy 3.3.2"
                        ScoreTownField = 141
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        ScoreTownField = 141
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        ScoreTownField = 141
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ScoreTownField = 141
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        ScoreTownField = 141
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ScoreTownField = 141
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        ScoreTownField = 141
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 yields -1 here, matching ScoreVillageCastleField, so both
                        ' score properties turn negative together for that entry.
                        ScoreTownField = -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 130 for each Warband and WF&amp;S name, which is 11 below ScoreTownField's 141
        ''' in every one of those cases, and -1 for M&amp;B 1.011.
        ''' </summary>
        Public ReadOnly Property ScoreVillageCastleField As Integer
            Get
                ' Same lookup as the other properties, with no Case Else, so an unlisted name
                ' gives 0 rather than -1.
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ScoreVillageCastleField = 130
                    Case "WARBAND:  Native 1.134"
                        ScoreVillageCastleField = 130
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ScoreVillageCastleField = 130
                    Case "WARBAND:  Brytenwalda 1.332"
                        ScoreVillageCastleField = 130
                    Case "WARBAND:  Custom Commander 1.326"
                        ScoreVillageCastleField = 130
                    Case "WARBAND:  Diplomacy 3.3.2"
                        ScoreVillageCastleField = 130
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        ScoreVillageCastleField = 130
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        ScoreVillageCastleField = 130
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ScoreVillageCastleField = 130
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        ScoreVillageCastleField = 130
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        ScoreVillageCastleField = 130
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        ScoreVillageCastleField = 130
                    Case "M&B:  Native 1.011  (default)"
                        ScoreVillageCastleField = -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 316 for each Warband and WF&amp;S name and -1 for M&amp;B 1.011; among the "2"
        ''' properties it is the only Controversy entry with no MinimumRelationship partner.
        ''' </summary>
        Public ReadOnly Property Step1ControversyField2 As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Step1ControversyField2 = 316
                    Case "WARBAND:  Native 1.134"
                        Step1ControversyField2 = 316
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Step1ControversyField2 = 316
                    Case "WARBAND:  Brytenwalda 1.332"
                        Step1ControversyField2 = 316
                    Case "WARBAND:  Custom Commander 1.326"
                        Step1ControversyField2 = 316
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Step1ControversyField2 = 316
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Step1ControversyField2 = 316
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Step1ControversyField2 = 316
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Step1ControversyField2 = 316
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Step1ControversyField2 = 316
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Step1ControversyField2 = 316
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Step1ControversyField2 = 316
                    Case "M&B:  Native 1.011  (default)"
                        Step1ControversyField2 = -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 643 for the Warband and WF&amp;S names, 5 above Step3MinimumRelationshipField2's
        ''' 638 in each of those cases, and -1 for M&amp;B 1.011.
        ''' </summary>
        Public ReadOnly Property Step3ControversyField2 As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Step3ControversyField2 = 643
                    Case "WARBAND:  Native 1.134"
                        Step3ControversyField2 = 643
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Step3ControversyField2 = 643
                    Case "WARBAND:  Brytenwalda 1.332"
                        Step3ControversyField2 = 643
                    Case "WARBAND:  Custom Commander 1.326"
                        Step3ControversyField2 = 643
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Step3ControversyField2 = 643
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Step3ControversyField2 = 643
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Step3ControversyField2 = 643
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Step3ControversyField2 = 643
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Step3ControversyField2 = 643
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Step3ControversyField2 = 643
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Step3ControversyField2 = 643
                    ' For M&B 1.011 both Step3 "2" properties return -1, so the 5-unit gap between
                    ' them holds only for the other twelve names.
                    Case "M&B:  Native 1.011  (default)"
                        Step3ControversyField2 = -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 638 for each Warband and WF&amp;S name and -1 for M&amp;B 1.011; keep it in step
        ''' with Step3ControversyField2 if either table is edited, since every listed non-M&amp;B
        ''' case keeps that 5-unit gap.
        ''' </summary>
        Public ReadOnly Property Step3MinimumRelationshipField2 As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Step3MinimumRelationshipField2 = 638
                    Case "WARBAND:  Native 1.134"
                        Step3MinimumRelationshipField2 = 638
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Step3MinimumRelationshipField2 = 638
                    Case "WARBAND:  Brytenwalda 1.332"
                        Step3MinimumRelationshipField2 = 638
                    Case "WARBAND:  Custom Commander 1.326"
                        Step3MinimumRelationshipField2 = 638
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Step3MinimumRelationshipField2 = 638
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Step3MinimumRelationshipField2 = 638
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Step3MinimumRelationshipField2 = 638
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Step3MinimumRelationshipField2 = 638
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Step3MinimumRelationshipField2 = 638
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Step3MinimumRelationshipField2 = 638
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Step3MinimumRelationshipField2 = 638
                    Case "M&B:  Native 1.011  (default)"
                        Step3MinimumRelationshipField2 = -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 833 for the Warband and WF&amp;S names, 5 above Step4MinimumRelationshipField2's
        ''' 828, and -1 for M&amp;B 1.011, mirroring the Step3 pair.
        ''' </summary>
        Public ReadOnly Property Step4ControversyField2 As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Step4ControversyField2 = 833
                    Case "WARBAND:  Native 1.134"
                        Step4ControversyField2 = 833
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Step4ControversyField2 = 833
                    Case "WARBAND:  Brytenwalda 1.332"
                        Step4ControversyField2 = 833
                    Case "WARBAND:  Custom Commander 1.326"
                        Step4ControversyField2 = 833
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Step4ControversyField2 = 833
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Step4ControversyField2 = 833
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Step4ControversyField2 = 833
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Step4ControversyField2 = 833
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Step4ControversyField2 = 833
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Step4ControversyField2 = 833
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Step4ControversyField2 = 833
                    Case "M&B:  Native 1.011  (default)"
                        Step4ControversyField2 = -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 828 for the Warband and WF&amp;S names and -1 for M&amp;B 1.011; this is 69
        ''' above Step4MinimumRelationshipField's 759 (828 - 759 = 69), so the two Step4
        ''' relationship properties are separate tables and not aliases.
        ''' </summary>
        Public ReadOnly Property Step4MinimumRelationshipField2 As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Step4MinimumRelationshipField2 = 828
                    Case "WARBAND:  Native 1.134"
                        Step4MinimumRelationshipField2 = 828
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Step4MinimumRelationshipField2 = 828
                    Case "WARBAND:  Brytenwalda 1.332"
                        Step4MinimumRelationshipField2 = 828
                    Case "WARBAND:  Custom Commander 1.326"
                        Step4MinimumRelationshipField2 = 828
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Step4MinimumRelationshipField2 = 828
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Step4MinimumRelationshipField2 = 828
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Step4MinimumRelationshipField2 = 828
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Step4MinimumRelationshipField2 = 828
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Step4MinimumRelationshipField2 = 828
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Step4MinimumRelationshipField2 = 828
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Step4MinimumRelationshipField2 = 828
                    Case "M&B:  Native 1.011  (default)"
                        Step4MinimumRelationshipField2 = -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 34 for every listed name, M&amp;B 1.011 included, exactly like
        ''' NotAwardedCompensationField; the two are independent Select blocks, so editing one table
        ''' leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property NotAwardedCompensationField2 As Integer
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        NotAwardedCompensationField2 = 34
                    Case "WARBAND:  Native 1.134"
                        NotAwardedCompensationField2 = 34
                    Case "WARBAND:  1257 AD 0.95pre10"
                        NotAwardedCompensationField2 = 34
                    Case "WARBAND:  Brytenwalda 1.332"
                        NotAwardedCompensationField2 = 34
                    Case "WARBAND:  Custom Commander 1.326"
                        NotAwardedCompensationField2 = 34
                    Case "WARBAND:  Diplomacy 3.3.2"
                        NotAwardedCompensationField2 = 34
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        NotAwardedCompensationField2 = 34
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        NotAwardedCompensationField2 = 34
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        NotAwardedCompensationField2 = 34
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        NotAwardedCompensationField2 = 34
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        NotAwardedCompensationField2 = 34
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        NotAwardedCompensationField2 = 34
                    ' As in NotAwardedCompensationField, the M&B entry returns the shared 34 and
                    ' not -1.
                    Case "M&B:  Native 1.011  (default)"
                        NotAwardedCompensationField2 = 34
                End Select
            End Get
        End Property

    End Structure

    Partial Public Structure _CattleMoveSpeed
        ''' <summary>
        ''' _CattleMoveSpeed is a value type with three public String fields and no logic; assigning
        ''' it copies all three string references, and a field never set stays Nothing.
        ''' </summary>
        Public MoveSpeed As String
        ''' <summary>
        ''' Stored as String, not a number, so any parsing or range checks rest with whatever reads
        ''' these fields.
        ''' </summary>
        Public RidingSkill As String
        Public PathFindingSkill As String
    End Structure


End Class
End Namespace
