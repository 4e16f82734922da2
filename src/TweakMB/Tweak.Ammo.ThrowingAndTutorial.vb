Namespace TweakMB
Partial Public Class Tweak
    Partial Public Structure _Ammo
        ''' <summary>
        ''' Returns 25 for each of the seventeen labels listed below and 0 for any other text. The
        ''' lookup runs on every read of the property, so it follows whatever frmMain.modType holds
        ''' at that moment, not the value it held when the structure was created.
        ''' </summary>
        Public ReadOnly Property SteelBoltsField() As Integer
            Get
                ' Select Case compares modType with each Case label from the top and runs the
                ' first that matches. There is no Case Else, so an unmatched label, an empty
                ' string or Nothing leaves the Select and reaches End Get. A Get that executes no
                ' Return gives the Integer default, 0.
                Select Case frmMain.modType
                    ' Each label must equal the whole of modType, including the doubled space
                    ' after the colon and the doubled space before "(default)". For example,
                    ' "WARBAND: Native 1.143 (default)" written with single spaces matches no Case
                    ' and yields 0.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 25
                    Case "WARBAND:  Native 1.134"
                        Return 25
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 25
                    ' Three Brytenwalda labels (1.332, 1.335 and 1.36) are listed in every Select
                    ' Case property here, all with the same value. The If chains further down test
                    ' only 1.332.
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
                    ' Four Prophesy of Pendor labels appear in each Select Case property, and each
                    ' gives the same value as the rest of that property's list.
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 25
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 25
                    ' Both WF&S labels return 25, like the Warband entries. Here the 1.138 - 1.139
                    ' label has no "(default)" suffix. The If chains further down test a different
                    ' spelling that carries that suffix, so the two kinds of property do not
                    ' accept the same WF&S text.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 25
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 25
                    ' The single first-game label also returns 25. Every branch returns the same
                    ' value, so the cases could be reordered or merged into one comma-separated
                    ' Case without changing any result.
                    Case "M&B:  Native 1.011  (default)"
                        Return 25
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 21 for each of the same seventeen labels and 0 otherwise. ThrowingDaggersField
        ''' and ThrowingKnivesField return the same 21 from their own copies of the list, so
        ''' changing the value here leaves theirs unchanged.
        ''' </summary>
        Public ReadOnly Property ThrowingAxesField() As Integer
            Get
                ' As in SteelBoltsField, the label is matched exactly and there is no Case Else.
                ' An unknown mod falls through to End Get and reads as 0, which a caller cannot
                ' tell apart from a real 0.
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
        ''' Same seventeen labels, value 21. This list is separate from TutorialDaggersField below.
        ''' That property returns the same 21 but tests a shorter set of labels, so a mod can get 21
        ''' here and 0 there.
        ''' </summary>
        Public ReadOnly Property ThrowingDaggersField() As Integer
            Get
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
        ''' Same seventeen labels and value 21 as ThrowingAxesField and ThrowingDaggersField. A new
        ''' mod label must be added as a Case to every property in this structure. Otherwise each
        ''' property that lacks it returns 0 for that mod while the others return their number.
        ''' </summary>
        Public ReadOnly Property ThrowingKnivesField() As Integer
            Get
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
        ''' Throwing spears return 23 rather than the 21 of the other thrown items, for every listed
        ''' label. For example, "WARBAND:  Diplomacy 3.3.2" gives 23 here and 21 from
        ''' ThrowingAxesField.
        ''' </summary>
        Public ReadOnly Property ThrowingSpearsField() As Integer
            Get
                ' Matching and the 0 result for unlisted text work as in SteelBoltsField.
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
                        Return 23
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 25 for each of the seventeen labels, the same value as SteelBoltsField, and 0
        ''' for anything else.
        ''' </summary>
        Public ReadOnly Property TutorialArrowsField() As Integer
            Get
                Select Case frmMain.modType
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
                    Case "M&B:  Native 1.011  (default)"
                        Return 25
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 27 for every listed label, the highest value in this file. For example,
        ''' "M&amp;B:  Native 1.011  (default)" gives 27 here, 25 from TutorialArrowsField and 21
        ''' from ThrowingKnivesField.
        ''' </summary>
        Public ReadOnly Property TutorialBoltsField() As Integer
            Get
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
                    ' This is the last Case. A modType that reaches End Select without a match
                    ' makes the property return 0.
                    Case "M&B:  Native 1.011  (default)"
                        Return 27
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Default stack of tutorial daggers for the selected version. It is 21 for every listed
        ''' entry and 0 for unlisted text.
        ''' </summary>
        Public ReadOnly Property TutorialDaggersField() As Integer
            Get
                ' This If/ElseIf chain tests fewer labels than the Select Case properties above.
                ' "Brytenwalda 1.335", "Brytenwalda 1.36", "Prophesy of Pendor 3.41" and both WF&S
                ' labels used above have no branch here. Each of them reaches End If without a
                ' Return, so the property gives 0. frmMain.modType is read again by each ElseIf
                ' until one test matches.
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then
                    ' The first matching test wins. Every branch returns 21, so the order of the
                    ' tests only changes how many comparisons run before a match.
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Native 1.134" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Custom Commander 1.326" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then
                    ' This is the last Warband label the chain tests; later Warband labels fall
                    ' through to 0.
                    Return 21

                    '########################  EXPANSION 2  ##########################

                ElseIf frmMain.modType = "WF&S:  Native 1.138 - 1.139  (default)" Then
                    ' Reached only when modType is exactly "WF&S:  Native 1.138 - 1.139
                    ' (default)", with the "(default)" suffix. The text "WF&S:  Native 1.138 -
                    ' 1.139" that the Select Case properties accept does not match here and gives
                    ' 0. The same holds for "WF&S:  Native 1.143  (default)", which is not tested
                    ' at all.
                    Return 21

                    '########################  FIRST GAME  ###########################

                ElseIf frmMain.modType = "M&B:  Native 1.011  (default)" Then
                    ' The first-game label is the final test. Any other text leaves the chain
                    ' without a Return and yields the Integer default 0.
                    Return 21

                End If
            End Get
        End Property

        ''' <summary>
        ''' Default stack of war darts for the selected version. It is 23 for every listed entry and
        ''' 0 for unlisted text.
        ''' </summary>
        Public ReadOnly Property WarDartsField() As Integer
            Get
                ' Tests the same label set as TutorialDaggersField but returns 23 instead of 21.
                ' So "WARBAND:  Brytenwalda 1.36" gives 0 here, while ThrowingSpearsField gives 23
                ' for the same text.
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then
                    ' The value is shared by every branch of this chain, so changing it for one
                    ' mod means editing only that mod's Return.
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Native 1.134" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Custom Commander 1.326" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then
                    Return 23
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then
                    Return 23

                    '########################  EXPANSION 2  ##########################

                ElseIf frmMain.modType = "WF&S:  Native 1.138 - 1.139  (default)" Then
                    ' Matches only the spelling that ends in "  (default)"; the WF&S text accepted
                    ' by the Select Case properties falls through to 0, as in
                    ' TutorialDaggersField.
                    Return 23

                    '########################  FIRST GAME  ###########################

                ElseIf frmMain.modType = "M&B:  Native 1.011  (default)" Then
                    Return 23

                End If
            End Get
        End Property

        ''' <summary>
        ''' Default stack of cartridges for the selected version. It is 21 for every listed entry
        ''' and 0 for unlisted text. As with the other properties here, a caller cannot tell a real
        ''' stack size from an unknown version except by the 0.
        ''' </summary>
        Public ReadOnly Property CartridgesField() As Integer
            Get
                ' Uses the same shortened list as the two properties above, with 21 per match. For
                ' example, "WARBAND:  Floris Mod Pack 2.40" gives 21, while "WARBAND:  Prophesy of
                ' Pendor 3.41" gives 0 because no ElseIf tests it.
                If frmMain.modType = "WARBAND:  Native 1.143  (default)" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Native 1.134" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  1257 AD 0.95pre10" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Brytenwalda 1.332" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Custom Commander 1.326" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Diplomacy 3.3.2" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.30" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Floris Mod Pack 2.40" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.204" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.205" Then
                    Return 21
                ElseIf frmMain.modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then
                    Return 21

                    '########################  EXPANSION 2  ##########################

                ElseIf frmMain.modType = "WF&S:  Native 1.138 - 1.139  (default)" Then
                    Return 21

                    '########################  FIRST GAME  ###########################

                ElseIf frmMain.modType = "M&B:  Native 1.011  (default)" Then
                    ' This is the last branch. A label not caught by any test above ends the Get
                    ' with the Integer default 0, the same result as an empty or Nothing modType.
                    Return 21

                End If
            End Get
        End Property

    End Structure

End Class
End Namespace
