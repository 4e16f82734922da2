' Maps the label held in frmMain.modType to an integer for each of several named menu and
' mission-template entries, grouped into two nested structures of the partial class EFC. Each
' read-only property is a getter that reads frmMain.modType again on every call and matches it
' against the same thirteen label strings with a Select Case. Nothing is cached, so every result
' follows whatever label is set at that moment. Some entries are given as -1 for certain labels,
' and callers can tell that value apart from both 0 and the positive numbers.
Namespace MB_test
Partial Public Class EFC


    Partial Public Structure _Menus
        ''' <summary>
        ''' Returns 160 for both Warband Native labels, 1257 AD, Custom Commander and WF&amp;S, and
        ''' 125 for the M&amp;B Native label. Brytenwalda, Diplomacy, both Floris labels and all
        ''' three Pendor labels get -1.
        ''' </summary>
        Public ReadOnly Property menu_castle_taken() As Integer
            Get
                ' A label only takes a branch here if its text matches a Case string, including
                ' the double spaces after the colon. Any other text skips every Case, so the
                ' getter ends without a Return and Visual Basic gives the Integer default of 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 160
                    Case "WARBAND:  Native 1.134" : Return 160
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 160
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return 160
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 160
                    ' This is the only label with a different positive number here. Code that
                    ' reads this property cannot assume one fixed value across labels.
                    Case "M&B:  Native 1.011  (default)" : Return 125
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every Warband and WF&amp;S label returns 43, and only the M&amp;B Native label returns
        ''' 35. No label returns -1 here, so a 0 from this getter can only come from a modType
        ''' outside the listed labels.
        ''' </summary>
        Public ReadOnly Property menu_requested_castle_granted_to_another() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 43
                    Case "WARBAND:  Native 1.134" : Return 43
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 43
                    Case "WARBAND:  Brytenwalda 1.332" : Return 43
                    Case "WARBAND:  Custom Commander 1.326" : Return 43
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 43
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 43
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 43
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 43
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 43
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 43
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 43
                    Case "M&B:  Native 1.011  (default)" : Return 35
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The values spread most widely here. 1257 AD gives 1568, Pendor 3.204 and 3.205 give
        ''' 1785, and Pendor 3.3 - 3.301 gives 1800. Native, Brytenwalda, Diplomacy, WF&amp;S and
        ''' M&amp;B give 1525. Custom Commander and both Floris labels get -1.
        ''' </summary>
        Public ReadOnly Property mno_begin_adventuring() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1525
                    Case "WARBAND:  Native 1.134" : Return 1525
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1568
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1525
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1525
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1785
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1785
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1800
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1525
                    Case "M&B:  Native 1.011  (default)" : Return 1525
                End Select
            End Get
        End Property
    End Structure


    Partial Public Structure _Mission_Templates
        ''' <summary>
        ''' None of the getters shown here reads this field; their results depend only on
        ''' frmMain.modType, so any instance of this structure answers the same way.
        ''' </summary>
        Private filler As Boolean
        ''' <summary>
        ''' All Warband and WF&amp;S labels return 105 and M&amp;B returns 76. Unlike the ladder and
        ''' both _2 entries, Custom Commander gets 105 here rather than -1.
        ''' </summary>
        Public ReadOnly Property mst_castle_attack_walls_belfry() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 105
                    Case "WARBAND:  Native 1.134" : Return 105
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 105
                    Case "WARBAND:  Brytenwalda 1.332" : Return 105
                    Case "WARBAND:  Custom Commander 1.326" : Return 105
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 105
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 105
                    Case "M&B:  Native 1.011  (default)" : Return 76
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 32 for every label, M&amp;B included, except Custom Commander, which gets -1.
        ''' mst_castle_attack_walls_ladder_2 and mst_lead_charge_3 return exactly the same numbers
        ''' label for label.
        ''' </summary>
        Public ReadOnly Property mst_castle_attack_walls_belfry_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 32
                    Case "WARBAND:  Native 1.134" : Return 32
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 32
                    Case "WARBAND:  Brytenwalda 1.332" : Return 32
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 32
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 32
                    Case "M&B:  Native 1.011  (default)" : Return 32
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The numbers match mst_castle_attack_walls_belfry, 105 for Warband and WF&amp;S and 76
        ''' for M&amp;B, except that Custom Commander returns -1 here.
        ''' </summary>
        Public ReadOnly Property mst_castle_attack_walls_ladder() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 105
                    Case "WARBAND:  Native 1.134" : Return 105
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 105
                    Case "WARBAND:  Brytenwalda 1.332" : Return 105
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 105
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 105
                    Case "M&B:  Native 1.011  (default)" : Return 76
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The results match mst_castle_attack_walls_belfry_2 label for label: 32 everywhere except
        ''' Custom Commander's -1.
        ''' </summary>
        Public ReadOnly Property mst_castle_attack_walls_ladder_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 32
                    Case "WARBAND:  Native 1.134" : Return 32
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 32
                    Case "WARBAND:  Brytenwalda 1.332" : Return 32
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 32
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 32
                    Case "M&B:  Native 1.011  (default)" : Return 32
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Native, Floris, Pendor and WF&amp;S labels return 27, while 1257 AD, Brytenwalda and
        ''' Diplomacy return 35. M&amp;B returns 32 and Custom Commander returns -1. Switching
        ''' modType from the 1257 AD label to a Native Warband label therefore changes the result
        ''' from 35 to 27.
        ''' </summary>
        Public ReadOnly Property mst_lead_charge() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 35
                    Case "WARBAND:  Brytenwalda 1.332" : Return 35
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 35
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 27
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 27
                    Case "M&B:  Native 1.011  (default)" : Return 32
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every Warband and WF&amp;S label except Custom Commander returns 104. Both Custom
        ''' Commander and the M&amp;B Native label return -1.
        ''' </summary>
        Public ReadOnly Property mst_lead_charge_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 104
                    Case "WARBAND:  Native 1.134" : Return 104
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 104
                    Case "WARBAND:  Brytenwalda 1.332" : Return 104
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 104
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 104
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 104
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 104
                    ' This is one of only two getters in this structure where the M&B Native label
                    ' returns -1; the other is mst_lead_charge_3's neighbour pattern, which does
                    ' not apply here.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 32 for all labels except Custom Commander, which gets -1, just as the two _2
        ''' wall-attack entries do. Custom Commander therefore returns -1 for every property in this
        ''' structure except mst_castle_attack_walls_belfry.
        ''' </summary>
        Public ReadOnly Property mst_lead_charge_3() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 32
                    Case "WARBAND:  Native 1.134" : Return 32
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 32
                    Case "WARBAND:  Brytenwalda 1.332" : Return 32
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 32
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 32
                    Case "M&B:  Native 1.011  (default)" : Return 32
                End Select
            End Get
        End Property
    End Structure


End Class
End Namespace
