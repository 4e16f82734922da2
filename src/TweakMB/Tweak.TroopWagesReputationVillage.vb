' Supplies fixed integer settings for troop wages and village reputation that depend on which game
' or mod label is currently selected. Each read-only property reads frmMain.modType again on every
' access and matches it against a list of exact label strings with Select Case, returning the
' number written for that label. Nothing is cached, so a value always follows whatever label is
' selected at the moment of the read. A label that matches no Case leaves the Select, and the Get
' then returns the Integer default, 0, which is distinct from the -1 that several entries return.
' The String fields beside the properties are never read or written by any property here, so they
' hold only what callers assign.
Namespace TweakMB
Partial Public Class Tweak

    ' ********************************
    ' Routines for Troop Wages
    ' ********************************

    Partial Public Structure _TroopWages
        ''' <summary>
        ''' These String fields are independent of the Integer properties with similar names below.
        ''' Assigning BaseWageDivider, for example, does not change what BaseWageDividerField
        ''' returns, because every property takes its value from frmMain.modType alone. In a new
        ''' _TroopWages instance each field starts as Nothing.
        ''' </summary>
        Public BaseWageDivider As String
        Public MountedMuliplier As String
        Public MountedDivider As String
        Public MercenaryMultiplier As String
        Public MercenaryDivider As String
        Public CompanionMultiplier As String
        Public GarrisonDivider As String
        Public ReductionPerLeadership As String

        'Wages paid per day.
        ''Base Wage
        'WARBAND:  Native 1.143  (default) = 50
        'WARBAND:  Native 1.134 = 50
        'WARBAND:  1257 AD 0.95pre10 = -1
        'WARBAND:  Brytenwalda 1.332 = 50
        'WARBAND:  Custom Commander 1.326 = 50
        'WARBAND:  Diplomacy 3.3.2 = 50
        'WARBAND:  Floris Mod Pack 2.30 = 50
        'WARBAND:  Floris Mod Pack 2.40 = 50
        'WARBAND:  Prophesy of Pendor 3.204 = 50
        'WARBAND:  Prophesy of Pendor 3.205 = 50
        'WARBAND:  Prophesy of Pendor 3.3 - 3.301 = 50
        'WF&S:  Native 1.138 - 1.139  (default) = 50
        'M&B:  Native 1.011  (default) = 50
        Public ReadOnly Property BaseWageDividerField() As Integer
            Get
                ' Matching is by whole-string equality, so the label must agree character for
                ' character, including the double space after the colon and the two spaces before
                ' "(default)". The properties in the second part of this structure handle labels
                ' such as "WARBAND:  Brytenwalda 1.335" and "WF&S:  Native 1.143  (default)".
                ' Those labels are not listed here, so they reach End Get without a Return and
                ' yield 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 50
                    Case "WARBAND:  Native 1.134"
                        Return 50
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' 1257 AD gets -1 rather than 50 here. Callers therefore receive a value
                        ' that differs both from the ordinary settings and from the 0 produced by
                        ' an unlisted label.
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 50
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 50
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 50
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 50
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 50
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 50
                    Case "M&B:  Native 1.011  (default)"
                        Return 50
                End Select
            End Get
        End Property

        'Wages paid per day.
        ''WageMulti is based on basewage, so the base wage of 50 will basically be multiplied by X, based on Divider.
        'WageMulti
        ''MountedMuliplier
        'WARBAND:  Native 1.143  (default) = 66
        'WARBAND:  Native 1.134 = 66
        'WARBAND:  1257 AD 0.95pre10 = -1
        'WARBAND:  Brytenwalda 1.332 = 66
        'WARBAND:  Custom Commander 1.326 = 71
        'WARBAND:  Diplomacy 3.3.2 = 66
        'WARBAND:  Floris Mod Pack 2.30 = 66
        'WARBAND:  Floris Mod Pack 2.40 = 66
        'WARBAND:  Prophesy of Pendor 3.204 = 61
        'WARBAND:  Prophesy of Pendor 3.205 = 61
        'WARBAND:  Prophesy of Pendor 3.3 - 3.301 = 61
        'WF&S:  Native 1.138 - 1.139  (default) = 66
        'M&B:  Native 1.011  (default) = 61
        Public ReadOnly Property MountedMuliplierField() As Integer
            Get
                ' This table pairs with MountedDividerField. For every label both list, apart from
                ' the -1 entry, the divider is the multiplier plus 4: Custom Commander 1.326 gives
                ' 71 here and 75 there, and each Prophesy of Pendor label gives 61 and 65. Editing
                ' a row in one table leaves the matching row in the other unchanged.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 66
                    Case "WARBAND:  Native 1.134"
                        Return 66
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 66
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 71
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 66
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 66
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 66
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 61
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 61
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 61
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 66
                    Case "M&B:  Native 1.011  (default)"
                        Return 61
                End Select
            End Get
        End Property

        'Wages paid per day.
        ''WageDivider is what WageMulti divides by.
        'MountedDivider
        'WARBAND:  Native 1.143  (default) = 70
        'WARBAND:  Native 1.134 = 70
        'WARBAND:  1257 AD 0.95pre10 = -1
        'WARBAND:  Brytenwalda 1.332 = 70
        'WARBAND:  Custom Commander 1.326 = 75
        'WARBAND:  Diplomacy 3.3.2 = 70
        'WARBAND:  Floris Mod Pack 2.30 = 70
        'WARBAND:  Floris Mod Pack 2.40 = 70
        'WARBAND:  Prophesy of Pendor 3.204 = 65
        'WARBAND:  Prophesy of Pendor 3.205 = 65
        'WARBAND:  Prophesy of Pendor 3.3 - 3.301 = 65
        'WF&S:  Native 1.138 - 1.139  (default) = 70
        'M&B:  Native 1.011  (default) = 65
        Public ReadOnly Property MountedDividerField() As Integer
            Get
                ' This uses the same label list as MountedMuliplierField, including the WF&S label
                ' written with "(default)". The label "WF&S:  Native 1.138 - 1.139" without that
                ' suffix therefore returns 0 here.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 70
                    Case "WARBAND:  Native 1.134"
                        Return 70
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 70
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 75
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 70
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 70
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 70
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 65
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 65
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 65
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 70
                    Case "M&B:  Native 1.011  (default)"
                        Return 65
                End Select
            End Get
        End Property

        'Wages paid per day.
        ''WageMulti is based on basewage, so the base wage of 50 will basically be multiplied by X, based on Divider.
        'MercenaryMultiplier
        'WARBAND:  Native 1.143  (default) = 83
        'WARBAND:  Native 1.134 = 83
        'WARBAND:  1257 AD 0.95pre10 = -1
        'WARBAND:  Brytenwalda 1.332 = 83
        'WARBAND:  Custom Commander 1.326 = 88
        'WARBAND:  Diplomacy 3.3.2 = 83
        'WARBAND:  Floris Mod Pack 2.30 = 83
        'WARBAND:  Floris Mod Pack 2.40 = 83
        'WARBAND:  Prophesy of Pendor 3.204 = 78
        'WARBAND:  Prophesy of Pendor 3.205 = 78
        'WARBAND:  Prophesy of Pendor 3.3 - 3.301 = 78
        'WF&S:  Native 1.138 - 1.139  (default) = 83
        'M&B:  Native 1.011  (default) = 78
        Public ReadOnly Property MercenaryMultiplierField() As Integer
            Get
                ' Trace: with modType = "WARBAND:  Prophesy of Pendor 3.205", the Select stops at
                ' that Case and returns 78, and MercenaryDividerField returns 82 for the same
                ' label, again 4 more. Brytenwalda 1.335, Brytenwalda 1.36 and Prophesy of Pendor
                ' 3.41 have no row here. For those labels this property returns 0, while
                ' MercenaryDividerField returns 123 or 82.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 83
                    Case "WARBAND:  Native 1.134"
                        Return 83
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 83
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 88
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 83
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 83
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 83
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 78
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 78
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 78
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 83
                    Case "M&B:  Native 1.011  (default)"
                        Return 78
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _TroopWages
        ''' <summary>
        ''' This second partial declaration of _TroopWages merges with the first into one structure,
        ''' so a property name cannot appear in both parts. Its Case lists are longer: they add
        ''' Brytenwalda 1.335 and 1.36 and Prophesy of Pendor 3.41. They also split WF&amp;S into a
        ''' 1.143 "(default)" label and a 1.138 - 1.139 label without "(default)".
        ''' </summary>
        Public ReadOnly Property MercenaryDividerField() As Integer
            Get
                ' The single-line "Case ... : Return" form behaves exactly like the multi-line
                ' form above. The first matching Case returns at once and later Cases are not
                ' tested, so if a label were listed twice only its first row would take effect.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 87
                    Case "WARBAND:  Native 1.134" : Return 87
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 87
                    ' Both later Brytenwalda labels return 123, well above the 87 of 1.332. These
                    ' labels have no row in MercenaryMultiplierField, so the plus-4 pairing seen
                    ' for the other labels does not hold for them.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 123
                    Case "WARBAND:  Brytenwalda 1.36" : Return 123
                    Case "WARBAND:  Custom Commander 1.326" : Return 92
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 87
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 87
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 82
                    Case "WF&S:  Native 1.143  (default)" : Return 87
                    Case "WF&S:  Native 1.138 - 1.139" : Return 87
                    Case "M&B:  Native 1.011  (default)" : Return 82
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The values step with MercenaryDividerField label by label. They are 100 where the
        ''' divider is 87, 105 where it is 92, 95 where it is 82, and 148 where it is 123. 1257 AD
        ''' returns -1 in both properties.
        ''' </summary>
        Public ReadOnly Property CompanionMultiplierField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 100
                    Case "WARBAND:  Native 1.134" : Return 100
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 100
                    Case "WARBAND:  Brytenwalda 1.335" : Return 148
                    Case "WARBAND:  Brytenwalda 1.36" : Return 148
                    Case "WARBAND:  Custom Commander 1.326" : Return 105
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 100
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 100
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 100
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 95
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 95
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 95
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 95
                    Case "WF&S:  Native 1.143  (default)" : Return 100
                    Case "WF&S:  Native 1.138 - 1.139" : Return 100
                    Case "M&B:  Native 1.011  (default)" : Return 95
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Here 1257 AD returns an ordinary 105, while the two later Brytenwalda labels are the
        ''' ones that return -1. Every other listed label returns 105. A label with no row still
        ''' yields 0 rather than 105.
        ''' </summary>
        Public ReadOnly Property GarrisonDividerField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 105
                    Case "WARBAND:  Native 1.134" : Return 105
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 105
                    Case "WARBAND:  Brytenwalda 1.332" : Return 105
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return 105
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 105
                    Case "WF&S:  Native 1.143  (default)" : Return 105
                    Case "WF&S:  Native 1.138 - 1.139" : Return 105
                    Case "M&B:  Native 1.011  (default)" : Return 105
                End Select
            End Get
        End Property

        ''' <summary>
        ''' No label returns -1 in this table. For every label where CompanionMultiplierField is not
        ''' -1, this value is that one plus 11: 100 becomes 111, 105 becomes 116, 95 becomes 106,
        ''' and 148 becomes 159.
        ''' </summary>
        Public ReadOnly Property ReductionPerLeadershipField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 111
                    Case "WARBAND:  Native 1.134" : Return 111
                    ' 1257 AD, which gets -1 from most other wage properties, has its own value of
                    ' 121 here. That value lies outside the plus-11 relation, since its companion
                    ' value is -1.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 121
                    Case "WARBAND:  Brytenwalda 1.332" : Return 111
                    Case "WARBAND:  Brytenwalda 1.335" : Return 159
                    Case "WARBAND:  Brytenwalda 1.36" : Return 159
                    Case "WARBAND:  Custom Commander 1.326" : Return 116
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 111
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 111
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 111
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 106
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 106
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 106
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 106
                    Case "WF&S:  Native 1.143  (default)" : Return 111
                    Case "WF&S:  Native 1.138 - 1.139" : Return 111
                    Case "M&B:  Native 1.011  (default)" : Return 106
                End Select
            End Get
        End Property

    End Structure


    ' ********************************
    ' Routines for Reputation Village
    ' ********************************

    Partial Public Structure _ReputationVillage
        ''' <summary>
        ''' _ReputationVillage follows the same pattern: a String field declared beside an Integer
        ''' property, with the property keyed only on frmMain.modType. Every label listed in
        ''' DeliverGrainAcceptField returns 16. The Select therefore only separates listed labels,
        ''' which get 16, from unlisted ones, which get 0.
        ''' </summary>
        Public DeliverGrainAccept As String
        Public ReadOnly Property DeliverGrainAcceptField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed label returns 34 here, and an unlisted label yields 0. The
        ''' DeliverGrainSuccess string is not consulted by this property.
        ''' </summary>
        Public DeliverGrainSuccess As String
        Public ReadOnly Property DeliverGrainSuccessField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 34
                    Case "WARBAND:  Native 1.134" : Return 34
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 34
                    Case "WARBAND:  Brytenwalda 1.332" : Return 34
                    Case "WARBAND:  Brytenwalda 1.335" : Return 34
                    Case "WARBAND:  Brytenwalda 1.36" : Return 34
                    Case "WARBAND:  Custom Commander 1.326" : Return 34
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 34
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 34
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 34
                    Case "WF&S:  Native 1.143  (default)" : Return 34
                    Case "WF&S:  Native 1.138 - 1.139" : Return 34
                    Case "M&B:  Native 1.011  (default)" : Return 34
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The label list and the value of 16 are identical to DeliverGrainAcceptField. The two
        ''' properties therefore return equal results for any modType, including 0 for an unlisted
        ''' one.
        ''' </summary>
        Public DeliverCattleAccept As String
        Public ReadOnly Property DeliverCattleAcceptField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property

        ''' <summary>
        ''' These two String fields hold only what callers assign. In a new _ReputationVillage
        ''' instance they start as Nothing, and no property in the structure derives a value for
        ''' them from frmMain.modType.
        ''' </summary>
        Public DeliverCattleSuccess As String
        Public TrainPeasantsAccept As String
    End Structure


End Class
End Namespace
