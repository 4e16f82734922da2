' Supplies fixed integer values for arena melee rounds four and five. Each read-only property
' picks its value by matching the text in frmMain.modType against a list of seventeen mod labels.
' The properties keep no state of their own and read frmMain.modType on every access, so each
' value follows whatever label is current when it is called, and the properties can be read in any
' order. Within each property every listed label returns the same number, so the choice currently
' only separates listed labels from all others. A small structure holding a single move type
' string is declared alongside.
Namespace TweakMB
Partial Public Class Tweak


#Region "Arena Melee Data"
    Partial Public Structure _ArenaMeleeRewards
        ''' <summary>
        ''' Returns 12 for each of the seventeen labels below. The Select Case compares whole
        ''' strings, so a label must match exactly, including the double spaces after the colon and
        ''' before "(default)". When no label matches, the getter reaches End Get without a Return,
        ''' and Visual Basic then gives the Integer default, so the caller sees 0. For example,
        ''' "WARBAND: Native 1.143 (default)" written with single spaces yields 0, not 12.
        ''' </summary>
        Public ReadOnly Property Round4ToDefeatField() As Integer
            Get
                ' The label is read fresh on each call and never cached, so changing
                ' frmMain.modType between two reads can change the result.
                Select Case frmMain.modType
                    ' The labels appear in the same order in every property of this structure:
                    ' fourteen WARBAND labels, then two WF&S labels, then one M&B label.
                    ' Supporting another mod means adding its label to each property, or that
                    ' property returns 0 for it.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 12
                    Case "WARBAND:  Native 1.134"
                        Return 12
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 12
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 12
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 12
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 12
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 12
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 12
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 12
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 12
                    ' "WF&S:  Native 1.143  (default)" and "WARBAND:  Native 1.143  (default)" are
                    ' distinct labels with separate cases, although both currently give 12.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 12
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 12
                    ' This is the last listed label and there is no Case Else, so a label that
                    ' matches none of the cases falls out of the Select and the property yields 0.
                    Case "M&B:  Native 1.011  (default)"
                        Return 12
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 32 for every listed label and 0 otherwise, using the same exact string matching
        ''' as Round4ToDefeatField.
        ''' </summary>
        Public ReadOnly Property Round4ToDefeatIntroField() As Integer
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 32
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 32
                    Case "WF&S:  Native 1.143  (default)"
                        Return 32
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 32
                    Case "M&B:  Native 1.011  (default)"
                        Return 32
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Currently gives the same result as Round4ToDefeatIntroField for every label: 32 when
        ''' listed and 0 otherwise. The two are separate Select blocks, so editing a case in one
        ''' leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property Round4ToDefeatIntro2Field() As Integer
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 32
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 32
                    Case "WF&S:  Native 1.143  (default)"
                        Return 32
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 32
                    Case "M&B:  Native 1.011  (default)"
                        Return 32
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Gives 16 for each listed label. For example, with modType set to "M&amp;B:  Native 1.011
        ''' (default)" the match falls on the final case and 16 comes back, while a label missing
        ''' from the list yields 0.
        ''' </summary>
        Public ReadOnly Property Round5RewardField() As Integer
            Get
                ' Same lookup as the round-four properties; only the returned number differs.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 16
                    Case "WARBAND:  Native 1.134"
                        Return 16
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 16
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 16
                    Case "WF&S:  Native 1.143  (default)"
                        Return 16
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 16
                    Case "M&B:  Native 1.011  (default)"
                        Return 16
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 8 for listed labels, half of Round5RewardField's 16, and 0 for anything else.
        ''' The two properties are looked up independently, so that relation holds only while both
        ''' lists are edited together.
        ''' </summary>
        Public ReadOnly Property Round5RewardDisplayAfterWinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 8
                    Case "WARBAND:  Native 1.134"
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 8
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 8
                    Case "WF&S:  Native 1.143  (default)"
                        Return 8
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 8
                    Case "M&B:  Native 1.011  (default)"
                        Return 8
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 40 for each listed label, which is 24 more than Round5RewardField's 16 for the
        ''' same label. An unlisted label yields 0.
        ''' </summary>
        Public ReadOnly Property Round5RewardDisplayIntroField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 40
                    Case "WARBAND:  Native 1.134"
                        Return 40
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 40
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 40
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 40
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 40
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 40
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 40
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 40
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 40
                    Case "WF&S:  Native 1.143  (default)"
                        Return 40
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 40
                    Case "M&B:  Native 1.011  (default)"
                        Return 40
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Currently returns the same 40 as Round5RewardDisplayIntroField for each listed label and
        ''' 0 otherwise. Neither value is derived from the other, so a caller needing both must read
        ''' both properties.
        ''' </summary>
        Public ReadOnly Property Round5RewardDisplayIntro2Field() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 40
                    Case "WARBAND:  Native 1.134"
                        Return 40
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 40
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 40
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 40
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 40
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 40
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 40
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 40
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 40
                    Case "WF&S:  Native 1.143  (default)"
                        Return 40
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 40
                    Case "M&B:  Native 1.011  (default)"
                        Return 40
                End Select
            End Get
        End Property

    End Structure

#End Region

    Partial Public Structure _CattleMoveType
        ''' <summary>
        ''' Holds one move type as text in a public field with no validation. In a fresh instance of
        ''' the structure it is Nothing until assigned, since String is a reference type.
        ''' </summary>
        Public MoveType As String
    End Structure

End Class
End Namespace
