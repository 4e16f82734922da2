Namespace TweakMB
Partial Public Class Tweak

    Partial Structure _ReputationLord

        ''' <summary>
        ''' Maps the game and mod chosen in frmMain.modType to fixed integer values for a set of
        ''' lord-reputation settings covering scouting, battles and rescuing a lord. Each read-only
        ''' property runs its own Select Case over the same seventeen mod labels and returns the
        ''' number listed for the matched label. A label that matches no Case reaches the property's
        ''' final Return 0. The structure stores no state, so frmMain.modType must be set before any
        ''' property is read, and every read re-evaluates it. For example, "WARBAND:  Diplomacy
        ''' 3.3.2" yields 34, 16, 28, 12, 63, 26 and 12 across the seven properties in file order.
        ''' </summary>
        Public ReadOnly Property ScoutSuccessField As Integer
            Get
                ' The match is a whole-string comparison against each Case literal, including the
                ' doubled spaces after the colon and before "(default)". A label such as "WARBAND:
                ' Native 1.143 (default)" with single spaces matches nothing and falls through to
                ' 0.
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
                ' Reached only when no Case returned, for example when a mod label was added
                ' elsewhere but not here. Callers therefore see 0 rather than an error, so a zero
                ' from this property can mean either "unknown mod" or a real value of zero.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Follows the same lookup pattern as ScoutSuccessField over the identical label list, but
        ''' every listed label yields 16. Supporting a new mod means adding its label to this Select
        ''' Case as well; otherwise this property alone returns 0 for it while its neighbours still
        ''' return their numbers.
        ''' </summary>
        Public ReadOnly Property BattleAvoidField As Integer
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 16
                    Case "WF&S:  Native 1.143  (default)"
                        Return 16
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 16
                    Case "M&B:  Native 1.011  (default)"
                        Return 16
                End Select
                ' Unmatched or unset modType ends here with 0, the same fallback every property in
                ' this structure uses.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Every one of the seventeen labels returns 28, so the result depends only on whether
        ''' modType is one of the listed strings at all.
        ''' </summary>
        Public ReadOnly Property BattleSurrenderOrDieField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 28
                    Case "WARBAND:  Native 1.134"
                        Return 28
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 28
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 28
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 28
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 28
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 28
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 28
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 28
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 28
                    Case "WF&S:  Native 1.143  (default)"
                        Return 28
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 28
                    Case "M&B:  Native 1.011  (default)"
                        Return 28
                End Select
                ' Same zero fallback. There is no Case Else, so the fall-through return is the
                ' only default path.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' All listed labels give 12, the same number RescueLordFreeField returns. The two
        ''' properties are still separate lookups, so changing one Case list does not affect the
        ''' other.
        ''' </summary>
        Public ReadOnly Property BattleCallOffAttackField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 12
                    Case "WARBAND:  Native 1.134"
                        Return 12
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 12
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 12
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 12
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 12
                    Case "WF&S:  Native 1.143  (default)"
                        Return 12
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 12
                    Case "M&B:  Native 1.011  (default)"
                        Return 12
                End Select
                ' Returns 0 when modType is none of the listed labels.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' This is the only property in the structure whose value differs between mods. The sixteen
        ''' WARBAND and WF&amp;S labels return 63, while the M&amp;B label returns 22. A caller that
        ''' reads this property for M&amp;B and one that reads it for Warband get different numbers
        ''' from the same name.
        ''' </summary>
        Public ReadOnly Property BattleAttackFriendField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 63
                    Case "WARBAND:  Native 1.134"
                        Return 63
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 63
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 63
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 63
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 63
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 63
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 63
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 63
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 63
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 63
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 63
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 63
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 63
                    Case "WF&S:  Native 1.143  (default)"
                        Return 63
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 63
                    ' This Case is what makes the M&B result differ. With modType set to "M&B:
                    ' Native 1.011  (default)", this property returns 22, whereas
                    ' ScoutSuccessField for the same label still returns 34. Merging the Case
                    ' lines into one shared list would lose this distinction.
                    Case "M&B:  Native 1.011  (default)"
                        Return 22
                End Select
                ' Unlisted labels still get 0 here, not 63 or 22. Being a Warband mod is not
                ' enough; the exact label must appear above.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' The lookup is identical in shape to the others, and all seventeen labels return 26.
        ''' Because the value is recomputed on every read, switching frmMain.modType between reads
        ''' changes the result immediately without any reset of this structure.
        ''' </summary>
        Public ReadOnly Property RescueLordPrisonerField As Integer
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 26
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 26
                    Case "WF&S:  Native 1.143  (default)"
                        Return 26
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 26
                    Case "M&B:  Native 1.011  (default)"
                        Return 26
                End Select
                ' Fallback of 0 for any label not in the list above.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' The last lookup in the structure, and every listed label returns 12. As with the other
        ''' properties, its Case list must be kept in step with the set of labels that
        ''' frmMain.modType can hold.
        ''' </summary>
        Public ReadOnly Property RescueLordFreeField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 12
                    Case "WARBAND:  Native 1.134"
                        Return 12
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 12
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 12
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 12
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 12
                    Case "WF&S:  Native 1.143  (default)"
                        Return 12
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 12
                    Case "M&B:  Native 1.011  (default)"
                        Return 12
                End Select
                ' An unmatched modType ends here, which means the whole structure yields seven
                ' zeros for a mod it does not list.
                Return 0
            End Get
        End Property

    End Structure

End Class

End Namespace
