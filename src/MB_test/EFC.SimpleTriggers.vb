' Maps the mod currently selected, read as the string frmMain.modType, to a fixed integer for each
' of several settings, with one read-only property per setting. Every property is a Select Case
' over the same thirteen mod labels, in the same order, and each branch returns a constant. A new
' mod therefore needs a Case added to every property, or each property without one silently gives
' 0 for it. Nothing is cached: each read checks frmMain.modType again, so results follow the
' selection as soon as it changes. The properties read no instance state, so every instance of the
' structure gives the same answers.
Namespace MB_test
Partial Public Class EFC
    Partial Public Structure _SimpleTriggers
        ''' <summary>
        ''' Returns 25 for the two WARBAND Native labels and the WF&amp;S label, and a value between
        ''' 29 and 232 for each other label. A label that matches no Case leaves the Get without
        ''' reaching a Return, and VB then yields the Integer default of 0. Callers get 0 rather
        ''' than an exception for an unknown or misspelled mod.
        ''' </summary>
        ReadOnly Property PayTroops As Integer
            Get
                ' Each Case label is compared with modType as a whole string. The spacing inside
                ' each label, two spaces after the colon and two before the opening parenthesis,
                ' must match the stored modType exactly, or no branch is taken and the property
                ' falls through to 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"   'done
                        Return 25
                    Case "WARBAND:  Native 1.134"   'done
                        Return 25
                    Case "WARBAND:  1257 AD 0.95pre10"   'done
                        Return 42
                    Case "WARBAND:  Brytenwalda 1.332"   'done
                        Return 36
                    Case "WARBAND:  Custom Commander 1.326"   'done
                        Return 32
                    Case "WARBAND:  Diplomacy 3.3.2"   'done
                        Return 46
                    Case "WARBAND:  Floris Mod Pack 2.30"   'done
                        Return 46
                    Case "WARBAND:  Floris Mod Pack 2.40"   'done
                        Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.204"   'done
                        ' This label and the next two share 232, the largest value PayTroops
                        ' returns. That is about nine times the 25 used by the Native labels.
                        Return 232
                    Case "WARBAND:  Prophesy of Pendor 3.205"   'done
                        Return 232
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"   'done
                        Return 232
                    Case "WF&S:  Native 1.138 - 1.139  (default)"   'done
                        Return 25
                    Case "M&B:  Native 1.011  (default)"   'done
                        Return 29
                End Select
            End Get
        End Property

        ''' <summary>
        ''' All thirteen labels return 42, so the Select only changes the result for an unrecognized
        ''' label, which gets 0. Each label still has its own Case, so one label's value can be
        ''' changed without affecting the others.
        ''' </summary>
        ReadOnly Property LordRansomTimer As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"   'done
                        Return 42
                    Case "WARBAND:  Native 1.134"   'done
                        Return 42
                    Case "WARBAND:  1257 AD 0.95pre10"   'done
                        Return 42
                    Case "WARBAND:  Brytenwalda 1.332"   'done
                        Return 42
                    Case "WARBAND:  Custom Commander 1.326"   'done
                        Return 42
                    Case "WARBAND:  Diplomacy 3.3.2"   'done
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.30"   'done
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.40"   'done
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.204"   'done
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.205"   'done
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"   'done
                        Return 42
                    Case "WF&S:  Native 1.138 - 1.139  (default)"   'done
                        Return 42
                    Case "M&B:  Native 1.011  (default)"   'done
                        Return 42
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Values fall into four groups: 184 for six labels, 467 for three, 213 for three and 776
        ''' for one. For example, the WF&amp;S label returns 184 and the Brytenwalda label returns
        ''' 776. Unmatched labels fall through to 0.
        ''' </summary>
        ReadOnly Property FiefIncome As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"   'done
                        Return 184
                    Case "WARBAND:  Native 1.134"   'done
                        Return 184
                    Case "WARBAND:  1257 AD 0.95pre10"   'done
                        Return 184
                    Case "WARBAND:  Brytenwalda 1.332"   'done
                        Return 776
                    Case "WARBAND:  Custom Commander 1.326"   'done
                        Return 184
                    Case "WARBAND:  Diplomacy 3.3.2"   'done
                        Return 467
                    Case "WARBAND:  Floris Mod Pack 2.30"   'done
                        Return 467
                    Case "WARBAND:  Floris Mod Pack 2.40"   'done
                        Return 467
                    Case "WARBAND:  Prophesy of Pendor 3.204"   'done
                        Return 213
                    Case "WARBAND:  Prophesy of Pendor 3.205"   'done
                        Return 213
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"   'done
                        Return 213
                    Case "WF&S:  Native 1.138 - 1.139  (default)"   'done
                        Return 184
                    Case "M&B:  Native 1.011  (default)"   'done
                        Return 184
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 190 for ten labels, 250 for one and 280 for two. As with the other properties,
        ''' an exact string match is required, and an unmatched label yields 0.
        ''' </summary>
        ReadOnly Property BookRead As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"   'done
                        Return 190
                    Case "WARBAND:  Native 1.134"   'done
                        Return 190
                    Case "WARBAND:  1257 AD 0.95pre10"   'done
                        Return 190
                    Case "WARBAND:  Brytenwalda 1.332"   'done
                        Return 190
                    Case "WARBAND:  Custom Commander 1.326"   'done
                        Return 250
                    Case "WARBAND:  Diplomacy 3.3.2"   'done
                        Return 190
                    Case "WARBAND:  Floris Mod Pack 2.30"   'done
                        Return 280
                    Case "WARBAND:  Floris Mod Pack 2.40"   'done
                        Return 280
                    Case "WARBAND:  Prophesy of Pendor 3.204"   'done
                        Return 190
                    Case "WARBAND:  Prophesy of Pendor 3.205"   'done
                        Return 190
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"   'done
                        Return 190
                    Case "WF&S:  Native 1.138 - 1.139  (default)"   'done
                        Return 190
                    Case "M&B:  Native 1.011  (default)"   'done
                        Return 190
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 78 for nine labels, 79 for one and -1 for three. This is one of only two
        ''' properties that can return a negative number.
        ''' </summary>
        ReadOnly Property MillProsperity As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"   'done
                        Return 78
                    Case "WARBAND:  Native 1.134"   'done
                        Return 78
                    Case "WARBAND:  1257 AD 0.95pre10"   'done
                        Return 78
                    Case "WARBAND:  Brytenwalda 1.332"   'done
                        Return 79
                    Case "WARBAND:  Custom Commander 1.326"   'done
                        Return 78
                    Case "WARBAND:  Diplomacy 3.3.2"   'done
                        Return 78
                    Case "WARBAND:  Floris Mod Pack 2.30"   'done
                        Return 78
                    Case "WARBAND:  Floris Mod Pack 2.40"   'done
                        Return 78
                    Case "WARBAND:  Prophesy of Pendor 3.204"   'done
                        ' This label and the next two get -1, the only negative value
                        ' MillProsperity returns. Because it differs from the 0 given to unmatched
                        ' labels, a caller can tell these three mods apart from an unrecognized
                        ' one.
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205"   'done
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"   'done
                        Return -1
                    Case "WF&S:  Native 1.138 - 1.139  (default)"   'done
                        Return 78
                    Case "M&B:  Native 1.011  (default)"   'done
                        Return 78
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every label returns 37 except the final M&amp;B label, which returns 32. Unmatched
        ''' labels give 0.
        ''' </summary>
        ReadOnly Property SchoolRelation As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"   'done
                        Return 37
                    Case "WARBAND:  Native 1.134"   'done
                        Return 37
                    Case "WARBAND:  1257 AD 0.95pre10"   'done
                        Return 37
                    Case "WARBAND:  Brytenwalda 1.332"   'done
                        Return 37
                    Case "WARBAND:  Custom Commander 1.326"   'done
                        Return 37
                    Case "WARBAND:  Diplomacy 3.3.2"   'done
                        Return 37
                    Case "WARBAND:  Floris Mod Pack 2.30"   'done
                        Return 37
                    Case "WARBAND:  Floris Mod Pack 2.40"   'done
                        Return 37
                    Case "WARBAND:  Prophesy of Pendor 3.204"   'done
                        Return 37
                    Case "WARBAND:  Prophesy of Pendor 3.205"   'done
                        Return 37
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"   'done
                        Return 37
                    Case "WF&S:  Native 1.138 - 1.139  (default)"   'done
                        Return 37
                    Case "M&B:  Native 1.011  (default)"   'done
                        ' This is the only label whose SchoolRelation value differs from the rest.
                        Return 32
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 244 for eight labels, 257 for four and 267 for the final M&amp;B label.
        ''' Unmatched labels give 0.
        ''' </summary>
        ReadOnly Property FarmerProsperity As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"   'done
                        Return 244
                    Case "WARBAND:  Native 1.134"   'done
                        Return 244
                    Case "WARBAND:  1257 AD 0.95pre10"   'done
                        Return 244
                    Case "WARBAND:  Brytenwalda 1.332"   'done
                        Return 257
                    Case "WARBAND:  Custom Commander 1.326"   'done
                        Return 244
                    Case "WARBAND:  Diplomacy 3.3.2"   'done
                        Return 257
                    Case "WARBAND:  Floris Mod Pack 2.30"   'done
                        Return 257
                    Case "WARBAND:  Floris Mod Pack 2.40"   'done
                        Return 257
                    Case "WARBAND:  Prophesy of Pendor 3.204"   'done
                        Return 244
                    Case "WARBAND:  Prophesy of Pendor 3.205"   'done
                        Return 244
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"   'done
                        Return 244
                    Case "WF&S:  Native 1.138 - 1.139  (default)"   'done
                        Return 244
                    Case "M&B:  Native 1.011  (default)"   'done
                        Return 267
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 364 for eight labels, 365 for one, 460 for three and 332 for the final M&amp;B
        ''' label. Unmatched labels fall through to 0.
        ''' </summary>
        ReadOnly Property TournamentFrequency As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"   'done
                        Return 364
                    Case "WARBAND:  Native 1.134"   'done
                        Return 364
                    Case "WARBAND:  1257 AD 0.95pre10"   'done
                        Return 364
                    Case "WARBAND:  Brytenwalda 1.332"   'done
                        Return 365
                    Case "WARBAND:  Custom Commander 1.326"   'done
                        Return 364
                    Case "WARBAND:  Diplomacy 3.3.2"   'done
                        Return 364
                    Case "WARBAND:  Floris Mod Pack 2.30"   'done
                        Return 364
                    Case "WARBAND:  Floris Mod Pack 2.40"   'done
                        Return 364
                    Case "WARBAND:  Prophesy of Pendor 3.204"   'done
                        ' This label and the next two share 460, the largest TournamentFrequency
                        ' value.
                        Return 460
                    Case "WARBAND:  Prophesy of Pendor 3.205"   'done
                        Return 460
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"   'done
                        Return 460
                    Case "WF&S:  Native 1.138 - 1.139  (default)"   'done
                        Return 364
                    Case "M&B:  Native 1.011  (default)"   'done
                        Return 332
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is the only property here that takes an argument. For twelve labels it returns 5
        ''' plus modifier, so FactionColorSaveCompat(3) under the default WARBAND Native label gives
        ''' 8, and FactionColorSaveCompat(-2) gives 3. The final M&amp;B label ignores modifier and
        ''' returns -1. An unmatched label returns 0 whatever modifier is. The addition is plain
        ''' Integer arithmetic, so a modifier above Integer.MaxValue minus 5 throws
        ''' OverflowException when integer overflow checking is enabled, which is the VB default.
        ''' </summary>
        ReadOnly Property FactionColorSaveCompat(ByVal modifier As Integer) As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"   'done
                        ' The same 5 + modifier expression is repeated in each of the next eleven
                        ' branches. Changing the base offset means editing all twelve.
                        Return 5 + modifier
                    Case "WARBAND:  Native 1.134"   'done
                        Return 5 + modifier
                    Case "WARBAND:  1257 AD 0.95pre10"   'done
                        Return 5 + modifier
                    Case "WARBAND:  Brytenwalda 1.332"   'done
                        Return 5 + modifier
                    Case "WARBAND:  Custom Commander 1.326"   'done
                        Return 5 + modifier
                    Case "WARBAND:  Diplomacy 3.3.2"   'done
                        Return 5 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.30"   'done
                        Return 5 + modifier
                    Case "WARBAND:  Floris Mod Pack 2.40"   'done
                        Return 5 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.204"   'done
                        Return 5 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.205"   'done
                        Return 5 + modifier
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"   'done
                        Return 5 + modifier
                    Case "WF&S:  Native 1.138 - 1.139  (default)"   'done
                        Return 5 + modifier
                    Case "M&B:  Native 1.011  (default)"   'done
                        ' Here modifier is never used, so every call returns -1 regardless of the
                        ' argument. This keeps the result distinct from both the 5-based values
                        ' and the 0 for unmatched labels.
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 368 for eight labels and 349 for three. The WF&amp;S and M&amp;B labels return
        ''' 151 and 152, the only pair of labels in this property with different values. Unmatched
        ''' labels give 0.
        ''' </summary>
        ReadOnly Property CompanionManagement As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"   'done
                        Return 368
                    Case "WARBAND:  Native 1.134"   'done
                        Return 368
                    Case "WARBAND:  1257 AD 0.95pre10"   'done
                        Return 368
                    Case "WARBAND:  Brytenwalda 1.332"   'done
                        Return 368
                    Case "WARBAND:  Custom Commander 1.326"   'done
                        Return 368
                    Case "WARBAND:  Diplomacy 3.3.2"   'done
                        Return 368
                    Case "WARBAND:  Floris Mod Pack 2.30"   'done
                        Return 368
                    Case "WARBAND:  Floris Mod Pack 2.40"   'done
                        Return 368
                    Case "WARBAND:  Prophesy of Pendor 3.204"   'done
                        Return 349
                    Case "WARBAND:  Prophesy of Pendor 3.205"   'done
                        Return 349
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"   'done
                        Return 349
                    Case "WF&S:  Native 1.138 - 1.139  (default)"   'done
                        Return 151
                    Case "M&B:  Native 1.011  (default)"   'done
                        Return 152
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _Skills
        ''' <summary>
        ''' VB requires a structure to declare at least one instance field or event, and this
        ''' Boolean meets that requirement for _Skills. Nothing in this file reads or writes it.
        ''' </summary>
        Private filler As Boolean
    End Structure

End Class
End Namespace
