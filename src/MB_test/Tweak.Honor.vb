' Maps the mod label selected in the main form to integer values. Each read-only property reads
' frmMain.modType on every access and compares it against a fixed list of mod labels. It returns
' the number listed for that label, and nothing is cached. The label must be set before a property
' is read, and changing it later changes what every property returns. _HonorOther holds only these
' lookups, while _HonorQuests also carries public String fields named like its lookups. A label
' that matches no case yields 0, because Nothing converts to 0 for Integer.
Imports MB_test.XML
Imports MB_test.TweakBackend

Namespace MB_test
Partial Public Class Tweak
#Region "_Honor Struct Definitions"
    Partial Public Structure _HonorOther
        ''' <summary>
        ''' Returns 69 for most labels and 65 for 1257 AD. The M&amp;B 1.011 label gets -1, which
        ''' differs from the 0 an unmatched label produces.
        ''' </summary>
        Public ReadOnly Property IgnoreProvocationField As Integer
            Get
                ' Each case string must match the whole label, including the doubled spaces after
                ' the colon and before the parenthesis. A label that differs in spacing or wording
                ' falls through to Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 69
                    Case "WARBAND:  Native 1.134"
                        Return 69
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' 1257 AD is the only label below 69 here, at four less. MakePeaceField
                        ' shows the same offset, 119 against 123.
                        Return 65
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 69
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 69
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 69
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 69
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 69
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 69
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 69
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 gets -1 rather than a listed index, so callers see a negative
                        ' value only for this label.
                        Return -1
                    Case Else
                        ' Returning Nothing from an Integer property gives 0. An unknown mod
                        ' therefore reads as 0, not as an error.
                        Return Nothing
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Same layout as IgnoreProvocationField: 123 for most labels, 119 for 1257 AD and -1 for
        ''' M&amp;B 1.011. The two properties differ only in their numbers, so a new mod label has
        ''' to be added to both Select blocks.
        ''' </summary>
        Public ReadOnly Property MakePeaceField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 123
                    Case "WARBAND:  Native 1.134"
                        Return 123
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 119
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 123
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 123
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 123
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 123
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 123
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 123
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 123
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 123
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 123
                    Case "M&B:  Native 1.011  (default)"
                        ' As in IgnoreProvocationField, only the M&B 1.011 label produces a
                        ' negative result.
                        Return -1
                    Case Else
                        ' An unknown label gives 0 here too.
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Varies most across mods, in three groups: 66 only for Native 1.143; 47 for 1257 AD,
        ''' Brytenwalda, Diplomacy and both Floris versions; 33 for the rest. Unlike the two
        ''' properties above, M&amp;B 1.011 gets a real value (33) instead of -1.
        ''' </summary>
        Public ReadOnly Property RejectRansomField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' For example, with modType "WARBAND:  Native 1.143  (default)" the getter
                        ' returns 66, while "WARBAND:  Native 1.134" returns 33. Switching between
                        ' the two Native labels therefore changes the result.
                        Return 66
                    Case "WARBAND:  Native 1.134"
                        Return 33
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 47
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 47
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 33
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 47
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 47
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 47
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 33
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 33
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 33
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 33
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 shares 33 with Native 1.134, Custom Commander, the three
                        ' Pendor labels and WF&S.
                        Return 33
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Three groups: 136 for most labels, 133 for Custom Commander and both Floris versions,
        ''' and 159 for the three Pendor labels.
        ''' </summary>
        Public ReadOnly Property SelectNobleBackgroundField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 136
                    Case "WARBAND:  Native 1.134"
                        Return 136
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 136
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 136
                    Case "WARBAND:  Custom Commander 1.326"
                        ' Custom Commander and both Floris versions share 133.
                        Return 133
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 136
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 133
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 133
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' All three Pendor labels, 3.204 through 3.3 - 3.301, return 159.
                        Return 159
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 159
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 159
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 136
                    Case "M&B:  Native 1.011  (default)"
                        Return 136
                    Case Else
                        ' An unknown label yields 0, which matches no listed value here.
                        Return Nothing
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _HonorQuests
        ''' <summary>
        ''' These strings are public, writable fields on a structure, which is a value type.
        ''' Assigning one through a copy of the structure leaves the original unchanged. None of the
        ''' Field properties below reads these strings; the properties depend only on
        ''' frmMain.modType.
        ''' </summary>
        Public CauseProvocation As String
        Public DefeatBandits1 As String
        Public DefeatBandits2 As String
        Public DuelFailed As String
        Public DuelSuccessNoReward As String
        Public DuelSuccessReward As String
        Public HuntDownFugitive As String
        Public IncriminateRefuseSacrifice1 As String
        Public IncriminateRefuseSacrifice2 As String
        Public IncriminateReject As String
        Public IncriminateSuccess As String
        Public IntrigueAcceptBlame As String
        Public IntrigueDeflectBlame As String
        Public JoinFaction As String
        ''' <summary>
        ''' Public String field alongside the other quest strings; the matching MakePeaceField
        ''' lookup is the one in _HonorOther.
        ''' </summary>
        Public MakePeace As String

        ''' <summary>
        ''' Returns 77 for every Warband and WF&amp;S label. Only M&amp;B 1.011 differs, at 72.
        ''' </summary>
        Public ReadOnly Property CauseProvocationField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 77
                    Case "WARBAND:  Native 1.134"
                        Return 77
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 77
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 77
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 77
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 77
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 77
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 77
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 77
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 77
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 77
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 77
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 is the single label that changes this value, to 72.
                        Return 72
                    Case Else
                        ' Unknown labels give 0.
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 32 for every Warband and WF&amp;S label and 0 for M&amp;B 1.011. That 0 is the
        ''' same value an unmatched label produces, so a result of 0 alone cannot tell M&amp;B 1.011
        ''' from an unknown mod.
        ''' </summary>
        Public ReadOnly Property DefeatBandits1Field As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 32
                    Case "WARBAND:  Native 1.134"
                        Return 32
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 32
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 32
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 32
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 32
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 32
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 32
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 32
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 gets 0, the same number Case Else yields through Nothing.
                        Return 0
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 32 for every listed label, including M&amp;B 1.011, so only an unmatched label
        ''' gives 0. This is where it differs from DefeatBandits1Field, which returns 0 for M&amp;B
        ''' 1.011.
        ''' </summary>
        Public ReadOnly Property DefeatBandits2Field As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 32
                    Case "WARBAND:  Native 1.134"
                        Return 32
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 32
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 32
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 32
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 32
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 32
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 32
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 32
                    Case "M&B:  Native 1.011  (default)"
                        ' Unlike DefeatBandits1Field, M&B 1.011 keeps 32 here.
                        Return 32
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 16 for every Warband and WF&amp;S label and 0 for M&amp;B 1.011. As with
        ''' DefeatBandits1Field, that 0 cannot be told apart from the unmatched-label result.
        ''' </summary>
        Public ReadOnly Property DuelFailedField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 16
                    Case "WARBAND:  Native 1.134"
                        Return 16
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 16
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 16
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 16
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 returns 0, which also matches what Case Else produces.
                        Return 0
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 15 for every listed label, M&amp;B 1.011 included. The case list only separates
        ''' listed labels from unknown ones, which read as 0.
        ''' </summary>
        Public ReadOnly Property DuelSuccessNoRewardField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 15
                    Case "WARBAND:  Native 1.134"
                        Return 15
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 15
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 15
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 15
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 15
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 15
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 15
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 15
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 15
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 15
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 15
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 matches the Warband value of 15 here, unlike DuelFailedField.
                        Return 15
                    Case Else
                        ' Unknown labels give 0.
                        Return Nothing
                End Select
            End Get
        End Property
    End Structure
#End Region
End Class
End Namespace
