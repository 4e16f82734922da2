' Maps the currently selected game and mod, held as a display string in frmMain.modType, to one
' fixed integer per setting, for two groups of settings kept in partial structures nested in
' Tweak. Each read-only property reads modType again on every get and runs an exact-match Select
' Case over the same seventeen labels. The answer therefore follows whatever mod is selected at
' the moment of the read, and nothing is cached between calls. A label that matches no case leaves
' the local at the Integer default of 0. The _HowFiefsAreAwarded structure also carries fourteen
' public String fields beside its lookup properties, which the properties never touch.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _ProsperityGeneral

        ''' <summary>
        ''' The property returns only three distinct values. It gives 240 for the Brytenwalda,
        ''' Diplomacy 3.3.2 and Floris labels, 177 for the remaining Warband and WF&amp;S labels,
        ''' and 0 for M&amp;B. For example, a modType of "WARBAND:  Floris Mod Pack 2.40" matches
        ''' its case and the getter returns 240. It uses no instance state, so any
        ''' _ProsperityGeneral value, even a default one, gives the same answer.
        ''' </summary>
        Public ReadOnly Property CaravanCheck2Field() As Integer
            Get
                ' The local has no initializer, so it stays 0 when no Case matches. A label
                ' spelled with one space after the colon instead of two, or a mod added elsewhere
                ' but not here, quietly reads as 0 rather than raising an error.
                Dim result As Integer
                ' Case Is = compares the whole string for equality. The labels are all distinct,
                ' so the order of the cases does not change the result. Adding a new mod means
                ' adding a case here and in every sibling property, otherwise those properties
                ' read 0 for it.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        result = (177)
                    Case Is = "WARBAND:  Native 1.134"
                        result = (177)
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        result = (177)
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        result = (240)
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        result = (240)
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        result = (240)
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        result = (177)
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        result = (240)
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        result = (240)
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        result = (240)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        result = (177)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        result = (177)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = (177)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        result = (177)
                    Case Is = "WF&S:  Native 1.143  (default)"
                        result = (177)
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        result = (177)
                    Case Is = "M&B:  Native 1.011  (default)"
                        ' For M&B the 0 is set explicitly, so by value alone a caller cannot tell
                        ' this mod apart from an unrecognised label.
                        result = (0)
                End Select
                ' The value goes back as is, with no range check, so the caller gets 0 for
                ' unmatched labels as well.
                Return result
            End Get
        End Property

        ''' <summary>
        ''' The values group by mod family. The Pendor labels give 60, WF&amp;S Native 1.143 gives
        ''' 37, M&amp;B gives 35, and every other label gives 55. The two WF&amp;S labels differ
        ''' here (37 against 55), so they cannot share a case in this property even though they
        ''' share one value elsewhere.
        ''' </summary>
        Public ReadOnly Property ConqueredPlayerInvolvedField() As Integer
            Get
                Dim result As Integer
                ' This is the same seventeen-label match as the sibling getters. Only the assigned
                ' numbers differ, so a maintainer editing one mod must find its line in each
                ' property separately.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        result = (55)
                    Case Is = "WARBAND:  Native 1.134"
                        result = (55)
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        result = (55)
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        result = (55)
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        result = (55)
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        result = (55)
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        result = (55)
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        result = (55)
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        result = (55)
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        result = (55)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        result = (60)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        result = (60)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = (60)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        result = (60)
                    Case Is = "WF&S:  Native 1.143  (default)"
                        result = (37)
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        result = (55)
                    Case Is = "M&B:  Native 1.011  (default)"
                        result = (35)
                End Select
                Return result
            End Get
        End Property

        ''' <summary>
        ''' This property has the widest spread, and versions within one family can differ. For
        ''' instance, Brytenwalda 1.332 gives 1520 while 1.335 and 1.36 both give 1581. Native 1.143
        ''' gives 1123, while Native 1.134, Diplomacy 3.3.2 and WF&amp;S 1.138 - 1.139 all give
        ''' 1131. Copying a neighbouring version's value when adding a mod is therefore not reliable
        ''' here.
        ''' </summary>
        Public ReadOnly Property ConqueredPlayerNotInvolvedField() As Integer
            Get
                Dim result As Integer
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        ' Native 1.143 and Native 1.134 are separate cases because their values
                        ' differ by 8 (1123 against 1131).
                        result = (1123)
                    Case Is = "WARBAND:  Native 1.134"
                        result = (1131)
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        result = (1273)
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        result = (1520)
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        result = (1581)
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        result = (1581)
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        result = (1188)
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        result = (1131)
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        result = (1562)
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        result = (1562)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        ' All four Pendor labels share 696, which is the lowest Warband value in
                        ' this property.
                        result = (696)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        result = (696)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = (696)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        result = (696)
                    Case Is = "WF&S:  Native 1.143  (default)"
                        result = (901)
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        result = (1131)
                    Case Is = "M&B:  Native 1.011  (default)"
                        ' M&B gets its own value of 654, distinct from every Warband and WF&S
                        ' label.
                        result = (654)
                End Select
                Return result
            End Get
        End Property

        ''' <summary>
        ''' Every one of the seventeen labels yields 64. The Select Case still matters, because a
        ''' label outside the list falls through and returns 0, not 64.
        ''' </summary>
        Public ReadOnly Property LossUnderSiegeField() As Integer
            Get
                Dim result As Integer
                ' No case differs from the others, so the match only serves to reject unknown
                ' labels by producing 0.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        result = (64)
                    Case Is = "WARBAND:  Native 1.134"
                        result = (64)
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        result = (64)
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        result = (64)
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        result = (64)
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        result = (64)
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        result = (64)
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        result = (64)
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        result = (64)
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        result = (64)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        result = (64)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        result = (64)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = (64)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        result = (64)
                    Case Is = "WF&S:  Native 1.143  (default)"
                        result = (64)
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        result = (64)
                    Case Is = "M&B:  Native 1.011  (default)"
                        result = (64)
                End Select
                Return result
            End Get
        End Property

        ''' <summary>
        ''' Like LossUnderSiegeField, this returns one value, 55, for all seventeen labels, and
        ''' returns 0 for any label not listed.
        ''' </summary>
        Public ReadOnly Property LossUnderSiegeChanceField() As Integer
            Get
                Dim result As Integer
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        result = (55)
                    Case Is = "WARBAND:  Native 1.134"
                        result = (55)
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        result = (55)
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        result = (55)
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        result = (55)
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        result = (55)
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        result = (55)
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        result = (55)
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        result = (55)
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        result = (55)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        result = (55)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        result = (55)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = (55)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        result = (55)
                    Case Is = "WF&S:  Native 1.143  (default)"
                        result = (55)
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        result = (55)
                    Case Is = "M&B:  Native 1.011  (default)"
                        result = (55)
                End Select
                ' A caller that receives 0 here can take it to mean that modType held an unlisted
                ' label, since no listed label maps to 0.
                Return result
            End Get
        End Property
    End Structure

    Partial Public Structure _HowFiefsAreAwarded

        ''' <summary>
        ''' As members of a Structure with no initializers, each of these strings starts as Nothing
        ''' in a fresh _HowFiefsAreAwarded value. Assigning the structure to another variable copies
        ''' all fourteen references, so changing a field on the copy does not affect the original.
        ''' The lookup properties below neither read nor set these fields.
        ''' </summary>
        Public Step1Controversy As String
        Public Step1RelationAssignedToSelf As String
        Public Step2Controversy As String
        Public Step2RenownPerCenterPointMultiplier As String
        Public Step2RenownPerCenterPointDivider As String
        Public Step3Controversy As String
        Public Step3MinimumRelationship As String
        Public Step3RenownPerCenterPointMultiplier As String
        Public Step3RenownPerCenterPointDivider As String
        Public Step4Controversy As String
        Public Step4MinimumRelationship As String
        ''' <summary>
        ''' Like the others, this field is a String rather than a number, so any numeric meaning
        ''' must be parsed by whatever code fills or reads it.
        ''' </summary>
        Public NotAwardedCompensation As String
        Public ScoreTown As String
        Public ScoreVillageCastle As String

        ''' <summary>
        ''' This property has three possible outcomes: 255 for every Warband and WF&amp;S label, -1
        ''' for M&amp;B, and 0 for an unlisted label.
        ''' </summary>
        Public ReadOnly Property Step1ControversyField() As Integer
            Get
                Dim result As Integer
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        result = (255)
                    Case Is = "WARBAND:  Native 1.134"
                        result = (255)
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        result = (255)
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        result = (255)
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        result = (255)
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        result = (255)
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        result = (255)
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        result = (255)
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        result = (255)
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        result = (255)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        result = (255)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        result = (255)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = (255)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        result = (255)
                    Case Is = "WF&S:  Native 1.143  (default)"
                        result = (255)
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        result = (255)
                    Case Is = "M&B:  Native 1.011  (default)"
                        ' M&B is given -1 rather than left to the default 0, so a caller can tell
                        ' this mod apart from an unrecognised label by the sign alone.
                        result = (-1)
                End Select
                ' Because -1 is negative, a caller that uses the result as a count or an index
                ' must handle M&B before relying on it.
                Return result
            End Get
        End Property

        ''' <summary>
        ''' This follows the same pattern as Step1ControversyField. It returns 298 for all sixteen
        ''' Warband and WF&amp;S labels, -1 for M&amp;B, and 0 when nothing matches.
        ''' </summary>
        Public ReadOnly Property Step1RelationAssignedToSelfField() As Integer
            Get
                Dim result As Integer
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        result = (298)
                    Case Is = "WARBAND:  Native 1.134"
                        result = (298)
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        result = (298)
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        result = (298)
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        result = (298)
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        result = (298)
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        result = (298)
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        result = (298)
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        result = (298)
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        result = (298)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        result = (298)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        result = (298)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = (298)
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        result = (298)
                    Case Is = "WF&S:  Native 1.143  (default)"
                        result = (298)
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        result = (298)
                    Case Is = "M&B:  Native 1.011  (default)"
                        ' As in Step1ControversyField, the explicit -1 marks M&B apart from the
                        ' unmatched 0.
                        result = (-1)
                End Select
                ' The three outcomes, 298, -1 and 0, reach the caller unchanged. The property
                ' reads frmMain.modType afresh each time, so changing the selected mod changes the
                ' next read.
                Return result
            End Get
        End Property
    End Structure

End Class
End Namespace
