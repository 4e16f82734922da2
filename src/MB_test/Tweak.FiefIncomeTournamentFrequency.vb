Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _FiefIncome
        'STORED AS DAILY INCOME
        Public ReadOnly Property BaseIncomeVillageField() As Integer
            Get
                ' The village value is 41 for most labels. A modType outside this list returns 0,
                ' because the getter ends without a Return.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 41
                    Case "WARBAND:  Native 1.134" : Return 41
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 41
                    Case "WARBAND:  Brytenwalda 1.332" : Return 41
                    Case "WARBAND:  Custom Commander 1.326" : Return 41
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 41
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 41
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 41
                    ' These three labels are the only ones that raise the village value, to 46.
                    ' They also differ in the town and castle tables, so change the three tables
                    ' together when adding or editing a label.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 46
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 41
                    ' The last label gets -1 in all three income tables and in DividerField. This
                    ' keeps it apart from the 0 that an unmatched string produces.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        'STORED AS DAILY INCOME
        Public ReadOnly Property BaseIncomeTownField() As Integer
            Get
                ' The town table has the same label order and grouping as the village table: 65
                ' for the common group and 86 for the three raised labels.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 65
                    Case "WARBAND:  Native 1.134" : Return 65
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 65
                    Case "WARBAND:  Brytenwalda 1.332" : Return 65
                    Case "WARBAND:  Custom Commander 1.326" : Return 65
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 65
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 65
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 65
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 86
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 86
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 86
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 65
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        'STORED AS DAILY INCOME
        Public ReadOnly Property BaseIncomeCastleField() As Integer
            Get
                ' The castle table has the same grouping: 54 for the common group and 67 for the
                ' three raised labels.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 54
                    Case "WARBAND:  Native 1.134" : Return 54
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 54
                    Case "WARBAND:  Brytenwalda 1.332" : Return 54
                    Case "WARBAND:  Custom Commander 1.326" : Return 54
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 54
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 54
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 54
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 67
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 67
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 67
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 54
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This table does not follow the income grouping exactly. One label returns 167 even
        ''' though it shares 85 with the common group in the other tables.
        ''' </summary>
        Public ReadOnly Property DividerField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 85
                    Case "WARBAND:  Native 1.134" : Return 85
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 85
                    Case "WARBAND:  Brytenwalda 1.332" : Return 167
                    Case "WARBAND:  Custom Commander 1.326" : Return 85
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 85
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 85
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 85
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 114
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 114
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 114
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 85
                    ' The last label returns -1 here, but DividerForCalc and MultiplierForCalc
                    ' give it ordinary positive values. So it only gets the -1 marker in the four
                    ' tables above.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' For every matched label this value is six times MultiplierForCalc: 120 = 6 × 20, and 360
        ''' = 6 × 60. Editing one of the pair without the other changes that ratio for the label.
        ''' </summary>
        Public ReadOnly Property DividerForCalc() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 120
                    Case "WARBAND:  Native 1.134" : Return 120
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 120
                    Case "WARBAND:  Brytenwalda 1.332" : Return 120
                    Case "WARBAND:  Custom Commander 1.326" : Return 120
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 120
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 120
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 120
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 360
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 360
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 360
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 120
                    ' This label returns 120 here, unlike the -1 it returns in the income and
                    ' DividerField tables.
                    Case "M&B:  Native 1.011  (default)" : Return 120
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This is the partner of DividerForCalc. It uses the same three-way split, with 60 for the
        ''' raised labels and 20 for all others. An unmatched modType gives 0 in both properties.
        ''' </summary>
        Public ReadOnly Property MultiplierForCalc() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 20
                    Case "WARBAND:  Native 1.134" : Return 20
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 20
                    Case "WARBAND:  Brytenwalda 1.332" : Return 20
                    Case "WARBAND:  Custom Commander 1.326" : Return 20
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 20
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 20
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 60
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 60
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 60
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 20
                    Case "M&B:  Native 1.011  (default)" : Return 20
                End Select
            End Get
        End Property

    End Structure


    ''' <summary>
    ''' Pairs four public String fields with four computed Integer properties. Across every label
    ''' the integers keep fixed gaps from ChanceOfGettingTournamentField: MaxDays is 10 above it,
    ''' MinDays is 9 above it and ThresholdForAdding is 9 below it.
    ''' </summary>
    Public Structure _TournamentFrequency
        ''' <summary>
        ''' Nothing in this file assigns or reads this string. The Integer property below does not
        ''' depend on it.
        ''' </summary>
        Public ChanceOfGettingTournament As String
        Public ReadOnly Property ChanceOfGettingTournamentField() As Integer
            Get
                ' The common group returns 332. One label returns 333, the raised group returns
                ' 428 and the last label returns 300. An unmatched modType returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 332
                    Case "WARBAND:  Native 1.134" : Return 332
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 332
                    ' This label is exactly one higher than the common group in all four
                    ' tournament tables (333, 343, 342, 324). The same offsets therefore hold for
                    ' it.
                    Case "WARBAND:  Brytenwalda 1.332" : Return 333
                    Case "WARBAND:  Custom Commander 1.326" : Return 332
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 332
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 332
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 332
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 428
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 428
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 428
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 332
                    Case "M&B:  Native 1.011  (default)" : Return 300
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Like ChanceOfGettingTournament, this string field is independent of the Integer property
        ''' that follows it.
        ''' </summary>
        Public MaxDays As String
        Public ReadOnly Property MaxDaysField() As Integer
            Get
                ' Each row is ChanceOfGettingTournamentField plus 10. For example, 332 gives 342,
                ' 428 gives 438 and 300 gives 310. Keep that gap if either table changes.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 342
                    Case "WARBAND:  Native 1.134" : Return 342
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 342
                    Case "WARBAND:  Brytenwalda 1.332" : Return 343
                    Case "WARBAND:  Custom Commander 1.326" : Return 342
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 342
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 342
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 342
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 438
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 438
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 438
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 342
                    Case "M&B:  Native 1.011  (default)" : Return 310
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This string field is also unused by the property below it.
        ''' </summary>
        Public MinDays As String
        Public ReadOnly Property MinDaysField() As Integer
            Get
                ' Each row is one less than MaxDaysField for the same label, so MinDays never
                ' exceeds MaxDays for a matched label. For example, 342 gives 341 and 310 gives
                ' 309.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 341
                    Case "WARBAND:  Native 1.134" : Return 341
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 341
                    Case "WARBAND:  Brytenwalda 1.332" : Return 342
                    Case "WARBAND:  Custom Commander 1.326" : Return 341
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 341
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 341
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 341
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 437
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 437
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 437
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 341
                    Case "M&B:  Native 1.011  (default)" : Return 309
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This string field is likewise separate from the Integer property that follows it.
        ''' </summary>
        Public ThresholdForAddingTournament As String
        Public ReadOnly Property ThresholdForAddingTournamentField() As Integer
            Get
                ' Each row is ChanceOfGettingTournamentField minus 9. For example, 332 gives 323,
                ' 428 gives 419 and 300 gives 291.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 323
                    Case "WARBAND:  Native 1.134" : Return 323
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 323
                    Case "WARBAND:  Brytenwalda 1.332" : Return 324
                    Case "WARBAND:  Custom Commander 1.326" : Return 323
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 323
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 323
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 323
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 419
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 419
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 419
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 323
                    ' In the tournament tables the last label gets ordinary positive values, not
                    ' the -1 it gets in most fief income tables.
                    Case "M&B:  Native 1.011  (default)" : Return 291
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
