' Maps the game or mod label held in frmMain.modType to fixed integer IDs for two item kinds and
' five menus. Each read-only property runs its own Select Case on that label at the moment it is
' read. The structures keep no per-instance state that these getters use, so a change to
' frmMain.modType shows up on the next read without rebuilding anything. A label that matches no
' Case lets the getter reach End Get without a Return, so it yields Integer's default of 0. A
' newly supported label therefore needs a Case added to every property in this file.
Namespace TweakMB
Partial Public Class EFC

    Partial Public Structure _Item_Kinds
        ''' <summary>
        ''' The same value, 25, comes back for all 17 listed labels, but each label is still spelled
        ''' out. That way an unlisted label falls through to the implicit 0 rather than silently
        ''' getting 25.
        ''' </summary>
        Public ReadOnly Property itm_jarid As Integer
            Get
                ' The label must match a case string exactly as written, spacing included. For
                ' example, "WARBAND: Native 1.143 (default)" with single spaces would match
                ' nothing here and the property would return 0.
                Select Case frmMain.modType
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
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern as itm_jarid, with 23 for each of the 17 labels. Only a label
        ''' missing from this list produces the fall-through value 0.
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
            End Get
        End Property

    End Structure

    Partial Public Structure _Menus
        ''' <summary>
        ''' The only field in _Menus. None of the properties below read it, so their results depend
        ''' on frmMain.modType alone.
        ''' </summary>
        Private filler As Boolean

        ''' <summary>
        ''' Most labels map to 108. The exceptions are "1257 AD 0.95pre10", which maps to 148, and
        ''' the two WF&amp;S labels, which explicitly return -1. Callers can see -1 for a listed
        ''' WF&amp;S label or 0 for an unlisted label, so a check for only one of these misses the
        ''' other.
        ''' </summary>
        Public ReadOnly Property menu_tournament_bet As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 108
                    Case "WARBAND:  Native 1.134"
                        Return 108
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 148
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 108
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 108
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 108
                    Case "WF&S:  Native 1.143  (default)"
                        ' This is a deliberate Return -1 for a recognised label, which is distinct
                        ' from the 0 an unknown label produces.
                        Return -1
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        Return 108
                End Select
            End Get
        End Property

        ''' <summary>
        ''' 75 is returned for every label except Brytenwalda 1.335 and 1.36, which give 91.
        ''' Brytenwalda 1.332 stays at 75, so the three Brytenwalda entries cannot be merged into
        ''' one Case.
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        ' Together with the next Case, this is the only place in this property
                        ' where the value differs from 75.
                        Return 91
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 91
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 75
                    Case "WF&S:  Native 1.143  (default)"
                        Return 75
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 75
                    Case "M&B:  Native 1.011  (default)"
                        Return 75
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This table varies the most in the file. Native 1.143 and 1.134, 1257 AD, Custom
        ''' Commander, Diplomacy and both Floris entries give 125. The three Brytenwalda releases
        ''' each differ: 237, 267 and 262. Prophesy of Pendor gives 573 for 3.204 through 3.3 -
        ''' 3.301 and 577 for 3.41. M&amp;B 1.011 gives 90, and both WF&amp;S labels give -1.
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
                        ' The Brytenwalda values do not rise with the release: 1.335 gives 267 but
                        ' the later 1.36 gives 262. Each Case has to be kept separate rather than
                        ' derived from its neighbour.
                        Return 237
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 267
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 262
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 125
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 125
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 125
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 125
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 573
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 573
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 573
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        ' Only Prophesy of Pendor 3.41 moves to 577. The three earlier Pendor
                        ' labels above share 573.
                        Return 577
                    Case "WF&S:  Native 1.143  (default)"
                        Return -1
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 returns 90 here, the same number that menu_center_improve
                        ' returns for most labels. The tables are independent, so equal numbers in
                        ' different properties do not tie them together.
                        Return 90
                End Select
            End Get
        End Property

        ''' <summary>
        ''' 90 is the common value. "1257 AD 0.95pre10" gives 94, all four Prophesy of Pendor labels
        ''' give 102, and both WF&amp;S labels give -1. Every label that is not WF&amp;S gets a
        ''' non-negative value.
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 90
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 102
                    Case "WF&S:  Native 1.143  (default)"
                        ' As in menu_tournament_bet and menu_town_tournament_won, the WF&S labels
                        ' get an explicit -1 rather than falling through to 0.
                        Return -1
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return -1
                    Case "M&B:  Native 1.011  (default)"
                        Return 90
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Unlike the three menu properties above, this one returns a non-negative value for every
        ''' listed label, including both WF&amp;S labels. A caller cannot rely on WF&amp;S always
        ''' producing -1.
        ''' </summary>
        Public ReadOnly Property menu_village As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 523
                    Case "WARBAND:  Native 1.134"
                        Return 523
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' "1257 AD 0.95pre10" gives 543 here. Native 1.143, Native 1.134 and
                        ' Custom Commander share 523.
                        Return 543
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Brytenwalda 1.332 gives 713, while 1.335 and 1.36 both give 717. Here
                        ' the split falls between 1.332 and 1.335, the same split as in
                        ' mno_cattle_drive_away.
                        Return 713
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 717
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 717
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 523
                    Case "WARBAND:  Diplomacy 3.3.2"
                        ' Diplomacy and both Floris labels share 536, which is 13 above the Native
                        ' 523. This offset is specific to this property: in
                        ' menu_town_tournament_won the same labels match Native's 125.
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 631
                    Case "WF&S:  Native 1.143  (default)"
                        ' The two WF&S labels differ in this property only: 526 for "WF&S: Native
                        ' 1.143 (default)" against 523 for "WF&S: Native 1.138 - 1.139".
                        ' Everywhere else in the file they return the same value as each other.
                        Return 526
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 523
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 has the lowest village value, 470. If none of the 17 strings
                        ' matches, execution leaves the Select Case and the getter returns 0.
                        Return 470
                End Select
            End Get
        End Property

    End Structure


End Class
End Namespace
