Option Strict On

Namespace TweakMB
Partial Public Class Tweak

#Region "flags"

    Partial Public Structure _Ammo

        ''' <summary>
        ''' Each read looks up the version currently selected in frmMain.modType, so the result
        ''' follows the user's latest choice rather than a value fixed when the structure was
        ''' created. Every listed version gives 25 here.
        ''' </summary>
        Public ReadOnly Property PracticeArrowsField() As Integer
            Get
                ' Matching is on the whole display string, including the two spaces after the
                ' colon and the two before "(default)". A label that differs by a single character
                ' falls through. There is no Case Else, so any version not listed makes the
                ' property return the Integer default of 0 rather than raise an error.
                Select Case frmMain.modType
                    ' Labels fall under three prefixes: WARBAND:, WF&S: and M&B:. Each prefix has
                    ' its own "(default)" entry. The three defaults are distinct strings, so each
                    ' needs a separate Case. The Select Case expression is evaluated once per
                    ' read, so every comparison in one lookup runs against the same value of
                    ' frmMain.modType.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 25
                    Case "WARBAND:  Native 1.134"
                        Return 25
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 25
                    ' Brytenwalda appears in three versions, each with its own Case returning the
                    ' same 25. Any one of the three gives the same result here, so this property
                    ' alone cannot tell them apart.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 25
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 25
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 25
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 25
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 25
                    ' The range in this label is only text. Just this exact string matches, so a
                    ' label naming 3.3 or 3.302 on its own would not reach this Case and would
                    ' read 0.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 25
                    Case "WF&S:  Native 1.143  (default)"
                        Return 25
                    ' With this entry, sixteen labels come before the M&B one, seventeen in all.
                    ' Each of the seven properties in this structure lists the same seventeen
                    ' labels in the same order.
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 25
                    ' A newly supported game or mod needs its own Case here and in each sibling
                    ' property. Otherwise it reads 0 from whichever property lacks the Case, while
                    ' the others still return their numbers.
                    Case "M&B:  Native 1.011  (default)"
                        ' Worked case: with modType set to "M&B:  Native 1.011  (default)", the
                        ' sixteen earlier comparisons fail and this one matches, so the getter
                        ' returns 25. Being last, this label always goes through the most
                        ' comparisons before it matches.
                        Return 25
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns the same 25 as PracticeArrowsField for every listed version. The two share no
        ''' code, so changing a number in one leaves the other as it was.
        ''' </summary>
        Public ReadOnly Property PracticeArrows2Field() As Integer
            Get
                ' Same exact-string matching as in PracticeArrowsField, with the same fall-through
                ' to 0 for unlisted versions.
                Select Case frmMain.modType
                    ' If modType is Nothing, Visual Basic string comparison treats it as an empty
                    ' string. No label here is empty, so the read returns 0 instead of throwing.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 25
                    Case "WARBAND:  Native 1.134"
                        Return 25
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 25
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 25
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 25
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 25
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 25
                    ' Worked case: with "WARBAND:  Diplomacy 3.3.2" selected, the first seven
                    ' comparisons fail and this eighth one matches, returning 25. That is the same
                    ' number PracticeArrowsField gives for that label.
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 25
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 25
                    Case "WF&S:  Native 1.143  (default)"
                        Return 25
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 25
                    ' An unmatched label reaches End Select and leaves this property at 0, which
                    ' is also what every other property here gives. For an unlisted version all
                    ' seven read alike, so a 0 does not show which item was asked for.
                    Case "M&B:  Native 1.011  (default)"
                        Return 25
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed version gives 27. The version list repeats PracticeArrowsField case for
        ''' case. Order has no effect on the result, because each label appears only once.
        ''' </summary>
        Public ReadOnly Property PracticeBoltsField() As Integer
            Get
                ' For a listed label the four numbers used in this structure, 21, 23, 25 and 27,
                ' all differ, so no two item kinds return the same value. Only an unlisted label
                ' makes them equal, at 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 27
                    Case "WARBAND:  Native 1.134"
                        Return 27
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 27
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 27
                    ' Worked case: "WARBAND:  Diplomacy 3.3.2" is the eighth label. It matches
                    ' here and returns 27, two more than PracticeArrowsField returns for the same
                    ' selection.
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 27
                    Case "WF&S:  Native 1.143  (default)"
                        Return 27
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 27
                    Case "M&B:  Native 1.011  (default)"
                        Return 27
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Mirrors PracticeBoltsField at 27 for every listed version. The case list is kept
        ''' separately, so an edit to one property leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property PracticeBolts2Field() As Integer
            Get
                ' None of these getters reads an instance field of _Ammo. The result comes only
                ' from frmMain.modType, so every instance of the structure, a default one
                ' included, gives the same number at the same moment.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 27
                    Case "WARBAND:  Native 1.134"
                        Return 27
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 27
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 27
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 27
                    Case "WF&S:  Native 1.143  (default)"
                        Return 27
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 27
                    ' As in PracticeBoltsField, this final Case is the only M&B label. A caller on
                    ' that game gets 27 from both bolt properties.
                    Case "M&B:  Native 1.011  (default)"
                        Return 27
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed version gives 21, and unlisted versions give 0.
        ''' </summary>
        Public ReadOnly Property PracticeDaggersField() As Integer
            Get
                ' Daggers use 21, the lowest of the four numbers in this structure. All seventeen
                ' listed labels return that same value, so the selected version only decides
                ' between 21 and 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 21
                    Case "WARBAND:  Native 1.134"
                        Return 21
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 21
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 21
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 21
                    Case "WF&S:  Native 1.143  (default)"
                        Return 21
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 21
                    Case "M&B:  Native 1.011  (default)"
                        Return 21
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Mirrors PracticeDaggersField at 21, with its own independent case list.
        ''' </summary>
        Public ReadOnly Property PracticeDaggers2Field() As Integer
            Get
                ' Worked case: with "WF&S:  Native 1.138 - 1.139" selected, the sixteenth
                ' comparison matches and 21 is returned, the same as PracticeDaggersField. With
                ' "WF&S:  Native 1.138" alone, both return 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 21
                    Case "WARBAND:  Native 1.134"
                        Return 21
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 21
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 21
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 21
                    Case "WF&S:  Native 1.143  (default)"
                        Return 21
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 21
                    Case "M&B:  Native 1.011  (default)"
                        Return 21
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed version gives 23. Unlike arrows, bolts and daggers, javelins have a single
        ''' property with no second counterpart.
        ''' </summary>
        Public ReadOnly Property PracticeJavelinsField() As Integer
            Get
                ' Worked case: with "WARBAND:  Floris Mod Pack 2.40" selected, the tenth
                ' comparison matches and 23 is returned. "WARBAND:  Floris Mod Pack 2.30", one
                ' Case earlier, also returns 23, so this property does not separate those two
                ' versions.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 23
                    Case "WARBAND:  Native 1.134"
                        Return 23
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 23
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 23
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 23
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 23
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 23
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 23
                    Case "WF&S:  Native 1.143  (default)"
                        Return 23
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 23
                    Case "M&B:  Native 1.011  (default)"
                        ' This is the last comparison in the structure. If it also fails, control
                        ' leaves the Select Case with no Return run, and the getter ends on its
                        ' implicit Integer result.
                        Return 23
                End Select
            End Get
        End Property

    End Structure
#End Region
End Class
End Namespace
