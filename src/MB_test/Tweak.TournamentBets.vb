' Supplies fixed integer offsets for tournament bets 2 to 4, chosen by matching the text of
' frmMain.modType. Each read-only property runs its own Select Case on that string and returns a
' constant. For any one property, every one of the thirteen listed mod strings gets the same
' number. The structure declares no fields, so every instance, even a default one, gives the same
' results, and those results change only when frmMain.modType changes. The values follow a per-bet
' pattern: the amount is one below the display value, the faction name ten below it and the
' minimum five above it, and consecutive bets sit 20 apart.
Namespace MB_test
Partial Public Class Tweak

#Region "Tournament Betting Points"
    ''' <summary>
    ''' holds tournament betting data
    ''' </summary>
    Partial Public Structure _TournamentBets

#Region "start"
#Region "Bet #2 number of lines from start of file for line to start replacing items."
        ''' <summary>
        ''' Bet 2 display offset, 31 for each listed mod. Bet 2 has only this and a minimum, with no
        ''' faction name or amount property. When modType matches no Case, the getter ends without a
        ''' Return, so Visual Basic returns the Integer default of 0. A caller therefore gets 0, not
        ''' an exception, for an unknown or mistyped mod string.
        ''' </summary>
        Public ReadOnly Property Bet2DisplayField() As Integer
            Get
                ' A Case matches only the full string as written, including the double spaces
                ' after the colon and before "(default)". A string with a single space there falls
                ' through to the 0 result. Adding a mod means adding a Case to every property in
                ' this structure; any property that lacks the new Case returns 0 for it.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 31
                    Case "WARBAND:  Native 1.134"
                        Return 31
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 31
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 31
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 31
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 31
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 31
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 31
                    ' The last two Cases use different prefixes from the eleven above them but
                    ' still get the same value. Nothing in this property distinguishes them from
                    ' the rest.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 31
                    Case "M&B:  Native 1.011  (default)"
                        Return 31
                End Select
            End Get
        End Property
#End Region
#Region "Bet #2 minimum amount"
        ''' <summary>
        ''' Bet 2 minimum is 36, which is the display offset 31 plus 5. Bets 3 and 4 keep the same
        ''' five-step gap (51 to 56 and 71 to 76).
        ''' </summary>
        Public ReadOnly Property Bet2MinimumNeededField() As Integer
            Get
                ' This Select is separate from the one in Bet2DisplayField, so the two values line
                ' up only because both lists hold the same strings. For an unmatched mod both
                ' return 0, and the five-step gap between them is lost.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 36
                    Case "WARBAND:  Native 1.134"
                        Return 36
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 36
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 36
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 36
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 36
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 36
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 36
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 36
                    Case "M&B:  Native 1.011  (default)"
                        Return 36
                End Select
            End Get
        End Property
#End Region
#End Region

#Region "Middle"
#Region "Bet #3 faction name"
        ''' <summary>
        ''' Bet 3 faction name offset is 41, ten below the bet 3 display offset of 51. Bet 4 follows
        ''' the same rule with 61 and 71. Bet 2 has no counterpart to this property.
        ''' </summary>
        Public ReadOnly Property Bet3FieldnameField() As Integer
            Get
                ' This getter uses the same thirteen strings as the other properties. An unmatched
                ' mod gives 0 here just as it does in the rest.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 41
                    Case "WARBAND:  Native 1.134"
                        Return 41
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 41
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 41
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 41
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 41
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 41
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 41
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 41
                    Case "M&B:  Native 1.011  (default)"
                        Return 41
                End Select
            End Get
        End Property
#End Region
#Region "Bet #3 amount"
        ''' <summary>
        ''' Bet 3 amount is 50, one below the bet 3 display offset of 51. Bet 4 pairs 70 with 71 the
        ''' same way, so changing only one of a pair breaks the one-apart spacing that the two bets
        ''' share.
        ''' </summary>
        Public ReadOnly Property Bet3AmountField() As Integer
            Get
                ' Every listed mod returns 50 here. A per-mod difference would have to be made by
                ' changing the value in one Case only.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 50
                    Case "WARBAND:  Native 1.134"
                        Return 50
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 50
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 50
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 50
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 50
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 50
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 50
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 50
                    Case "M&B:  Native 1.011  (default)"
                        Return 50
                End Select
            End Get
        End Property
#End Region
#Region "Bet #3 - Which line number does it start at?"
        ''' <summary>
        ''' Bet 3 display offset is 51, bet 2's 31 plus 20. Bet 4's 71 continues the same 20-step
        ''' spacing, and the faction name, amount and minimum of each bet move with it.
        ''' </summary>
        Public ReadOnly Property Bet3DisplayField() As Integer
            Get
                ' Only the thirteen strings below produce 51. Anything else falls out of the
                ' Select and yields 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 51
                    Case "WARBAND:  Native 1.134"
                        Return 51
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 51
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 51
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 51
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 51
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 51
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 51
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 51
                    Case "M&B:  Native 1.011  (default)"
                        Return 51
                End Select
            End Get
        End Property
#End Region
#Region "Bet #3 minimum amount"
        ''' <summary>
        ''' Bet 3 minimum is 56, which is the display offset 51 plus 5. It matches the spacing of
        ''' bet 2 (31 and 36) and bet 4 (71 and 76).
        ''' </summary>
        Public ReadOnly Property Bet3MinimumNeededField() As Integer
            Get
                ' The value comes from this Select alone. An unmatched mod therefore gets 0 here
                ' and 0 from Bet3DisplayField, instead of the usual 56 and 51.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 56
                    Case "WARBAND:  Native 1.134"
                        Return 56
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 56
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 56
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 56
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 56
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 56
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 56
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 56
                    Case "M&B:  Native 1.011  (default)"
                        Return 56
                End Select
            End Get
        End Property
#End Region
#End Region

#Region "End"
#Region "Bet #4 faction name"
        ''' <summary>
        ''' Bet 4 faction name offset is 61. That is bet 3's 41 plus 20, and ten below bet 4's
        ''' display offset of 71.
        ''' </summary>
        Public ReadOnly Property Bet4FieldnameField() As Integer
            Get
                ' Same matching as every other property here: an exact string match returns 61,
                ' and any other text returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 61
                    Case "WARBAND:  Native 1.134"
                        Return 61
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 61
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 61
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 61
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 61
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 61
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 61
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 61
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 61
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 61
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 61
                    Case "M&B:  Native 1.011  (default)"
                        Return 61
                End Select
            End Get
        End Property
#End Region
#Region "Bet #4 amount"
        ''' <summary>
        ''' Bet 4 amount is 70, one below the bet 4 display offset of 71. This mirrors bet 3's 50
        ''' and 51.
        ''' </summary>
        Public ReadOnly Property Bet4AmountField() As Integer
            Get
                ' All thirteen Cases return the same 70, so the mod list only matters for telling
                ' listed and unlisted strings apart.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 70
                    Case "WARBAND:  Native 1.134"
                        Return 70
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 70
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 70
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 70
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 70
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 70
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 70
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 70
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 70
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 70
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 70
                    Case "M&B:  Native 1.011  (default)"
                        Return 70
                End Select
            End Get
        End Property
#End Region
#Region "Bet #4 - Which line number does it start at?"
        ''' <summary>
        ''' Bet 4 display offset is 71, bet 3's 51 plus 20. Like every property in this structure,
        ''' it returns 0 when modType matches none of its Cases.
        ''' </summary>
        Public ReadOnly Property Bet4DisplayField() As Integer
            Get
                ' The strings must match the other properties' Cases exactly. Otherwise a mod
                ' could get 71 here while getting 0 from a neighbouring bet 4 property.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 71
                    Case "WARBAND:  Native 1.134"
                        Return 71
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 71
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 71
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 71
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 71
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 71
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 71
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 71
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 71
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 71
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 71
                    Case "M&B:  Native 1.011  (default)"
                        Return 71
                End Select
            End Get
        End Property
#End Region
#Region "Bet #4 minimum amount"
        ''' <summary>
        ''' Bet 4 minimum is 76, which is the display offset 71 plus 5. It is the largest value in
        ''' the structure, so for a listed mod all offsets here fall between 31 and 76.
        ''' </summary>
        Public ReadOnly Property Bet4MinimumNeededField() As Integer
            Get
                ' An unmatched mod string gets 0 here instead of 76.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 76
                    Case "WARBAND:  Native 1.134"
                        Return 76
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 76
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 76
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 76
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 76
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 76
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 76
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 76
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 76
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 76
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 76
                    Case "M&B:  Native 1.011  (default)"
                        Return 76
                End Select
            End Get
        End Property
#End Region
#End Region
    End Structure
#End Region

End Class
End Namespace
