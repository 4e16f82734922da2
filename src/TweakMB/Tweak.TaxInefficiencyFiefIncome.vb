' Supplies per-mod integer constants for two groups of tweaks, tax inefficiency and fief income,
' by looking up the mod name held in frmMain.modType. Each property is a read-only getter that
' reads that shared global again on every call and matches it against a fixed list of mod labels
' in a Select Case. Results therefore follow the current selection at once and do not depend on
' any instance state, so frmMain.modType must be set before any value is read. A name missing from
' the list leaves Value at the Integer default of 0, while the M&B entry gives -1 in every
' property except DividerForCalc.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _TaxInefficiency

        ''' <summary>
        ''' Returns 117 for every Warband and WF&amp;S label in the list and -1 for the M&amp;B
        ''' label, so the only split here is between the M&amp;B entry and the rest.
        ''' </summary>
        Public ReadOnly Property PercentInefficiencyGoodField As Integer
            Get
                ' Value starts at 0 and is returned as is when no Case matches, so an unlisted mod
                ' name gives 0 rather than an error.
                Dim Value As Integer
                ' Each Case must equal modType as a whole string, including the double space after
                ' the colon and the "  (default)" suffix. A label written with different spacing
                ' falls through to 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Value = 117
                    Case "WARBAND:  Native 1.134" : Value = 117
                    Case "WARBAND:  1257 AD 0.95pre10" : Value = 117
                    Case "WARBAND:  Brytenwalda 1.332" : Value = 117
                    Case "WARBAND:  Brytenwalda 1.335" : Value = 117
                    Case "WARBAND:  Brytenwalda 1.36" : Value = 117
                    Case "WARBAND:  Custom Commander 1.326" : Value = 117
                    Case "WARBAND:  Diplomacy 3.3.2" : Value = 117
                    Case "WARBAND:  Floris Mod Pack 2.30" : Value = 117
                    Case "WARBAND:  Floris Mod Pack 2.40" : Value = 117
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Value = 117
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Value = 117
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Value = 117
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Value = 117
                    Case "WF&S:  Native 1.143  (default)" : Value = 117
                    Case "WF&S:  Native 1.138 - 1.139" : Value = 117
                    ' -1 keeps the M&B entry apart from the 0 that an unknown name produces, so a
                    ' caller can tell the two cases apart.
                    Case "M&B:  Native 1.011  (default)" : Value = -1
                End Select
                Return Value
            End Get
        End Property

        ''' <summary>
        ''' Uses the same label list as the property above, with 145 for every Warband and WF&amp;S
        ''' label. A mod added to the program needs a Case here and in every other property, or that
        ''' property returns 0 for it.
        ''' </summary>
        Public ReadOnly Property PercentInefficiencyPoorField As Integer
            Get
                Dim Value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Value = 145
                    Case "WARBAND:  Native 1.134" : Value = 145
                    Case "WARBAND:  1257 AD 0.95pre10" : Value = 145
                    Case "WARBAND:  Brytenwalda 1.332" : Value = 145
                    Case "WARBAND:  Brytenwalda 1.335" : Value = 145
                    Case "WARBAND:  Brytenwalda 1.36" : Value = 145
                    Case "WARBAND:  Custom Commander 1.326" : Value = 145
                    Case "WARBAND:  Diplomacy 3.3.2" : Value = 145
                    Case "WARBAND:  Floris Mod Pack 2.30" : Value = 145
                    Case "WARBAND:  Floris Mod Pack 2.40" : Value = 145
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Value = 145
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Value = 145
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Value = 145
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Value = 145
                    Case "WF&S:  Native 1.143  (default)" : Value = 145
                    Case "WF&S:  Native 1.138 - 1.139" : Value = 145
                    Case "M&B:  Native 1.011  (default)" : Value = -1
                End Select
                Return Value
            End Get
        End Property

    End Structure

    Partial Public Structure _FiefIncome
        Dim BaseIncomeVillage As String
        Dim BaseIncomeTown As String
        Dim BaseIncomeCastle As String
        Dim Divider As String

        ''' <summary>
        ''' The village value is 41 for most labels, 46 for the four Prophesy of Pendor labels, 34
        ''' for WF&amp;S 1.143 and -1 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property BaseIncomeVillageField As Integer
            Get
                Dim Value As Integer

                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Value = 41
                    Case "WARBAND:  Native 1.134" : Value = 41
                    Case "WARBAND:  1257 AD 0.95pre10" : Value = 41
                    Case "WARBAND:  Brytenwalda 1.332" : Value = 41
                    Case "WARBAND:  Brytenwalda 1.335" : Value = 41
                    Case "WARBAND:  Brytenwalda 1.36" : Value = 41
                    Case "WARBAND:  Custom Commander 1.326" : Value = 41
                    Case "WARBAND:  Diplomacy 3.3.2" : Value = 41
                    Case "WARBAND:  Floris Mod Pack 2.30" : Value = 41
                    Case "WARBAND:  Floris Mod Pack 2.40" : Value = 41
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Value = 46
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Value = 46
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Value = 46
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Value = 46
                    ' The two WF&S labels differ: 1.143 gives 34 while 1.138 - 1.139 keeps the
                    ' Warband value of 41. Each label has its own Case, so changing one leaves the
                    ' other as it is.
                    Case "WF&S:  Native 1.143  (default)" : Value = 34
                    Case "WF&S:  Native 1.138 - 1.139" : Value = 41
                    Case "M&B:  Native 1.011  (default)" : Value = -1
                End Select

                Return Value

            End Get
        End Property

        ''' <summary>
        ''' Follows the same grouping as the village value: 65 for most labels, 86 for Prophesy of
        ''' Pendor, 58 for WF&amp;S 1.143 and -1 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property BaseIncomeTownField As Integer
            Get
                Dim Value As Integer

                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Value = 65
                    Case "WARBAND:  Native 1.134" : Value = 65
                    Case "WARBAND:  1257 AD 0.95pre10" : Value = 65
                    Case "WARBAND:  Brytenwalda 1.332" : Value = 65
                    Case "WARBAND:  Brytenwalda 1.335" : Value = 65
                    Case "WARBAND:  Brytenwalda 1.36" : Value = 65
                    Case "WARBAND:  Custom Commander 1.326" : Value = 65
                    Case "WARBAND:  Diplomacy 3.3.2" : Value = 65
                    Case "WARBAND:  Floris Mod Pack 2.30" : Value = 65
                    Case "WARBAND:  Floris Mod Pack 2.40" : Value = 65
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Value = 86
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Value = 86
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Value = 86
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Value = 86
                    Case "WF&S:  Native 1.143  (default)" : Value = 58
                    Case "WF&S:  Native 1.138 - 1.139" : Value = 65
                    Case "M&B:  Native 1.011  (default)" : Value = -1

                End Select

                Return Value

            End Get
        End Property

        ''' <summary>
        ''' Follows the same grouping again: 54 for most labels, 67 for Prophesy of Pendor, 47 for
        ''' WF&amp;S 1.143 and -1 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property BaseIncomeCastleField As Integer
            Get
                Dim Value As Integer

                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Value = 54
                    Case "WARBAND:  Native 1.134" : Value = 54
                    Case "WARBAND:  1257 AD 0.95pre10" : Value = 54
                    Case "WARBAND:  Brytenwalda 1.332" : Value = 54
                    Case "WARBAND:  Brytenwalda 1.335" : Value = 54
                    Case "WARBAND:  Brytenwalda 1.36" : Value = 54
                    Case "WARBAND:  Custom Commander 1.326" : Value = 54
                    Case "WARBAND:  Diplomacy 3.3.2" : Value = 54
                    Case "WARBAND:  Floris Mod Pack 2.30" : Value = 54
                    Case "WARBAND:  Floris Mod Pack 2.40" : Value = 54
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Value = 67
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Value = 67
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Value = 67
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Value = 67
                    Case "WF&S:  Native 1.143  (default)" : Value = 47
                    Case "WF&S:  Native 1.138 - 1.139" : Value = 54
                    Case "M&B:  Native 1.011  (default)" : Value = -1

                End Select

                Return Value

            End Get
        End Property

        ''' <summary>
        ''' The grouping differs from the income values. The three Brytenwalda labels give 167
        ''' instead of the common 85, Prophesy of Pendor gives 114, WF&amp;S 1.143 gives 78 and
        ''' M&amp;B gives -1.
        ''' </summary>
        Public ReadOnly Property DividerField As Integer
            Get
                Dim Value As Integer

                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Value = 85
                    Case "WARBAND:  Native 1.134" : Value = 85
                    Case "WARBAND:  1257 AD 0.95pre10" : Value = 85
                    ' Brytenwalda is set apart only in this property. Its three labels take the
                    ' common value in all the income properties and in DividerForCalc.
                    Case "WARBAND:  Brytenwalda 1.332" : Value = 167
                    Case "WARBAND:  Brytenwalda 1.335" : Value = 167
                    Case "WARBAND:  Brytenwalda 1.36" : Value = 167
                    Case "WARBAND:  Custom Commander 1.326" : Value = 85
                    Case "WARBAND:  Diplomacy 3.3.2" : Value = 85
                    Case "WARBAND:  Floris Mod Pack 2.30" : Value = 85
                    Case "WARBAND:  Floris Mod Pack 2.40" : Value = 85
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Value = 114
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Value = 114
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Value = 114
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Value = 114
                    Case "WF&S:  Native 1.143  (default)" : Value = 78
                    Case "WF&S:  Native 1.138 - 1.139" : Value = 85
                    Case "M&B:  Native 1.011  (default)" : Value = -1

                End Select

                Return Value

            End Get
        End Property

        ''' <summary>
        ''' Kept apart from DividerField, and the two are not derived from each other. For example,
        ''' Brytenwalda 1.36 gives 167 here in DividerField but 120 in DividerForCalc, and Prophesy
        ''' of Pendor 3.41 gives 114 against 360.
        ''' </summary>
        Public ReadOnly Property DividerForCalc As Integer
            Get
                Dim Value As Integer

                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Value = 120
                    Case "WARBAND:  Native 1.134" : Value = 120
                    Case "WARBAND:  1257 AD 0.95pre10" : Value = 120
                    Case "WARBAND:  Brytenwalda 1.332" : Value = 120
                    Case "WARBAND:  Brytenwalda 1.335" : Value = 120
                    Case "WARBAND:  Brytenwalda 1.36" : Value = 120
                    Case "WARBAND:  Custom Commander 1.326" : Value = 120
                    Case "WARBAND:  Diplomacy 3.3.2" : Value = 120
                    Case "WARBAND:  Floris Mod Pack 2.30" : Value = 120
                    Case "WARBAND:  Floris Mod Pack 2.40" : Value = 120
                    ' The four Prophesy of Pendor labels give 360, three times the common 120.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Value = 360
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Value = 360
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Value = 360
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Value = 360
                    ' WF&S 1.143 gives 110 while WF&S 1.138 - 1.139 gives 120, in line with the
                    ' lower WF&S 1.143 values in the other fief properties.
                    Case "WF&S:  Native 1.143  (default)" : Value = 110
                    Case "WF&S:  Native 1.138 - 1.139" : Value = 120
                    ' Unlike every other property in this file, the M&B label gives a real value
                    ' of 120 here instead of -1. A caller that treats -1 as "not supported" will
                    ' not see that marker from this getter.
                    Case "M&B:  Native 1.011  (default)" : Value = 120

                End Select

                ' As in the other getters, an unmatched modType reaches this line with Value still
                ' 0. Any caller that divides by this result would then divide by zero.
                Return Value

            End Get
        End Property

    End Structure

End Class
End Namespace
