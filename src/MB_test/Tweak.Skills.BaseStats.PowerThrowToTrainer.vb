' Supplies a fixed base value for each of ten skills, chosen by the mod type currently held in
' frmMain.modType. Each read-only property of the _Skills structure reads that selection again on
' every access and runs it through its own Select Case, so nothing is cached and the only shared
' state is frmMain.modType itself. For each of the thirteen listed labels, every property returns
' 3. Any other text falls to an empty Case Else, where the getter ends without a Return and Visual
' Basic yields the Integer default of 0. Callers may read the properties in any order and at any
' time.
Namespace MB_test
Partial Public Class Tweak

#Region "Properties"
#Region "Struct"
    Partial Public Structure _Skills
        ''' <summary>
        ''' Returns 3 when frmMain.modType equals one of the thirteen labels below and 0 otherwise.
        ''' A label must match as a whole string, including the doubled space after the colon and
        ''' the parenthesized suffix, so text with a single space after the colon would match
        ''' nothing and yield 0.
        ''' </summary>
        Public ReadOnly Property PowerThrowBaseStatField() As Integer
            Get
                ' The selection is read here on each call rather than stored, so changing
                ' frmMain.modType changes what the very next read returns.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' This branch has no statement, so control leaves the Select and reaches End
                    ' Get without a Return, and the property gives 0. For example, a mod type
                    ' missing from the list reads back as 0 rather than 3.
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' This property uses the same thirteen labels and returns the same 3 as the others.
        ''' Because every branch returns the same number, the Select only separates listed mod types
        ''' from unlisted ones. Giving one mod a different value for this skill means editing only
        ''' that Case.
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' Unlisted or misspelled mod types land here and produce 0.
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' A mod type added to the program needs its own Case line in this property and in each of
        ''' the other nine. If one is missed, only that skill reads 0 for the new type while the
        ''' rest still read 3.
        ''' </summary>
        Public ReadOnly Property RidingBaseStatField() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' An empty branch again, so the getter returns 0 for anything not matched
                    ' above.
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Cases are tested top to bottom, and the first equal label returns at once. The order of
        ''' the labels therefore does not change the result, provided no label appears twice. If one
        ''' did, only its first occurrence would ever be reached.
        ''' </summary>
        Public ReadOnly Property ShieldBaseStatField() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' Anything not matched above falls through to here and reads 0.
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' There is no setter and no backing field, so the structure carries no per-instance state
        ''' for this value. Two different _Skills instances give the same number for the same mod
        ''' type.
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' As in the other properties, reaching here without a match ends the getter
                    ' with 0.
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' The return type is Integer, so callers receive either 3 or 0 and never Nothing. An empty
        ''' mod type text matches none of the labels and reads 0.
        ''' </summary>
        Public ReadOnly Property SurgeryBaseStatField() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' Unmatched selections give 0 here.
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Worked case: when the selection equals the first label, the first Case matches and 3
        ''' comes back without the other twelve being compared. When it equals the last label, all
        ''' twelve earlier labels are compared first, and then 3 is returned.
        ''' </summary>
        Public ReadOnly Property TacticsBaseStatField() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' An empty branch, so any unlisted selection reads 0 for this skill.
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Labels with different prefixes before the colon all return 3. The prefix part of a label
        ''' therefore makes no difference to this value, only whether the whole label is present.
        ''' </summary>
        Public ReadOnly Property TrackingBaseStatField() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' No match ends the getter with the Integer default of 0.
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' This property follows the same rule as those above it: 3 for a listed label and 0 for
        ''' anything else. Nothing in this getter depends on any other property of the structure.
        ''' </summary>
        Public ReadOnly Property TradeBaseStatField() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' Unlisted selections reach here and give 0.
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is the last of the ten skill properties and has the same shape as the rest. Any
        ''' change to the label list should be repeated here so that all ten return matching results
        ''' for every mod type.
        ''' </summary>
        Public ReadOnly Property TrainerBaseStatField() As Integer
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' The final empty branch: an unmatched selection makes this property return 0,
                    ' like the other nine.
                    Case Else

                End Select
            End Get
        End Property

    End Structure
#End Region
#End Region

End Class
End Namespace
