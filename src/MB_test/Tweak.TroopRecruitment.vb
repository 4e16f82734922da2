Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _TroopRecruitment
        'Maximum number of troops visible in town center recruit screen
        'WARBAND:  Native 1.143  (default) = 84
        'WARBAND:  Native 1.134 = 84
        'WARBAND:  1257 AD 0.95pre10 = 277
        'WARBAND:  Brytenwalda 1.332 = 84
        'WARBAND:  Custom Commander 1.326 = 84
        'WARBAND:  Diplomacy 3.3.2 = 84
        'WARBAND:  Floris Mod Pack 2.30 = 83
        'WARBAND:  Floris Mod Pack 2.40 = 84
        'WARBAND:  Prophesy of Pendor 3.204 = 122
        'WARBAND:  Prophesy of Pendor 3.205 = 122
        'WARBAND:  Prophesy of Pendor 3.3 - 3.301 = 122
        'WF&S:  Native 1.138 - 1.139  (default) = 84
        'M&B:  Native 1.011  (default) = 84
        Public ReadOnly Property MaxTroopsSmallRecruitmentField() As Integer
            Get
                ' The value is an offset into the game's files, not the setting itself. modType is
                ' read on every call and must match a Case string exactly, including the double
                ' spaces after the colon and before "(default)". Under the default Option Compare
                ' Binary the match is also case-sensitive. When nothing matches, the getter ends
                ' without a Return and yields 0, the Integer default.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 84
                    Case "WARBAND:  Native 1.134"
                        Return 84
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' Every 1257 AD recruitment offset is 193 above Native 1.143. For example,
                        ' 84 + 193 = 277 here, and 131 + 193 = 324 in MinTroopsField.
                        Return 277
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 84
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 84
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 84
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        ' Floris Mod Pack 2.30 sits one below 2.40 in every recruitment property
                        ' (83 vs 84 here, 255 vs 256 in MinTroopsField). It matches 2.40 in all
                        ' wage properties.
                        Return 83
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 84
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' Pendor entries are 38 above Native in every recruitment property, e.g.
                        ' 84 + 38 = 122.
                        Return 122
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 122
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 122
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 84
                    Case "M&B:  Native 1.011  (default)"
                        Return 84
                End Select
            End Get
        End Property

        'Minimum number of troops visible in town center recruit screen
        'WARBAND:  Native 1.143  (default) = 131
        'WARBAND:  Native 1.134 = 131
        'WARBAND:  1257 AD 0.95pre10 = 324
        'WARBAND:  Brytenwalda 1.332 = 256
        'WARBAND:  Custom Commander 1.326 = 131
        'WARBAND:  Diplomacy 3.3.2 = 256
        'WARBAND:  Floris Mod Pack 2.30 = 255
        'WARBAND:  Floris Mod Pack 2.40 = 256
        'WARBAND:  Prophesy of Pendor 3.204 = 169
        'WARBAND:  Prophesy of Pendor 3.205 = 169
        'WARBAND:  Prophesy of Pendor 3.3 - 3.301 = 169
        'WF&S:  Native 1.138 - 1.139  (default) = 131
        'M&B:  Native 1.011  (default) = 131
        Public ReadOnly Property MinTroopsField() As Integer
            Get
                ' This uses the same exact-match lookup as MaxTroopsSmallRecruitmentField, so an
                ' unlisted modType gives 0. A new version needs the same Case string here and in
                ' every other property of both structures. Otherwise it reads 0 from the
                ' properties left out.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 131
                    Case "WARBAND:  Native 1.134"
                        Return 131
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 324
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Only this property separates Brytenwalda and Diplomacy from Native. 256
                        ' is 125 above Native's 131, while both share Native's offsets elsewhere
                        ' in this structure.
                        Return 256
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 131
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 256
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 255
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 256
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 169
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 169
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 169
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 131
                    Case "M&B:  Native 1.011  (default)"
                        Return 131
                End Select
            End Get
        End Property

        'Number to divide Min by for recruitment
        'WARBAND:  Native 1.143  (default) = 98
        'WARBAND:  Native 1.134 = 98
        'WARBAND:  1257 AD 0.95pre10 = 291
        'WARBAND:  Brytenwalda 1.332 = 98
        'WARBAND:  Custom Commander 1.326 = 98
        'WARBAND:  Diplomacy 3.3.2 = 98
        'WARBAND:  Floris Mod Pack 2.30 = 97
        'WARBAND:  Floris Mod Pack 2.40 = 98
        'WARBAND:  Prophesy of Pendor 3.204 = 136
        'WARBAND:  Prophesy of Pendor 3.205 = 136
        'WARBAND:  Prophesy of Pendor 3.3 - 3.301 = 136
        'WF&S:  Native 1.138 - 1.139  (default) = 98
        'M&B:  Native 1.011  (default) = 98
        Public ReadOnly Property LargeRecruitmentDividerField() As Integer
            Get
                ' This is an exact-match lookup on modType, and an unlisted value gives 0.
                ' Native's offsets here and in LargeRecruitmentAddField differ by 4 (98 and 102).
                ' The same gap of 4 holds for every listed version, e.g. 291 and 295 for 1257 AD,
                ' and 136 and 140 for Pendor.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 98
                    Case "WARBAND:  Native 1.134"
                        Return 98
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 291
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 98
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 98
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 98
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 97
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 98
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 136
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 136
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 136
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 98
                    Case "M&B:  Native 1.011  (default)"
                        Return 98
                End Select
            End Get
        End Property

        'Number to add after dividing
        'WARBAND:  Native 1.143  (default) = 102
        'WARBAND:  Native 1.134 = 102
        'WARBAND:  1257 AD 0.95pre10 = 295
        'WARBAND:  Brytenwalda 1.332 = 102
        'WARBAND:  Custom Commander 1.326 = 102
        'WARBAND:  Diplomacy 3.3.2 = 102
        'WARBAND:  Floris Mod Pack 2.30 = 101
        'WARBAND:  Floris Mod Pack 2.40 = 102
        'WARBAND:  Prophesy of Pendor 3.204 = 140
        'WARBAND:  Prophesy of Pendor 3.205 = 140
        'WARBAND:  Prophesy of Pendor 3.3 - 3.301 = 140
        'WF&S:  Native 1.138 - 1.139  (default) = 102
        'M&B:  Native 1.011  (default) = 102
        Public ReadOnly Property LargeRecruitmentAddField() As Integer
            Get
                ' This is an exact-match lookup on modType, and an unlisted value gives 0. For
                ' every listed version this offset is 4 above LargeRecruitmentDividerField's.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 102
                    Case "WARBAND:  Native 1.134"
                        Return 102
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 295
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 102
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 102
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 102
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 101
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 102
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 140
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 140
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 140
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 102
                    Case "M&B:  Native 1.011  (default)"
                        Return 102
                End Select
            End Get
        End Property

        'Relation player gains with the tavern keeper (or other troop) with each upgrade
        'WARBAND:  Native 1.143  (default) = 29
        'WARBAND:  Native 1.134 = 29
        'WARBAND:  1257 AD 0.95pre10 = 222
        'WARBAND:  Brytenwalda 1.332 = 29
        'WARBAND:  Custom Commander 1.326 = 29
        'WARBAND:  Diplomacy 3.3.2 = 29
        'WARBAND:  Floris Mod Pack 2.30 = 28
        'WARBAND:  Floris Mod Pack 2.40 = 29
        'WARBAND:  Prophesy of Pendor 3.204 = 67
        'WARBAND:  Prophesy of Pendor 3.205 = 67
        'WARBAND:  Prophesy of Pendor 3.3 - 3.301 = 67
        'WF&S:  Native 1.138 - 1.139  (default) = 29
        'M&B:  Native 1.011  (default) = 29
        Public ReadOnly Property RelationPerTierField() As Integer
            Get
                ' This is an exact-match lookup on modType, and an unlisted value gives 0. It is
                ' the lowest offset in this structure for each listed version, e.g. 29 for Native
                ' against 131 for MinTroopsField.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 29
                    Case "WARBAND:  Native 1.134"
                        Return 29
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 222
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 29
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 29
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 29
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 28
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 29
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 67
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 67
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 67
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 29
                    Case "M&B:  Native 1.011  (default)"
                        Return 29
                End Select
            End Get
        End Property

        'Chance of a higher tier unit being recruitable (1 in XX)
        'WARBAND:  Native 1.143  (default) = 43
        'WARBAND:  Native 1.134 = 43
        'WARBAND:  1257 AD 0.95pre10 = 236
        'WARBAND:  Brytenwalda 1.332 = 43
        'WARBAND:  Custom Commander 1.326 = 43
        'WARBAND:  Diplomacy 3.3.2 = 43
        'WARBAND:  Floris Mod Pack 2.30 = 42
        'WARBAND:  Floris Mod Pack 2.40 = 43
        'WARBAND:  Prophesy of Pendor 3.204 = 81
        'WARBAND:  Prophesy of Pendor 3.205 = 81
        'WARBAND:  Prophesy of Pendor 3.3 - 3.301 = 81
        'WF&S:  Native 1.138 - 1.139  (default) = 43
        'M&B:  Native 1.011  (default) = 43
        Public ReadOnly Property ChanceOfGettingHigherTierField() As Integer
            Get
                ' This is an exact-match lookup on modType, and an unlisted value gives 0. For
                ' every listed version this offset is 14 above RelationPerTierField's: 43 vs 29
                ' for Native, 42 vs 28 for Floris 2.30, 236 vs 222 for 1257 AD, and 81 vs 67 for
                ' Pendor.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 43
                    Case "WARBAND:  Native 1.134"
                        Return 43
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 236
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 43
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 43
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 43
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 43
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 81
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 81
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 81
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 43
                    Case "M&B:  Native 1.011  (default)"
                        Return 43
                End Select
            End Get
        End Property
    End Structure

End Class
End Namespace
