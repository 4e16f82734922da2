' Maps the currently selected mod label to a fixed integer for each of ten read-only properties on
' the nested _Ammo structure. Each getter reads frmMain.modType at the moment it is called and
' compares it with the same thirteen label strings in a Select Case. It then returns a literal.
' Within any one property all thirteen labels give the same number, so the label only decides
' between that number and zero. Nothing is cached or stored, so results follow whatever modType
' holds when the property is read, and the properties can be read in any order.
Namespace MB_test
Partial Public Class Tweak
    Partial Structure _Ammo
        ''' <summary>
        ''' Returns 23 for any of the thirteen recognised labels and 0 for anything else.
        ''' PracticeJavelinsField returns the same 23, but each property holds its own literal, so
        ''' changing one leaves the other as it is.
        ''' </summary>
        Public ReadOnly Property JavelinsField() As Integer
            Get
                ' The whole string must match, including the two spaces after the colon and the
                ' two spaces before "(default)". For example, "WARBAND: Native 1.143 (default)"
                ' written with single spaces matches no case and falls through to 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Cases are tested top to bottom and the first match returns. The labels
                        ' are all distinct, so to give one mod a different number, change only
                        ' that label's Return line.
                        Return 23
                    Case "WARBAND:  Native 1.134"
                        Return 23
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 23
                    Case "WARBAND:  Brytenwalda 1.332"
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 23
                    Case "M&B:  Native 1.011  (default)"
                        Return 23
                    Case Else
                        ' Nothing returned from an Integer property becomes 0. No listed case in
                        ' this file returns 0, so a 0 from any of these properties means modType
                        ' matched none of the labels. An empty string also ends up here.
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 25 for every recognised label, the same value PracticeArrowsField and
        ''' PracticeArrows2Field return. Each of the three keeps a separate literal, so they can
        ''' drift apart if only one is edited.
        ''' </summary>
        Public ReadOnly Property KhergitArrowsField() As Integer
            Get
                ' Adding a new mod label means adding a Case to each of the ten getters in this
                ' structure. If the label is added to only some of them, the others return 0 for
                ' that mod.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 25
                    Case "WARBAND:  Native 1.134"
                        Return 25
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 25
                    Case "WARBAND:  Brytenwalda 1.332"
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 25
                    Case "M&B:  Native 1.011  (default)"
                        Return 25
                    Case Else
                        ' An unmatched label turns the 25 above into 0. A caller that uses this
                        ' value without checking would work with zero.
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 21 for each recognised label and 0 otherwise. PracticeDaggersField and
        ''' PracticeDaggers2Field share the value 21 but keep their own literals.
        ''' </summary>
        Public ReadOnly Property LightThrowingAxesField() As Integer
            Get
                ' modType is read again on every call, so two properties read one after another
                ' reflect whatever label is current at each read.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 21
                    Case "WARBAND:  Native 1.134"
                        Return 21
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.332"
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 21
                    Case "M&B:  Native 1.011  (default)"
                        Return 21
                    Case Else
                        ' Unmatched labels give 0 here instead of 21.
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 25 for each of the thirteen labels. The case list is identical to
        ''' KhergitArrowsField, so for a given modType both return 25 or both return 0.
        ''' </summary>
        Public ReadOnly Property PracticeArrowsField() As Integer
            Get
                ' Label text must stay identical across getters. A typo in one getter's copy of a
                ' label makes only that property return 0 for that mod, while the rest still
                ' return their values.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 25
                    Case "WARBAND:  Native 1.134"
                        Return 25
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 25
                    Case "WARBAND:  Brytenwalda 1.332"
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 25
                    Case "M&B:  Native 1.011  (default)"
                        Return 25
                    Case Else
                        ' Falls back to 0 when no label matches, for example when modType holds a
                        ' label not listed in this structure.
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Has the same label list and the same 25 as PracticeArrowsField. With one modType the two
        ''' properties always agree, unless one of them is edited alone.
        ''' </summary>
        Public ReadOnly Property PracticeArrows2Field() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 25
                    Case "M&B:  Native 1.011  (default)"
                        Return 25
                    Case Else
                        ' Same 0 fallback as the other getters.
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 27 for every recognised label, the largest value any property in this structure
        ''' returns. Any unrecognised label gives 0.
        ''' </summary>
        Public ReadOnly Property PracticeBoltsField() As Integer
            Get
                ' The thirteen labels cover several mod families. Each family's labels return the
                ' same number here, so this getter does not tell them apart.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 27
                    Case "WARBAND:  Native 1.134"
                        Return 27
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.332"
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 27
                    Case "M&B:  Native 1.011  (default)"
                        Return 27
                    Case Else
                        ' An unmatched modType turns the 27 into 0.
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Mirrors PracticeBoltsField: the same thirteen labels and the same 27. Reading both with
        ''' one modType gives equal results unless one is changed alone.
        ''' </summary>
        Public ReadOnly Property PracticeBolts2Field() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 27
                    Case "M&B:  Native 1.011  (default)"
                        Return 27
                    Case Else
                        ' Gives 0 for a label outside the thirteen, the same as
                        ' PracticeBoltsField.
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 21 for each recognised label, matching LightThrowingAxesField and
        ''' PracticeDaggers2Field. Otherwise it returns 0.
        ''' </summary>
        Public ReadOnly Property PracticeDaggersField() As Integer
            Get
                ' Select Case on a string compares the whole value against each label, so a label
                ' with extra text appended, such as a trailing space, does not match.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 21
                    Case "WARBAND:  Native 1.134"
                        Return 21
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.332"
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 21
                    Case "M&B:  Native 1.011  (default)"
                        Return 21
                    Case Else
                        ' Falls back to 0, which is indistinguishable from a stored 0 only because
                        ' no case here returns 0.
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Has the same labels and value as PracticeDaggersField. For any modType the pair returns
        ''' 21 or 0 together.
        ''' </summary>
        Public ReadOnly Property PracticeDaggers2Field() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 21
                    Case "M&B:  Native 1.011  (default)"
                        Return 21
                    Case Else
                        ' An unmatched label gives 0 instead of 21.
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 23 for each recognised label, the same as JavelinsField. An unlisted label gives
        ''' 0.
        ''' </summary>
        Public ReadOnly Property PracticeJavelinsField() As Integer
            Get
                ' This is the last of the ten getters. Its label list matches the other nine, so
                ' an edit to the recognised mods has to be repeated here as well.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 23
                    Case "WARBAND:  Native 1.134"
                        Return 23
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 23
                    Case "WARBAND:  Brytenwalda 1.332"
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 23
                    Case "M&B:  Native 1.011  (default)"
                        Return 23
                    Case Else
                        ' Unmatched labels return 0, which keeps this property consistent with the
                        ' fallback in every other getter in this structure.
                        Return Nothing
                End Select
            End Get
        End Property
    End Structure

End Class
End Namespace
