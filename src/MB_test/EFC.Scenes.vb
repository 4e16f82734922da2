' Looks up integer scene IDs for eight terrain kinds, keyed on the mod label in frmMain.modType:
' steppe, plain, snow and desert, each in an open and a forest form. Each read-only property of
' _Scenes runs its own Select Case over the same thirteen labels and assigns the match to the
' property name, which the getter returns. Every listed label maps to 11 in all eight properties.
' A label outside the list leaves the result at the Integer default of 0. No state is kept between
' reads, and the properties may be called in any order.
Namespace MB_test
Partial Public Class EFC
    ''' <summary>
    ''' The only state here is the filler field. Every property takes its value from frmMain.modType
    ''' at the moment it is read, and does not depend on which copy of the structure it is called
    ''' on.
    ''' </summary>
    Public Structure _Scenes
        ''' <summary>
        ''' A Visual Basic Structure must declare at least one instance field or event, and
        ''' properties alone do not meet that rule, so this field gives _Scenes what the language
        ''' requires.
        ''' </summary>
        Private filler As Boolean

        ''' <summary>
        ''' Each of the thirteen listed labels returns 11, and any other label returns 0. For
        ''' example, with modType set to "WARBAND:  Diplomacy 3.3.2" the first five Case lines fail,
        ''' the sixth matches and the result becomes 11.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_steppe() As Integer
            Get
                ' Select Case stops at the first matching label. The labels are all distinct, so
                ' at most one branch runs.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        scn_random_scene_steppe = 11
                    Case "WARBAND:  Native 1.134"
                        scn_random_scene_steppe = 11
                    Case "WARBAND:  1257 AD 0.95pre10"
                        scn_random_scene_steppe = 11
                    Case "WARBAND:  Brytenwalda 1.332"
                        scn_random_scene_steppe = 11
                    Case "WARBAND:  Custom Commander 1.326"
                        scn_random_scene_steppe = 11
                    Case "WARBAND:  Diplomacy 3.3.2"
                        scn_random_scene_steppe = 11
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        scn_random_scene_steppe = 11
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        scn_random_scene_steppe = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        scn_random_scene_steppe = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        scn_random_scene_steppe = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        scn_random_scene_steppe = 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        scn_random_scene_steppe = 11
                    Case "M&B:  Native 1.011  (default)"
                        ' Here the M&B label maps to 11, unlike the presentation IDs, where it
                        ' maps to -1.
                        scn_random_scene_steppe = 11
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is the same table as scn_random_scene_steppe: 11 for every listed label and 0
        ''' otherwise. To give one mod a different ID, edit only its Case line here. Each property
        ''' keeps its own copy of the table, so the other properties are unaffected.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_plain() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        scn_random_scene_plain = 11
                    Case "WARBAND:  Native 1.134"
                        scn_random_scene_plain = 11
                    Case "WARBAND:  1257 AD 0.95pre10"
                        scn_random_scene_plain = 11
                    Case "WARBAND:  Brytenwalda 1.332"
                        scn_random_scene_plain = 11
                    Case "WARBAND:  Custom Commander 1.326"
                        scn_random_scene_plain = 11
                    Case "WARBAND:  Diplomacy 3.3.2"
                        scn_random_scene_plain = 11
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        scn_random_scene_plain = 11
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        scn_random_scene_plain = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        scn_random_scene_plain = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        scn_random_scene_plain = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        scn_random_scene_plain = 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        scn_random_scene_plain = 11
                    Case "M&B:  Native 1.011  (default)"
                        scn_random_scene_plain = 11
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The getter reads frmMain.modType afresh on each access. If the mod label changes, the
        ''' next read reflects it without creating a new structure.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_snow() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        scn_random_scene_snow = 11
                    Case "WARBAND:  Native 1.134"
                        scn_random_scene_snow = 11
                    Case "WARBAND:  1257 AD 0.95pre10"
                        scn_random_scene_snow = 11
                    Case "WARBAND:  Brytenwalda 1.332"
                        scn_random_scene_snow = 11
                    Case "WARBAND:  Custom Commander 1.326"
                        scn_random_scene_snow = 11
                    Case "WARBAND:  Diplomacy 3.3.2"
                        scn_random_scene_snow = 11
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        scn_random_scene_snow = 11
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        scn_random_scene_snow = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        scn_random_scene_snow = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        scn_random_scene_snow = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        scn_random_scene_snow = 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        scn_random_scene_snow = 11
                    Case "M&B:  Native 1.011  (default)"
                        scn_random_scene_snow = 11
                End Select
            End Get
        End Property

        ''' <summary>
        ''' For example, the modType "WF&amp;S:  Native 1.138 - 1.139  (default)" fails the first
        ''' eleven Case lines, matches the twelfth and sets the result to 11. An empty string
        ''' matches nothing and yields 0.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_desert() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        scn_random_scene_desert = 11
                    Case "WARBAND:  Native 1.134"
                        scn_random_scene_desert = 11
                    Case "WARBAND:  1257 AD 0.95pre10"
                        scn_random_scene_desert = 11
                    Case "WARBAND:  Brytenwalda 1.332"
                        scn_random_scene_desert = 11
                    Case "WARBAND:  Custom Commander 1.326"
                        scn_random_scene_desert = 11
                    Case "WARBAND:  Diplomacy 3.3.2"
                        scn_random_scene_desert = 11
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        scn_random_scene_desert = 11
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        scn_random_scene_desert = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        scn_random_scene_desert = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        scn_random_scene_desert = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        scn_random_scene_desert = 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        scn_random_scene_desert = 11
                    Case "M&B:  Native 1.011  (default)"
                        scn_random_scene_desert = 11
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The forest variants use the same label list and the same value, 11, as the open-terrain
        ''' properties above. As a result, all eight scene properties return the same number for any
        ''' given label.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_steppe_forest() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        scn_random_scene_steppe_forest = 11
                    Case "WARBAND:  Native 1.134"
                        scn_random_scene_steppe_forest = 11
                    Case "WARBAND:  1257 AD 0.95pre10"
                        scn_random_scene_steppe_forest = 11
                    Case "WARBAND:  Brytenwalda 1.332"
                        scn_random_scene_steppe_forest = 11
                    Case "WARBAND:  Custom Commander 1.326"
                        scn_random_scene_steppe_forest = 11
                    Case "WARBAND:  Diplomacy 3.3.2"
                        scn_random_scene_steppe_forest = 11
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        scn_random_scene_steppe_forest = 11
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        scn_random_scene_steppe_forest = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        scn_random_scene_steppe_forest = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        scn_random_scene_steppe_forest = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        scn_random_scene_steppe_forest = 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        scn_random_scene_steppe_forest = 11
                    Case "M&B:  Native 1.011  (default)"
                        scn_random_scene_steppe_forest = 11
                End Select
            End Get
        End Property

        ''' <summary>
        ''' A new mod label has to be added as a Case here and in every other property. A property
        ''' that lacks the new label returns 0 for it, while the others return their mapped IDs.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_plain_forest() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        scn_random_scene_plain_forest = 11
                    Case "WARBAND:  Native 1.134"
                        scn_random_scene_plain_forest = 11
                    Case "WARBAND:  1257 AD 0.95pre10"
                        scn_random_scene_plain_forest = 11
                    Case "WARBAND:  Brytenwalda 1.332"
                        scn_random_scene_plain_forest = 11
                    Case "WARBAND:  Custom Commander 1.326"
                        scn_random_scene_plain_forest = 11
                    Case "WARBAND:  Diplomacy 3.3.2"
                        scn_random_scene_plain_forest = 11
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        scn_random_scene_plain_forest = 11
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        scn_random_scene_plain_forest = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        scn_random_scene_plain_forest = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        scn_random_scene_plain_forest = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        scn_random_scene_plain_forest = 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        scn_random_scene_plain_forest = 11
                    Case "M&B:  Native 1.011  (default)"
                        scn_random_scene_plain_forest = 11
                End Select
            End Get
        End Property

        ''' <summary>
        ''' There is no Case Else, so 0 is the only result an unrecognised label can produce. Each
        ''' listed label, by contrast, gives 11.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_snow_forest() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        scn_random_scene_snow_forest = 11
                    Case "WARBAND:  Native 1.134"
                        scn_random_scene_snow_forest = 11
                    Case "WARBAND:  1257 AD 0.95pre10"
                        scn_random_scene_snow_forest = 11
                    Case "WARBAND:  Brytenwalda 1.332"
                        scn_random_scene_snow_forest = 11
                    Case "WARBAND:  Custom Commander 1.326"
                        scn_random_scene_snow_forest = 11
                    Case "WARBAND:  Diplomacy 3.3.2"
                        scn_random_scene_snow_forest = 11
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        scn_random_scene_snow_forest = 11
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        scn_random_scene_snow_forest = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        scn_random_scene_snow_forest = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        scn_random_scene_snow_forest = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        scn_random_scene_snow_forest = 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        scn_random_scene_snow_forest = 11
                    Case "M&B:  Native 1.011  (default)"
                        scn_random_scene_snow_forest = 11
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is the last of the eight scene lookups. Like the others, it returns 11 for each of
        ''' the thirteen listed labels, the M&amp;B one included, and 0 for anything else.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_desert_forest() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        scn_random_scene_desert_forest = 11
                    Case "WARBAND:  Native 1.134"
                        scn_random_scene_desert_forest = 11
                    Case "WARBAND:  1257 AD 0.95pre10"
                        scn_random_scene_desert_forest = 11
                    Case "WARBAND:  Brytenwalda 1.332"
                        scn_random_scene_desert_forest = 11
                    Case "WARBAND:  Custom Commander 1.326"
                        scn_random_scene_desert_forest = 11
                    Case "WARBAND:  Diplomacy 3.3.2"
                        scn_random_scene_desert_forest = 11
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        scn_random_scene_desert_forest = 11
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        scn_random_scene_desert_forest = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        scn_random_scene_desert_forest = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        scn_random_scene_desert_forest = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        scn_random_scene_desert_forest = 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        scn_random_scene_desert_forest = 11
                    Case "M&B:  Native 1.011  (default)"
                        scn_random_scene_desert_forest = 11
                End Select
            End Get
        End Property

    End Structure ' _Scenes

End Class
End Namespace
