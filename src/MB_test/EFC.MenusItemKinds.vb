' Maps the currently selected mod, read from the string frmMain.modType, to an integer for each
' named menu and item kind, with one read-only property per name on two partial structures nested
' in EFC. Each getter reads frmMain.modType again on every call and compares it with the same
' thirteen label strings using Select Case, so nothing is cached and a change to modType shows up
' on the next read. A match needs the exact label, including the doubled spaces after each colon,
' and under VB's default Option Compare Binary it is also case-sensitive. No getter has a Case
' Else, so an unmatched, empty or Nothing modType reaches End Get without a Return and yields
' Integer's default, 0.
Namespace MB_test
Partial Public Class EFC
    Partial Public Structure _Menus

        ''' <summary>
        ''' VB requires every Structure to declare at least one instance variable or event, and
        ''' properties do not count; this otherwise unused field meets that rule for _Menus.
        ''' </summary>
        Private filler As Boolean

        ''' <summary>
        ''' Eleven of the thirteen labels return 108; only two differ, so a mod that keeps the
        ''' shared number still needs its own Case line, or it gets 0 instead of 108.
        ''' </summary>
        Public ReadOnly Property menu_tournament_bet As Integer
            Get
                ' The match is on the whole string, so a label with one space fewer, or with
                ' different capitalisation under binary comparison, falls through every Case and
                ' the property returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 108
                    Case "WARBAND:  Native 1.134"
                        Return 108
                    ' This label is the only one given 148, so changing one mod's number means
                    ' editing just its own Return.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 148
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 108
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 108
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 108
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 108
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 108
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 108
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 108
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 108
                    ' This label alone returns -1 here, which callers can tell apart from the 0
                    ' produced by an unrecognised modType.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        Return 108
                End Select
            End Get
        End Property
        ''' <summary>
        ''' All thirteen labels return 75, so modType only affects the result by giving 0 when the
        ''' string is not one of the labels.
        ''' </summary>
        Public ReadOnly Property mno_cattle_drive_away As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 75
                    Case "WARBAND:  Native 1.134"
                        Return 75
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 75
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 75
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 75
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 75
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 75
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 75
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 75
                    Case "M&B:  Native 1.011  (default)"
                        Return 75
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Five values occur here: 125 for most labels, 237 for one, 573 for three labels of one
        ''' series, -1 for one and 90 for the last. For example, if modType equals the label just
        ''' above the 237 line, the Select lands on that Case and returns 237 without checking the
        ''' rest.
        ''' </summary>
        Public ReadOnly Property menu_town_tournament_won As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 125
                    Case "WARBAND:  Native 1.134"
                        Return 125
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 125
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 237
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 125
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 125
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 125
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 125
                    ' These three consecutive labels share 573, so a further release of the same
                    ' series needs its own Case with that value, or it falls through to 0.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 573
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 573
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 573
                    ' As in menu_tournament_bet, this label gets -1 while the others get positive
                    ' numbers.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        Return 90
                End Select
            End Get
        End Property
        ''' <summary>
        ''' 90 is the common value, with 94 for one label and 102 for three labels of the same
        ''' series; this pattern of which labels differ is not the same as in the other menu
        ''' properties, so each property has to be checked separately.
        ''' </summary>
        Public ReadOnly Property menu_center_improve As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 90
                    Case "WARBAND:  Native 1.134"
                        Return 90
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 94
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 90
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 90
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 90
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 90
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 90
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 102
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 102
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 102
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 90
                    Case "M&B:  Native 1.011  (default)"
                        Return 90
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This is the most varied property, with six distinct values: 523, 543, 713, 536, 631 and
        ''' 470. Three consecutive labels share 536 and another three share 631, so identical
        ''' numbers do not always follow the same label groups as in other properties.
        ''' </summary>
        Public ReadOnly Property menu_village As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 523
                    Case "WARBAND:  Native 1.134"
                        Return 523
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 543
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 713
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 523
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 536
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 536
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 536
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 631
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 631
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 631
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 523
                    ' The only label whose line starts without the Warband prefix and without the
                    ' WF&S prefix returns 470 here, below every other value in this property.
                    Case "M&B:  Native 1.011  (default)"
                        Return 470
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Three labels return -1 here, against one label in menu_tournament_bet and
        ''' menu_town_tournament_won, so whether a label gets -1 depends on both the label and the
        ''' property.
        ''' </summary>
        Public ReadOnly Property menu_town As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 567
                    Case "WARBAND:  Native 1.134"
                        Return 567
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 567
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 567
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 567
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 687
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 687
                    ' Unlike the two earlier labels of the same series, which return 687, this
                    ' range label returns 691, so the three cannot be merged into one Case.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 691
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 567
                    Case "M&B:  Native 1.011  (default)"
                        Return 446
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _Item_Kinds
        ''' <summary>
        ''' Every label returns 25, the same number as itm_throwing_spears and itm_jarid, so for any
        ''' recognised modType these three properties give equal results; an unrecognised string
        ''' gives 0 for all three.
        ''' </summary>
        Public ReadOnly Property itm_javelin As Integer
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
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This property returns the same 25 for every label as itm_javelin and itm_jarid, and 0
        ''' when modType matches none of them.
        ''' </summary>
        Public ReadOnly Property itm_throwing_spears As Integer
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
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This property also returns 25 for all thirteen labels, so it cannot tell mods apart
        ''' except by giving 0 for an unknown string.
        ''' </summary>
        Public ReadOnly Property itm_jarid As Integer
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
                End Select
            End Get
        End Property
        ''' <summary>
        ''' All thirteen labels return 23, two less than the 25 shared by the three properties
        ''' above; an unmatched modType again yields 0.
        ''' </summary>
        Public ReadOnly Property itm_cartridges As Integer
            Get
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
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
