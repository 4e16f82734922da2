' Maps the game label held in frmMain.modType to fixed integer values for the armor, goods, horse
' and weapons categories of _Merchants. Each of the nine read-only properties is a lookup table
' written as a Select Case over the same thirteen labels, and it is evaluated again on every read.
' Nothing is cached in the structure, so changing the selected label changes every value returned
' at once. Goods, horse and weapons each come as a Max, Min and Threshold triple with fixed
' spacing between the three values, while armor has only a threshold. _FiefIncome holds four
' string fields and has no logic of its own.
Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _Merchants
        ''' <summary>
        ''' Returns 68 for the Native 1.143 label, 51 for the M&amp;B 1.011 label and 69 for each of
        ''' the other eleven labels. Unlike goods, horse and weapons, armor has no Max or Min
        ''' property. A new label needs its own Case here and in each of the other eight properties,
        ''' because any property without one returns 0 for it.
        ''' </summary>
        Public ReadOnly Property ArmorThresholdField As Integer
            Get
                ' The whole label string must match, including the two spaces after the colon and
                ' before the opening parenthesis. If the label is spelled differently, no Case
                ' matches and the Get ends without a Return, which yields Integer's default of 0.
                ' No listed case returns 0, so a result of 0 from any property here means the
                ' label was not recognised.
                Select Case frmMain.modType
                    ' Each branch returns at once, and every label appears only once, so the order
                    ' of the cases does not affect any result.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 68
                    Case "WARBAND:  Native 1.134"
                        Return 69
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 69
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 69
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 69
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 69
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 69
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 69
                    ' In all nine properties, the WF&S label gets exactly the same values as
                    ' Native 1.134.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 69
                    ' The M&B 1.011 label gets the lowest value of all labels in every one of the
                    ' nine properties.
                    Case "M&B:  Native 1.011  (default)"
                        Return 51
                End Select
            End Get
        End Property

        ''' <summary>
        ''' For every label this is one more than GoodsMinField, for example 245 against 244 for
        ''' Native 1.143 and 140 against 139 for the Pendor labels. Edit the three goods properties
        ''' together so that this spacing holds.
        ''' </summary>
        Public ReadOnly Property GoodsMaxField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' For goods, Native 1.143 is far above the other labels, 245 against 133.
                        ' For armor, horse and weapons it is one lower than the Native 1.134
                        ' group.
                        Return 245
                    Case "WARBAND:  Native 1.134"
                        Return 133
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 133
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 133
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 133
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 133
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 133
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 133
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' The three Pendor labels differ from the Native 1.134 group only in the
                        ' goods properties, where each value is 7 higher: 140, 139 and 135 against
                        ' 133, 132 and 128.
                        Return 140
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 140
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 140
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 133
                    Case "M&B:  Native 1.011  (default)"
                        Return 123
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Sits one below GoodsMaxField and four above GoodsThresholdField for the same label, for
        ''' example 132 between 133 and 128 for Native 1.134.
        ''' </summary>
        Public ReadOnly Property GoodsMinField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 244
                    Case "WARBAND:  Native 1.134"
                        Return 132
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 132
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 132
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 132
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 132
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 132
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 132
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 139
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 139
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 139
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 132
                    Case "M&B:  Native 1.011  (default)"
                        Return 122
                End Select
            End Get
        End Property

        ''' <summary>
        ''' For every label this is GoodsMinField minus 4: 244 minus 4 gives 240, 132 minus 4 gives
        ''' 128, 139 minus 4 gives 135 and 122 minus 4 gives 118. Change it only together with the
        ''' min and max values if that gap must hold.
        ''' </summary>
        Public ReadOnly Property GoodsThresholdField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 240
                    Case "WARBAND:  Native 1.134"
                        Return 128
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 128
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 128
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 128
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 128
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 128
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 128
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 135
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 135
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 135
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 128
                    Case "M&B:  Native 1.011  (default)"
                        Return 118
                End Select
            End Get
        End Property

        ''' <summary>
        ''' One more than HorseMinField for every label: 55 for Native 1.143, 56 for the eleven
        ''' labels that share values, and 41 for M&amp;B 1.011.
        ''' </summary>
        Public ReadOnly Property HorseMaxField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 55
                    Case "WARBAND:  Native 1.134"
                        Return 56
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 56
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 56
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 56
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 56
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 56
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 56
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 56
                    Case "M&B:  Native 1.011  (default)"
                        Return 41
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Sits between HorseMaxField and HorseThresholdField, one below the first and four above
        ''' the second, for example 55 between 56 and 51.
        ''' </summary>
        Public ReadOnly Property HorseMinField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 54
                    Case "WARBAND:  Native 1.134"
                        Return 55
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 55
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 55
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 55
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 55
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 55
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 55
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 55
                    Case "M&B:  Native 1.011  (default)"
                        Return 40
                End Select
            End Get
        End Property

        ''' <summary>
        ''' For every label this is HorseMinField minus 4: 54 minus 4 gives 50, 55 minus 4 gives 51
        ''' and 40 minus 4 gives 36. The same minus 4 rule holds for the goods and weapons
        ''' thresholds.
        ''' </summary>
        Public ReadOnly Property HorseThresholdField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 50
                    Case "WARBAND:  Native 1.134"
                        Return 51
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 51
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 51
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 51
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 51
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 51
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 51
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 51
                    Case "M&B:  Native 1.011  (default)"
                        Return 36
                End Select
            End Get
        End Property

        ''' <summary>
        ''' One more than WeaponsMinField for every label: 103 for Native 1.143, 104 for the eleven
        ''' labels that share values, and 81 for M&amp;B 1.011. The Pendor labels do not differ
        ''' here.
        ''' </summary>
        Public ReadOnly Property WeaponsMaxField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 103
                    Case "WARBAND:  Native 1.134"
                        Return 104
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 104
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 104
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 104
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 104
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 104
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 104
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 104
                    Case "M&B:  Native 1.011  (default)"
                        Return 81
                End Select
            End Get
        End Property

        ''' <summary>
        ''' One below WeaponsMaxField and four above WeaponsThresholdField for the same label, for
        ''' example 80 between 81 and 76 for M&amp;B 1.011.
        ''' </summary>
        Public ReadOnly Property WeaponsMinField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 102
                    Case "WARBAND:  Native 1.134"
                        Return 103
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 103
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 103
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 103
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 103
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 103
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 103
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 103
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 103
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 103
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 103
                    Case "M&B:  Native 1.011  (default)"
                        Return 80
                End Select
            End Get
        End Property

        ''' <summary>
        ''' For every label this is WeaponsMinField minus 4: 102 minus 4 gives 98, 103 minus 4 gives
        ''' 99 and 80 minus 4 gives 76.
        ''' </summary>
        Public ReadOnly Property WeaponsThresholdField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 98
                    Case "WARBAND:  Native 1.134"
                        Return 99
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 99
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 99
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 99
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 99
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 99
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 99
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 99
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 99
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 99
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 99
                    Case "M&B:  Native 1.011  (default)"
                        ' Like every property in this structure, this one has no Case Else, so an
                        ' unlisted label falls through to the default result of 0.
                        Return 76
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _FiefIncome
        ''' <summary>
        ''' All four fields are public, mutable strings with no conversion or checks in this
        ''' structure. In a new instance each field is Nothing until something assigns it.
        ''' </summary>
        Public BaseIncomeVillage As String
        Public BaseIncomeTown As String
        Public BaseIncomeCastle As String
        ''' <summary>
        ''' Divider is also stored as text rather than as a number, like the three income fields
        ''' above it.
        ''' </summary>
        Public Divider As String
    End Structure
End Class
End Namespace
