' Maps the current mod selection in frmMain.modType to an integer for each of seven named entries,
' with one read-only property per entry. Every getter runs the same Select Case over the same
' seventeen mod labels, so a new label must be added to each property before all of them recognise
' it. The structure holds no state of its own, and each read consults frmMain.modType again, so
' results follow the selection as soon as it changes. A label that matches no Case falls out of
' the Select, and the getter returns Integer's default of 0. That 0 differs from the -1 that some
' labels return explicitly.
Namespace TweakMB
Partial Public Class EFC
    Partial Public Structure _Mission_Templates
        ''' <summary>
        ''' For example, "WARBAND:  Native 1.143  (default)" yields 105 and "WARBAND:  Brytenwalda
        ''' 1.335" yields 89. "M&amp;B:  Native 1.011  (default)" is the only label here that yields
        ''' 76.
        ''' </summary>
        Public ReadOnly Property mst_castle_attack_walls_belfry() As Integer
            Get
                ' Matching is a whole-string comparison under the project's Option Compare
                ' setting. The label must therefore agree exactly, including the double space
                ' after the colon and before "(default)", or the getter returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 105
                    Case "WARBAND:  Native 1.134" : Return 105
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 105
                    Case "WARBAND:  Brytenwalda 1.332" : Return 105
                    ' Brytenwalda 1.335 and 1.36 share values in every property. They differ from
                    ' Brytenwalda 1.332 here and in the wall properties below, but not in
                    ' mst_lead_charge_2 or mst_lead_charge_3.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 89
                    Case "WARBAND:  Brytenwalda 1.36" : Return 89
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
                    Case "M&B:  Native 1.011  (default)" : Return 76
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 32 for most labels, 57 for Brytenwalda 1.335 and 1.36, and -1 for Custom
        ''' Commander. The values are identical to mst_castle_attack_walls_ladder_2 label for label.
        ''' </summary>
        Public ReadOnly Property mst_castle_attack_walls_belfry_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 32
                    Case "WARBAND:  Native 1.134" : Return 32
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 32
                    Case "WARBAND:  Brytenwalda 1.332" : Return 32
                    Case "WARBAND:  Brytenwalda 1.335" : Return 57
                    Case "WARBAND:  Brytenwalda 1.36" : Return 57
                    ' Custom Commander returns an explicit -1, so callers can tell this case apart
                    ' from an unrecognised label, which returns 0.
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 32
                    Case "WF&S:  Native 1.143  (default)" : Return 32
                    Case "WF&S:  Native 1.138 - 1.139" : Return 32
                    Case "M&B:  Native 1.011  (default)" : Return 32
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Matches mst_castle_attack_walls_belfry for every label except Custom Commander, which
        ''' gets -1 here and 105 there. If one table is changed, compare it with the other.
        ''' </summary>
        Public ReadOnly Property mst_castle_attack_walls_ladder() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 105
                    Case "WARBAND:  Native 1.134" : Return 105
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 105
                    Case "WARBAND:  Brytenwalda 1.332" : Return 105
                    Case "WARBAND:  Brytenwalda 1.335" : Return 89
                    Case "WARBAND:  Brytenwalda 1.36" : Return 89
                    ' This -1 is the only point where the ladder value departs from the belfry
                    ' value.
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 105
                    Case "WF&S:  Native 1.143  (default)" : Return 105
                    Case "WF&S:  Native 1.138 - 1.139" : Return 105
                    Case "M&B:  Native 1.011  (default)" : Return 76
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Keeps exactly the same values as mst_castle_attack_walls_belfry_2. A change to one table
        ''' should be checked against the other.
        ''' </summary>
        Public ReadOnly Property mst_castle_attack_walls_ladder_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 32
                    Case "WARBAND:  Native 1.134" : Return 32
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 32
                    Case "WARBAND:  Brytenwalda 1.332" : Return 32
                    Case "WARBAND:  Brytenwalda 1.335" : Return 57
                    Case "WARBAND:  Brytenwalda 1.36" : Return 57
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 32
                    Case "WF&S:  Native 1.143  (default)" : Return 32
                    Case "WF&S:  Native 1.138 - 1.139" : Return 32
                    Case "M&B:  Native 1.011  (default)" : Return 32
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This property has the widest spread of values. It returns 27 for Native, Floris and
        ''' Pendor labels, and 35 for 1257 AD, Brytenwalda 1.332 and Diplomacy. It returns -1 for
        ''' Brytenwalda 1.335, Brytenwalda 1.36 and Custom Commander.
        ''' </summary>
        Public ReadOnly Property mst_lead_charge() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 35
                    Case "WARBAND:  Brytenwalda 1.332" : Return 35
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 35
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 27
                    ' The two WF&S labels diverge here: 1.143 yields 104 and 1.138 - 1.139 yields
                    ' 27. In every other property these two labels return the same value.
                    Case "WF&S:  Native 1.143  (default)" : Return 104
                    Case "WF&S:  Native 1.138 - 1.139" : Return 27
                    ' The M&B label yields 32 here, unlike the 27 or 35 of most Warband labels.
                    Case "M&B:  Native 1.011  (default)" : Return 32
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 104 for every Warband and WF&amp;S label except Custom Commander. Custom
        ''' Commander and the M&amp;B label both return -1.
        ''' </summary>
        Public ReadOnly Property mst_lead_charge_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 104
                    Case "WARBAND:  Native 1.134" : Return 104
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 104
                    Case "WARBAND:  Brytenwalda 1.332" : Return 104
                    Case "WARBAND:  Brytenwalda 1.335" : Return 104
                    Case "WARBAND:  Brytenwalda 1.36" : Return 104
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 104
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 104
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 104
                    Case "WF&S:  Native 1.143  (default)" : Return 104
                    Case "WF&S:  Native 1.138 - 1.139" : Return 104
                    ' The M&B label returns -1 only here. In the other six properties it has a
                    ' non-negative value.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 32 for every label except Custom Commander, which returns -1. Reading this
        ''' property with an unrecognised label still yields 0, not 32.
        ''' </summary>
        Public ReadOnly Property mst_lead_charge_3() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 32
                    Case "WARBAND:  Native 1.134" : Return 32
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 32
                    Case "WARBAND:  Brytenwalda 1.332" : Return 32
                    Case "WARBAND:  Brytenwalda 1.335" : Return 32
                    Case "WARBAND:  Brytenwalda 1.36" : Return 32
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 32
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 32
                    Case "WF&S:  Native 1.143  (default)" : Return 32
                    Case "WF&S:  Native 1.138 - 1.139" : Return 32
                    Case "M&B:  Native 1.011  (default)" : Return 32
                End Select
            End Get
        End Property
    End Structure
End Class
End Namespace
