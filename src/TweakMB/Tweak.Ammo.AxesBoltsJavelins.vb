' Maps the mod chosen in frmMain.modType to a fixed integer for each of seven ammunition kinds,
' exposed as read-only properties of the _Ammo structure. Each getter reads frmMain.modType on
' every access and runs it through a Select Case over the same list of mod label strings. When a
' label matches, the getter returns that property's constant. Nothing is cached in the structure,
' so a change to modType shows up on the next read with no reset call needed. A label missing from
' a getter's list yields 0 instead of raising an error.
Namespace TweakMB
Partial Public Class Tweak
    Partial Public Structure _Ammo
        ''' <summary>
        ''' Returns 21 for every listed mod label and 0 for anything else; for example, with modType
        ''' set to "WARBAND:  Diplomacy 3.3.2" the Diplomacy case matches and the getter returns 21.
        ''' </summary>
        Public ReadOnly Property LightThrowingAxesField As Integer
            Get
                ' Select Case on strings compares under the project's Option Compare setting, so
                ' each label must match character for character, including the double space after
                ' the colon and before "(default)"; "WARBAND: Native 1.143 (default)" written with
                ' single spaces matches no case here and falls through to 0.
                Select Case frmMain.modType
                    'Structure
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Every label in this getter currently returns the same number, so the
                        ' Select only separates listed mods from unlisted ones; to give one mod a
                        ' different value, edit just its Return line.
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

                    ' The WF&S labels form their own group apart from the WARBAND ones, even where
                    ' the Native version number is the same, because the prefix is part of the
                    ' compared string; here they still return 21.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 21
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 21

                    ' The one M&B label is matched the same way as the others and gets the same
                    ' 21, so this getter gives no different result for it.
                    Case "M&B:  Native 1.011  (default)"
                        Return 21
                End Select
                ' Reached only when no Case matched; to support a new mod, add its label to this
                ' getter and to each other getter in the structure, or it will read 0 in every
                ' getter that lacks it.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Uses the same label list and constant as LightThrowingAxesField, so the two return equal
        ''' values for every mod today: 21 when listed, 0 otherwise. Each keeps its own Case list,
        ''' so a per-mod change in one does not carry over to the other.
        ''' </summary>
        Public ReadOnly Property HeavyThrowingAxesField As Integer
            Get
                Select Case frmMain.modType
                    'Structure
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
                ' Same fallback as the other getters: an unlisted label gives 0 here even if it is
                ' listed in another property.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Returns 27 for each listed label, the largest constant in the structure; with modType
        ''' set to "WF&amp;S:  Native 1.138 - 1.139" the WF&amp;S case matches and the getter
        ''' returns 27.
        ''' </summary>
        Public ReadOnly Property BoltsField As Integer
            Get
                Select Case frmMain.modType
                    'Structure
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

                    Case "M&B:  Native 1.011  (default)"
                        Return 27
                End Select
                ' An unmatched label gives 0 here, not 27, so callers can tell an unrecognised mod
                ' from a listed one by this result.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Returns 23 for every listed label, the same value and the same list as DartsField and
        ''' JavelinsField; the three stay equal only as long as all three getters are edited
        ''' together.
        ''' </summary>
        Public ReadOnly Property JaridsField As Integer
            Get
                Select Case frmMain.modType
                    'Structure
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
                ' Falls through to 0 when modType matches none of the labels above.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Shares the constant 23 with JaridsField and JavelinsField; for example, with modType set
        ''' to "M&amp;B:  Native 1.011  (default)" all three return 23, and with an unlisted label
        ''' all three return 0.
        ''' </summary>
        Public ReadOnly Property DartsField As Integer
            Get
                Select Case frmMain.modType
                    'Structure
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
                ' Unmatched labels give 0, as in every other getter in the structure.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Returns 23 for each listed label; the label checks are repeated here on their own, so
        ''' the order of the Case lines does not matter, since no two labels are the same string.
        ''' </summary>
        Public ReadOnly Property JavelinsField As Integer
            Get
                Select Case frmMain.modType
                    'Structure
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
                ' Falls through to 0 when no label matched.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Returns 25 for every listed label, a constant used by no other property here; with
        ''' modType set to "WARBAND:  Prophesy of Pendor 3.41" it returns 25.
        ''' </summary>
        Public ReadOnly Property KhergitArrowsField As Integer
            Get
                Select Case frmMain.modType
                    'Structure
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
                ' Reached only for a label outside the list above; like every getter in this
                ' structure it returns 0 instead of raising an error, so any caller that needs a
                ' nonzero value must check for 0 itself.
                Return 0
            End Get
        End Property
    End Structure


End Class
End Namespace
