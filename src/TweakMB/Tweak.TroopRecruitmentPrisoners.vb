' Supplies per-mod integer constants for troop recruitment: each read-only property matches
' frmMain.modType against the same seventeen mod labels and returns that mod's number. The
' properties keep no state of their own. Every call reads frmMain.modType afresh, so a result
' follows whatever label is set at that moment and needs no earlier call. The label must equal a
' Case string in full, double spaces and suffix included, and an unmatched label yields 0. A
' second structure holds prisoner settings as plain public fields.
Option Explicit On

Namespace TweakMB
Partial Public Class Tweak
#Region "Structure"
    Partial Public Structure _TroopRecruitment
#Region "Fields"
        ''' <summary>
        ''' In every listed mod this value is 6 more than MaxTroopsSmallRecruitmentField and 8 less
        ''' than LargeRecruitmentDividerField. Those fixed gaps give a quick check when adding a mod
        ''' entry. An unmatched label falls out of the Select with no Return, so the Integer
        ''' property yields its default, 0.
        ''' </summary>
        Public ReadOnly Property MinRelationForLargeRecruitmentField() As Integer
            Get
                ' The label is compared as a whole string, so "WARBAND: Native 1.143 (default)"
                ' with single spaces matches no Case and the property returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 90
                    Case "WARBAND:  Native 1.134"
                        Return 90
                    ' 1257 AD sits 193 above Native in all seven properties, for example 90 + 193
                    ' = 283 here and 131 + 193 = 324 in MinTroopsField.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 283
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
                    ' Floris 2.30 is one below Floris 2.40 in every property, here 89 against 90,
                    ' so the two entries must be kept apart.
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 89
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 90
                    ' The four Prophesy of Pendor entries carry identical values in every
                    ' property, each 38 above Native, for example 90 + 38 = 128.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 128
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 128
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 128
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 128
                    ' WF&S 1.143 is 21 above Native in six properties, for example 90 + 21 = 111.
                    ' MinTroopsField breaks that pattern with 222, which is 91 above Native.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 111
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 90
                    Case "M&B:  Native 1.011  (default)"
                        Return 90
                End Select
            End Get
        End Property
        ''' <summary>
        ''' For each mod, this value is the relation value minus 6, for example Native 90 - 6 = 84
        ''' and Prophesy 128 - 6 = 122. With no matching label it returns 0.
        ''' </summary>
        Public ReadOnly Property MaxTroopsSmallRecruitmentField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 84
                    Case "WARBAND:  Native 1.134"
                        Return 84
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 277
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 84
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 84
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 84
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 84
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 84
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 83
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 84
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 122
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 122
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 122
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 122
                    Case "WF&S:  Native 1.143  (default)"
                        Return 105
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 84
                    Case "M&B:  Native 1.011  (default)"
                        Return 84
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Unlike the other properties, this one does not keep a fixed gap from them. Brytenwalda,
        ''' Diplomacy and Floris share 256 or near it, and Brytenwalda 1.36 drops to 240, so each
        ''' entry has to be checked on its own. An unmatched label gives 0.
        ''' </summary>
        Public ReadOnly Property MinTroopsField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 131
                    Case "WARBAND:  Native 1.134"
                        Return 131
                    ' 131 + 193 = 324, the same 193 step that 1257 AD shows in every other
                    ' property.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 324
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 256
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 256
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 240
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 169
                    ' 222 is the one WF&S 1.143 value that does not follow its +21 step from
                    ' Native, since 131 + 21 would be 152.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 222
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 131
                    Case "M&B:  Native 1.011  (default)"
                        Return 131
                End Select
            End Get
        End Property
        ''' <summary>
        ''' For each mod, this value equals the relation value plus 8 and the add value minus 4. For
        ''' Native that gives 90 + 8 = 98 and 98 + 4 = 102. An unmatched label yields 0.
        ''' </summary>
        Public ReadOnly Property LargeRecruitmentDividerField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 98
                    Case "WARBAND:  Native 1.134"
                        Return 98
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 291
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 98
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 98
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 136
                    Case "WF&S:  Native 1.143  (default)"
                        Return 119
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 98
                    Case "M&B:  Native 1.011  (default)"
                        Return 98
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Always 4 above LargeRecruitmentDividerField in the listed mods: Native 102, 1257 AD 295,
        ''' Floris 2.30 101, Prophesy 140, WF&amp;S 1.143 123. An unmatched label yields 0.
        ''' </summary>
        Public ReadOnly Property LargeRecruitmentAddField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 102
                    Case "WARBAND:  Native 1.134"
                        Return 102
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 295
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 102
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 102
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 140
                    Case "WF&S:  Native 1.143  (default)"
                        Return 123
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 102
                    Case "M&B:  Native 1.011  (default)"
                        Return 102
                End Select
            End Get
        End Property
        ''' <summary>
        ''' In every listed mod this is 14 below ChanceOfGettingHigherTierField, for example 29 and
        ''' 43 for Native, or 54 and 68 for WF&amp;S 1.143. It keeps a 61 gap to the relation value
        ''' everywhere except WF&amp;S 1.143, where the gap is 57. An unmatched label yields 0.
        ''' </summary>
        Public ReadOnly Property RelationPerTierField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 29
                    Case "WARBAND:  Native 1.134"
                        Return 29
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 222
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 29
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 29
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 67
                    Case "WF&S:  Native 1.143  (default)"
                        Return 54
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 29
                    Case "M&B:  Native 1.011  (default)"
                        Return 29
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This is the only property with an explicit fallback. Its value is 14 above
        ''' RelationPerTierField in each listed mod.
        ''' </summary>
        Public ReadOnly Property ChanceOfGettingHigherTierField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 43
                    Case "WARBAND:  Native 1.134"
                        Return 43
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 236
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 43
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 43
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 81
                    Case "WF&S:  Native 1.143  (default)"
                        Return 68
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 43
                    Case "M&B:  Native 1.011  (default)"
                        Return 43
                End Select
                ' Reached only when no Case matches. It gives the same 0 that the other six
                ' properties return implicitly.
                Return 0
            End Get
        End Property
#End Region


    End Structure
    Partial Public Structure _Prisoners
#Region "Fields"
        ''' <summary>
        ''' These numeric-looking settings are held as String, so nothing in this structure checks
        ''' that they contain numbers.
        ''' </summary>
        Public PrisonersPerLeadership As String
        Public PrisonerSellValue As String
        ''' <summary>
        ''' The only Boolean in the structure. A new instance of the structure starts with it False.
        ''' </summary>
        Public TavernKeepersBuyPrisoners As Boolean
        Public PrisonerLordRansomChance As String
        ''' <summary>
        ''' Like the other String fields, this is Nothing until assigned, not an empty string.
        ''' </summary>
        Public PrisonerLordRansomTimer As String
#End Region


    End Structure
#End Region
End Class
End Namespace
