' Supplies fixed integers for arena melee rounds one and two, chosen by the text in
' frmMain.modType. Each read-only property of the nested structure runs its own Select Case over
' the same seventeen mod labels and returns one number. No property keeps state or calls another,
' so they can be read in any order and any number of times. The only shared input is
' frmMain.modType, which must already hold one of the listed labels when a property is read. Any
' other label yields 0, because an Integer getter that ends without Return gives its default
' value.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _ArenaMeleeRewards

        ''' <summary>
        ''' Every listed label returns 12, so the value does not vary by mod yet; a mod that needs
        ''' another number gets its own Return under its Case. Unlike the other properties it has no
        ''' Case Else, but an unknown label gives the same result: the getter ends without Return
        ''' and yields 0.
        ''' </summary>
        Public ReadOnly Property Round1ToDefeatField() As Integer
            Get
                ' modType is read fresh on every call, so a change of the selected mod is seen at
                ' once with no caching. The Case labels must match its text exactly, including the
                ' two spaces after the colon and before "(default)".
                Select Case (frmMain.modType)
                    ' For example, if modType is "WARBAND:  Native 1.143" without the "
                    ' (default)" suffix, neither this Case nor any other matches, and the property
                    ' returns 0 instead of 12.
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

                    ' One label covers a version range, but the text is matched whole, so "3.3" or
                    ' "3.301" on its own would not select this Case.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 12

                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 12

                    ' The WF&S labels share version numbers with WARBAND entries but are separate
                    ' Cases, so their values can be changed independently.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 12

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 12

                    ' This is the only M&B label and the last Case. Text not matched by any Case
                    ' falls out of the Select, and the getter returns 0.
                    Case "M&B:  Native 1.011  (default)"
                        Return 12

                End Select

            End Get

        End Property

        'Round 1 Intro is based on the bet, not the player's team on the opposing team
        Public ReadOnly Property Round1ToDefeatIntroField() As Integer
            Get
                ' Uses the same label list as Round1ToDefeatField but holds its own value of 8.
                ' That value does not depend on the 12 above, and changing one does not change the
                ' other.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 8

                    Case "WARBAND:  Native 1.134"
                        Return 8

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 8

                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 8

                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 8

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 8

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 8

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 8

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 8

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 8

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 8

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 8

                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 8

                    Case "WF&S:  Native 1.143  (default)"
                        Return 8

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 8

                    Case "M&B:  Native 1.011  (default)"
                        Return 8

                    ' Nothing runs in this branch, so control reaches End Get with no Return and
                    ' the caller receives 0, the Integer default. Callers cannot tell an unknown
                    ' mod from a real value of 0.
                    Case Else
                        'If no match, return nothing

                End Select

            End Get

        End Property    '_ArenaMeleeRewards.Round1ToDefeatIntro


        ''' <summary>
        ''' Returns 8 for every listed label, the same as Round1ToDefeatIntroField, yet the two are
        ''' separate lookups. A mod whose two round-one intro values should differ needs an edit
        ''' here as well as in that property.
        ''' </summary>
        Public ReadOnly Property Round1ToDefeatIntro2Field() As Integer
            Get
                ' Each Case holds one label only. Adding a new mod means adding its label to every
                ' property in the structure; if a label is missing from one property, only that
                ' property returns 0 for it.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 8

                    Case "WARBAND:  Native 1.134"
                        Return 8

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 8

                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 8

                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 8

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 8

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 8

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 8

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 8

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 8

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 8

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 8

                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 8

                    Case "WF&S:  Native 1.143  (default)"
                        Return 8

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 8

                    Case "M&B:  Native 1.011  (default)"
                        Return 8

                    Case Else
                        'If no match, return nothing

                End Select

            End Get

        End Property    '_ArenaMeleeRewards.Round1ToDefeatIntro2


        ''' <summary>
        ''' Returns 32 for every listed label. It is not computed from the round-two display values
        ''' below, which are 20, so if a shown number must stay in step with this one, each has to
        ''' be edited by hand.
        ''' </summary>
        Public ReadOnly Property Round2RewardField() As Integer
            Get
                ' Trace: with modType set to "WF&S:  Native 1.138 - 1.139", the Select passes the
                ' fifteen labels above it, matches that label's Case, and returns 32.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 32

                    Case "WARBAND:  Native 1.134"
                        Return 32

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 32

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 32

                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 32

                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 32

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 32

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 32

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 32

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 32

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 32

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 32

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 32

                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 32

                    Case "WF&S:  Native 1.143  (default)"
                        Return 32

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 32

                    Case "M&B:  Native 1.011  (default)"
                        Return 32

                    ' As in the other properties, an unmatched label returns 0 here rather than
                    ' raising an error.
                    Case Else
                        'If no match, return nothing

                End Select

            End Get

        End Property    '_ArenaMeleeRewards.Round2Reward


        ''' <summary>
        ''' Returns 20 for every listed label, which is 12 less than Round2RewardField's 32 for the
        ''' same label. That difference is fixed in the two tables, not calculated.
        ''' </summary>
        Public ReadOnly Property Round2RewardDisplayAfterWinField() As Integer
            Get
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 20

                    Case "WARBAND:  Native 1.134"
                        Return 20

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 20

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 20

                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 20

                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 20

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 20

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 20

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 20

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 20

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 20

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 20

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 20

                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 20

                    Case "WF&S:  Native 1.143  (default)"
                        Return 20

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 20

                    Case "M&B:  Native 1.011  (default)"
                        Return 20

                    ' The same fallthrough as the other properties applies: an unlisted mod reads
                    ' as 0.
                    Case Else
                        'If no match, return nothing

                End Select

            End Get

        End Property    '_ArenaMeleeRewards.Round2RewardDisplayAfterWin


        'Round 2 Intro is based on the bet, not the player's opposing fighter
        Public ReadOnly Property Round2RewardDisplayIntroField() As Integer
            Get
                ' Holds the same value, 20, as Round2RewardDisplayAfterWinField for every label,
                ' but as its own table, so the intro and after-win figures can differ per mod.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 20

                    Case "WARBAND:  Native 1.134"
                        Return 20

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 20

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 20

                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 20

                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 20

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 20

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 20

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 20

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 20

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 20

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 20

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 20

                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 20

                    Case "WF&S:  Native 1.143  (default)"
                        Return 20

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 20

                    Case "M&B:  Native 1.011  (default)"
                        Return 20

                    Case Else
                        'If no match, return nothing

                End Select

            End Get

        End Property    '_ArenaMeleeRewards.Round2RewardDisplayIntro


        'Round 2 Intro is based on the bet, not the player's opposing fighter
        Public ReadOnly Property Round2RewardDisplayIntro2Field() As Integer
            Get
                ' This is a third separate copy of the 20 value for round two. A mod that needs a
                ' different intro figure must be changed here as well as in
                ' Round2RewardDisplayIntroField.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 20

                    Case "WARBAND:  Native 1.134"
                        Return 20

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 20

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 20

                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 20

                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 20

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 20

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 20

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 20

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 20

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 20

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 20

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 20

                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 20

                    Case "WF&S:  Native 1.143  (default)"
                        Return 20

                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 20

                    Case "M&B:  Native 1.011  (default)"
                        Return 20

                    ' Reached when modType holds any text other than the seventeen labels above;
                    ' the getter then returns 0.
                    Case Else
                        'If no match, return nothing

                End Select

            End Get

        End Property    '_ArenaMeleeRewards.Round2RewardDisplayIntro2

    End Structure


End Class

End Namespace
