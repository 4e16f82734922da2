' Maps the mod chosen in frmMain.modType to one integer per named entry, grouped into structures
' for party templates, presentations and scenes inside EFC. Each property getter reads
' frmMain.modType afresh on every call and picks its value with a Select Case over fixed mod
' labels. Nothing is cached, so a change of selection shows up on the next read. A label that
' matches no Case reaches End Get without a Return, and Visual Basic then yields the Integer
' default 0, which callers can tell apart from the -1 some entries return. A new label returns 0
' from any property that has no Case for it.
Namespace TweakMB
Partial Public Class EFC

    Partial Public Structure _Party_Templates
        ''' <summary>
        ''' Returns 15 for most labels and 18 for the three Brytenwalda labels, so "WARBAND:
        ''' Brytenwalda 1.36" yields 18.
        ''' </summary>
        Public ReadOnly Property pt_sea_raiders As Integer
            Get
                ' Select Case evaluates frmMain.modType once and takes the first matching Case.
                ' The labels in each table are distinct, so their order does not change the
                ' result.
                Select Case frmMain.modType
                    ' The label is compared as a whole string, so the two spaces after the colon
                    ' and the trailing "(default)" must appear exactly as written. A near miss
                    ' falls through to 0.
                    Case "WARBAND:  Native 1.143  (default)" : Return 15
                    Case "WARBAND:  Native 1.134" : Return 15
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 15
                    Case "WARBAND:  Brytenwalda 1.332" : Return 18
                    Case "WARBAND:  Brytenwalda 1.335" : Return 18
                    Case "WARBAND:  Brytenwalda 1.36" : Return 18
                    Case "WARBAND:  Custom Commander 1.326" : Return 15
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 15
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 15
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 15
                    ' All four Prophesy of Pendor labels return -1 here, while the same labels
                    ' return 15 from pt_taiga_bandits and pt_desert_bandits. A caller cannot
                    ' assume the three bandit values agree for one mod.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                    Case "WF&S:  Native 1.143  (default)" : Return 15
                    Case "WF&S:  Native 1.138 - 1.139" : Return 15
                    Case "M&B:  Native 1.011  (default)" : Return 15
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Same table as pt_sea_raiders except for the Prophesy of Pendor labels: 18 for
        ''' Brytenwalda and 15 for every other listed label.
        ''' </summary>
        Public ReadOnly Property pt_taiga_bandits As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 15
                    Case "WARBAND:  Native 1.134" : Return 15
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 15
                    Case "WARBAND:  Brytenwalda 1.332" : Return 18
                    Case "WARBAND:  Brytenwalda 1.335" : Return 18
                    Case "WARBAND:  Brytenwalda 1.36" : Return 18
                    Case "WARBAND:  Custom Commander 1.326" : Return 15
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 15
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 15
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 15
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 15
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 15
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 15
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 15
                    Case "WF&S:  Native 1.143  (default)" : Return 15
                    Case "WF&S:  Native 1.138 - 1.139" : Return 15
                    Case "M&B:  Native 1.011  (default)" : Return 15
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Values match pt_taiga_bandits case for case, but each table is separate, so editing one
        ''' leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property pt_desert_bandits As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 15
                    Case "WARBAND:  Native 1.134" : Return 15
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 15
                    Case "WARBAND:  Brytenwalda 1.332" : Return 18
                    Case "WARBAND:  Brytenwalda 1.335" : Return 18
                    Case "WARBAND:  Brytenwalda 1.36" : Return 18
                    Case "WARBAND:  Custom Commander 1.326" : Return 15
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 15
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 15
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 15
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 15
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 15
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 15
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 15
                    Case "WF&S:  Native 1.143  (default)" : Return 15
                    Case "WF&S:  Native 1.138 - 1.139" : Return 15
                    Case "M&B:  Native 1.011  (default)" : Return 15
                End Select
            End Get
        End Property
    End Structure

    Public Structure _Presentations
        ''' <summary>
        ''' A Visual Basic structure must declare at least one instance field or non-shared event,
        ''' and the properties here hold no state, so this field meets that rule. No getter shown
        ''' reads it.
        ''' </summary>
        Private filler As Boolean
        ''' <summary>
        ''' Values vary widely by mod: 2117 for both Native Warband labels, 2828 for Brytenwalda
        ''' 1.335 and 1.36, and 3191 for both Floris labels. No single fallback would serve them, so
        ''' each label carries its own entry.
        ''' </summary>
        Public ReadOnly Property prsnt_budget_report As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2117
                    Case "WARBAND:  Native 1.134" : Return 2117
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2818
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2788
                    Case "WARBAND:  Brytenwalda 1.335" : Return 2828
                    Case "WARBAND:  Brytenwalda 1.36" : Return 2828
                    Case "WARBAND:  Custom Commander 1.326" : Return 2117
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2788
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3191
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3191
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2117
                    ' Prophesy of Pendor 3.204 returns 2117 but the three later Pendor labels
                    ' return 2121, so versions of one mod are not interchangeable in this table.
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2121
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2121
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 2121
                    Case "WF&S:  Native 1.143  (default)" : Return 2117
                    Case "WF&S:  Native 1.138 - 1.139" : Return 2117
                    ' The M&B 1.011 label gets -1 here and in prsnt_name_kingdom, while every
                    ' listed Warband and WF&S label gets a positive value.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 38 for every Warband and WF&amp;S label, and only the M&amp;B label differs. An
        ''' unlisted label still yields 0, not 38.
        ''' </summary>
        Public ReadOnly Property prsnt_name_kingdom As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 38
                    Case "WARBAND:  Native 1.134" : Return 38
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 38
                    Case "WARBAND:  Brytenwalda 1.332" : Return 38
                    Case "WARBAND:  Brytenwalda 1.335" : Return 38
                    Case "WARBAND:  Brytenwalda 1.36" : Return 38
                    Case "WARBAND:  Custom Commander 1.326" : Return 38
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 38
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 38
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 38
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 38
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 38
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 38
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 38
                    Case "WF&S:  Native 1.143  (default)" : Return 38
                    Case "WF&S:  Native 1.138 - 1.139" : Return 38
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _Scenes
        ''' <summary>
        ''' Like the field in _Presentations, this holds no value that any getter here uses.
        ''' </summary>
        Private filler As Boolean
        ''' <summary>
        ''' Every listed label, the M&amp;B one included, returns 11. An unlisted label still
        ''' returns 0, so 11 is not a fallback.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_steppe As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Brytenwalda 1.335" : Return 11
                    Case "WARBAND:  Brytenwalda 1.36" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 11
                    Case "WF&S:  Native 1.143  (default)" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Same value as scn_random_scene_steppe for every label, so both properties return 11 for
        ''' any listed mod and 0 for any other.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_plain As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Brytenwalda 1.335" : Return 11
                    Case "WARBAND:  Brytenwalda 1.36" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 11
                    Case "WF&S:  Native 1.143  (default)" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11
                End Select
            End Get
        End Property
    End Structure

End Class
End Namespace
