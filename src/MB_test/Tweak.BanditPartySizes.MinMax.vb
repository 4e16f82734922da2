' Supplies default party sizes for five bandit kinds, a minimum and a maximum for each, through
' ten read-only properties of a structure nested in the Tweak class. Each getter reads
' frmMain.modType when it is called and maps the selected game-variant label to a hard-coded
' integer with a Select Case. Nothing is stored, so a result always reflects whatever modType
' holds at that moment. All ten properties list the same thirteen labels. For every listed label
' the maximum is exactly one above the matching minimum, and a label missing from the list yields
' zero.
Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _BanditPartySizes
        ''' <summary>
        ''' Minimum forest bandit party size for the current variant. It is paired with
        ''' ForestBanditsMaxField, and the two must list identical labels so that a variant never
        ''' gets a minimum without a maximum.
        ''' </summary>
        Public ReadOnly Property ForestBanditsMinField() As Integer
            Get
                ' The label is compared as one whole string, so spacing must match exactly,
                ' including the double spaces after the colon and before the parenthesis. A label
                ' that differs only in spacing falls through to Case Else.
                Select Case frmMain.modType
                    ' Twelve of the thirteen labels return 8 here. Only the fourth label in the
                    ' list returns a larger value, so a new variant with standard sizes can copy
                    ' any other row.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 8
                    Case "WARBAND:  Native 1.134"
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8
                    ' This label is the only one with non-standard sizes in every property. For
                    ' forest bandits it gives 16, and ForestBanditsMaxField gives 17. The other
                    ' four kinds give 12 and 13 for this label.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 16
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 8
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 8
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 8
                    Case "M&B:  Native 1.011  (default)"
                        Return 8
                    ' Case Else is empty, so the getter reaches End Get without a Return. Visual
                    ' Basic then returns the Integer default, so an unknown or empty modType
                    ' yields 0 here and in every other property.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Maximum forest bandit party size, one above ForestBanditsMinField for each listed label.
        ''' For example, the standard labels give 8 and 9, and the fourth label gives 16 and 17.
        ''' </summary>
        Public ReadOnly Property ForestBanditsMaxField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 9
                    Case "WARBAND:  Native 1.134"
                        Return 9
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 9
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Keep this value one above the 16 returned by ForestBanditsMinField for
                        ' the same label, so the min-below-max pairing holds.
                        Return 17
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 9
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 9
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 9
                    Case "M&B:  Native 1.011  (default)"
                        Return 9
                    ' An unmatched label gives 0 here as well, so a caller sees min and max both 0
                    ' rather than an inverted range.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Minimum mountain bandit party size. It uses the same label list and the same 8 standard
        ''' value as the forest minimum, and differs only for the fourth label.
        ''' </summary>
        Public ReadOnly Property MountainBanditsMinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 8
                    Case "WARBAND:  Native 1.134"
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' For this label mountain bandits start at 12, four below the forest value
                        ' of 16 for the same label.
                        Return 12
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 8
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 8
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 8
                    Case "M&B:  Native 1.011  (default)"
                        Return 8
                    ' Falling through here returns 0, as in every other property of this
                    ' structure.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Maximum mountain bandit party size, one above MountainBanditsMinField for each label.
        ''' For example, the fourth label gives 12 and 13, and the others give 8 and 9.
        ''' </summary>
        Public ReadOnly Property MountainBanditsMaxField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 9
                    Case "WARBAND:  Native 1.134"
                        Return 9
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 9
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Must stay one above the 12 returned by MountainBanditsMinField for this
                        ' label.
                        Return 13
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 9
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 9
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 9
                    Case "M&B:  Native 1.011  (default)"
                        Return 9
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Minimum desert bandit party size. Its values match the mountain minimum label for label:
        ''' 8 in general and 12 for the fourth label.
        ''' </summary>
        Public ReadOnly Property DesertBanditsMinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 8
                    Case "WARBAND:  Native 1.134"
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Same 12 as the mountain and tundra minimums for this label. Changing one
                        ' kind does not change the others, because each property holds its own
                        ' copy of the table.
                        Return 12
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 8
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 8
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 8
                    Case "M&B:  Native 1.011  (default)"
                        Return 8
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Maximum desert bandit party size, one above DesertBanditsMinField for each listed label.
        ''' </summary>
        Public ReadOnly Property DesertBanditsMaxField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 9
                    Case "WARBAND:  Native 1.134"
                        Return 9
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 9
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Paired with the 12 in DesertBanditsMinField, so for this label the range
                        ' runs from 12 to 13.
                        Return 13
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 9
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 9
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 9
                    Case "M&B:  Native 1.011  (default)"
                        Return 9
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Minimum tundra bandit party size. It uses the same table as the desert minimum: 8 in
        ''' general and 12 for the fourth label.
        ''' </summary>
        Public ReadOnly Property TundraBanditsMinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 8
                    Case "WARBAND:  Native 1.134"
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Matches the 12 used by the mountain, desert and sea raider minimums for
                        ' this label.
                        Return 12
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 8
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 8
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 8
                    Case "M&B:  Native 1.011  (default)"
                        Return 8
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Maximum tundra bandit party size, one above TundraBanditsMinField for each listed label.
        ''' </summary>
        Public ReadOnly Property TundraBanditsMaxField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 9
                    Case "WARBAND:  Native 1.134"
                        Return 9
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 9
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Paired with the 12 in TundraBanditsMinField for this label.
                        Return 13
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 9
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 9
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 9
                    Case "M&B:  Native 1.011  (default)"
                        Return 9
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Minimum sea raider party size. It follows the same pattern as the desert and tundra
        ''' minimums: 8 in general and 12 for the fourth label.
        ''' </summary>
        Public ReadOnly Property SeaRaidersBanditsMinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 8
                    Case "WARBAND:  Native 1.134"
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Same 12 as the other non-forest minimums for this label.
                        Return 12
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 8
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 8
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 8
                    Case "M&B:  Native 1.011  (default)"
                        Return 8
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Maximum sea raider party size, one above SeaRaidersBanditsMinField for each listed
        ''' label. For example, the fourth label gives 12 and 13.
        ''' </summary>
        Public ReadOnly Property SeaRaidersBanditsMaxField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 9
                    Case "WARBAND:  Native 1.134"
                        Return 9
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 9
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Paired with the 12 in SeaRaidersBanditsMinField, so this label's range
                        ' is 12 to 13.
                        Return 13
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 9
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 9
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 9
                    Case "M&B:  Native 1.011  (default)"
                        Return 9
                    ' An unknown label falls through to 0, matching every other property. A
                    ' variant added anywhere in this structure must be added to all ten
                    ' properties, or some kinds will report 0 for it.
                    Case Else

                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
