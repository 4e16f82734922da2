' Seven read-only Integer properties turn the text in frmMain.modType into a number, one property
' per skill-related value. Each getter compares that text against the same seventeen fixed labels
' in a Select Case and returns 3 for every one of them. A label outside the table runs no Case,
' the getter ends without a Return, and Visual Basic hands back Integer's default of 0. No
' instance field of the structure is read, so a default-constructed _Skills gives the same answers
' as any other instance. The only shared state is modType, which is read again on every access.
Namespace TweakMB
Partial Public Class Tweak
    Partial Structure _Skills
        ''' <summary>
        ''' The value is found by an exact text match on the selected mod label. For example,
        ''' "WARBAND:  Native 1.134" hits the second Case and returns 3. "WARBAND: Native 1.134",
        ''' with one space after the colon, matches nothing and yields 0.
        ''' </summary>
        Public ReadOnly Property ShieldBaseStatField() As Integer
            Get
                ' modType is read fresh on each get and nothing is cached, so a change to the
                ' form's selection shows up on the very next read.
                Select Case frmMain.modType
                    ' Every label has two spaces after the colon, and some have two spaces before
                    ' a parenthesis. A caller's string must reproduce that spacing exactly, or it
                    ' falls through to 0.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    ' This Case is one literal string, not a numeric range. A modType of "3.3"
                    ' alone, or one naming 3.301 alone, would not match it. Only the full text
                    ' with the hyphen and spaces does.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 3
                    Case "WF&S:  Native 1.143  (default)"
                        Return 3
                    ' As with the hyphenated label above, this compares the whole string "1.138 -
                    ' 1.139". It does not use a Visual Basic Case range, which would need the To
                    ' keyword.
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 3
                    ' The final entry, like the sixteen before it, returns 3. There is no Case
                    ' Else, so leaving a label out of this list makes the property return 0 rather
                    ' than raise an error.
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This getter uses the same seventeen labels, in the same order, as ShieldBaseStatField,
        ''' and gives the same result for each. A label added to one property's table gives 3 there
        ''' but 0 here until it is added here too.
        ''' </summary>
        Public ReadOnly Property TacticsBaseStatField() As Integer
            Get
                ' The labels are tested top to bottom and the first match returns at once. All the
                ' strings are distinct, so order does not change the result.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 3
                    ' The labels differ by their prefix, so the two "Native 1.143  (default)"
                    ' entries are separate Cases. Each needs its full prefix to match.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This getter follows the same lookup. A selected label in the table returns 3, and
        ''' anything else, including an empty string, returns 0.
        ''' </summary>
        Public ReadOnly Property SurgeryBaseStatField() As Integer
            Get
                ' Select Case on a String needs no Nothing check here. A Nothing modType matches
                ' none of the non-empty labels and falls through to 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 3
                    Case "WF&S:  Native 1.143  (default)"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This property has the same table and the same fall-through result. A caller that must
        ''' tell an unlisted mod apart from a real value should treat 0 as "not found", since no
        ''' listed label returns 0.
        ''' </summary>
        Public ReadOnly Property SpottingBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 3
                    Case "WF&S:  Native 1.143  (default)"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This getter repeats the lookup with the same labels. Changing the value for one mod
        ''' means editing its Case here, and separately in each of the other six properties if they
        ''' must stay equal.
        ''' </summary>
        Public ReadOnly Property RidingBaseStatField() As Integer
            Get
                ' Evaluating modType once at the Select means the comparisons below all see the
                ' same string, even if the form's field changes during the getter.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 3
                    Case "WF&S:  Native 1.143  (default)"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This property uses the same mapping. It gives 3 for each of the seventeen labels below
        ''' and 0 for any other text.
        ''' </summary>
        Public ReadOnly Property PowerThrowBaseStatField() As Integer
            Get
                ' The label is read only from frmMain. The structure holds no copy, so tests or
                ' callers that need a particular result must set the form's modType first.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 3
                    Case "WF&S:  Native 1.143  (default)"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This is the last of the seven lookups and has the same table. A mod label missing from
        ''' all seven properties reads 0 from every one of them.
        ''' </summary>
        Public ReadOnly Property PrisonerManagementBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 3
                    Case "WF&S:  Native 1.143  (default)"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 3
                    ' The final Return ends the getter for this label. Only text that skips every
                    ' Case reaches End Get without a Return and produces 0.
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                End Select
            End Get
        End Property
    End Structure
End Class
End Namespace
