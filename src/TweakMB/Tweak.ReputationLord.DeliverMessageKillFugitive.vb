' Maps the selected game or mod label, read from frmMain.modType, to fixed integer values exposed
' by seven read-only properties of the _ReputationLord structure inside Tweak. Each getter stands
' alone: it runs one Select Case over the label text and returns a literal. Nothing is cached, so
' if frmMain.modType changes, the next read of any property reflects the new label. All seven
' properties list the same seventeen labels; four of them return one value for every label, while
' the three kill-fugitive result properties give the M&B Native label its own value. A label
' missing from a property falls to Case Else and yields 0, so a newly supported mod label has to
' be added to every property here to get non-zero values.
Imports TweakMB.CommonFunctions
Imports TweakMB.ModOperations
Imports TweakMB.Enumerations
Imports TweakMB.CompilingEnums
Imports TweakMB.CSharpModules

Namespace TweakMB
Partial Public Class Tweak

#Region "Constant variables"

    Partial Public Structure _ReputationLord

#Region "Unique IF_Condition fields"

        ''' <summary>
        ''' Returns 30 for each of the seventeen listed labels. Because the value never varies
        ''' between them, the label matters only in whether it is listed at all: any listed label
        ''' gives 30, and anything else gives 0.
        ''' </summary>
        Public ReadOnly Property DeliverMessageFriendSuccessField As Integer
            Get
                ' The match is on the whole label text, including the doubled spaces after the
                ' colon and before the opening parenthesis. A label that differs by even one space
                ' or character is not matched and ends in Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 30
                    Case "WARBAND:  Native 1.134"
                        Return 30
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 30
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 30
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 30
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 30
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 30
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 30
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 30
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 30
                    Case "WF&S:  Native 1.143  (default)"
                        Return 30
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 30
                    Case "M&B:  Native 1.011  (default)"
                        Return 30
                    ' Returning Nothing from an Integer property yields the Integer default, so an
                    ' unknown label produces 0 rather than an error. Since no listed label maps to
                    ' 0, a 0 result from this getter always means the label was not recognised.
                    Case Else : Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Has the same shape as DeliverMessageFriendSuccessField but returns 26 for every listed
        ''' label. The two properties are looked up separately, so changing one value, or adding a
        ''' label to only one of them, does not affect the other.
        ''' </summary>
        Public ReadOnly Property DeliverMessageEnemySuccessField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 26
                    Case "WARBAND:  Native 1.134"
                        Return 26
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 26
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 26
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 26
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 26
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 26
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 26
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 26
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 26
                    Case "WF&S:  Native 1.143  (default)"
                        Return 26
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 26
                    Case "M&B:  Native 1.011  (default)"
                        Return 26
                    ' Unlisted labels give 0 here as well, the Integer default for Nothing, which
                    ' no listed label returns.
                    Case Else : Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 17 for all seventeen labels. KillFugitiveFailedField also returns 17 for the
        ''' Warband and WF&amp;S labels, so the two properties agree there and differ only under the
        ''' M&amp;B label.
        ''' </summary>
        Public ReadOnly Property KillFugitiveAcceptField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 17
                    Case "WARBAND:  Native 1.134"
                        Return 17
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 17
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 17
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 17
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 17
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 17
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 17
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 17
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 17
                    Case "WF&S:  Native 1.143  (default)"
                        Return 17
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 17
                    Case "M&B:  Native 1.011  (default)"
                        Return 17
                    ' An unrecognised label gives 0, the Integer default for Nothing.
                    Case Else : Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Unlike the properties above, this one does not return the same value for every label:
        ''' the sixteen Warband and WF&amp;S labels return 22, and only the M&amp;B Native 1.011
        ''' label has its own value.
        ''' </summary>
        Public ReadOnly Property KillFugitiveSuccessRewardField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 22
                    Case "WARBAND:  Native 1.134"
                        Return 22
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 22
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 22
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 22
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 22
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 22
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 22
                    Case "WF&S:  Native 1.143  (default)"
                        Return 22
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 22
                    Case "M&B:  Native 1.011  (default)"
                        ' This is the one case with a distinct value. With frmMain.modType set to
                        ' the M&B label, the getter returns 30, which is 8 more than the 22
                        ' returned for the other sixteen labels.
                        Return 30
                    ' Any label outside the list, including a near-miss spelling of a listed one,
                    ' yields 0.
                    Case Else : Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 21 for the Warband and WF&amp;S labels and 29 for the M&amp;B label. Each of
        ''' these is exactly one less than the matching KillFugitiveSuccessRewardField value (22 and
        ''' 30), so a change to one pair likely needs checking against the other.
        ''' </summary>
        Public ReadOnly Property KillFugitiveSuccessNoRewardField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 21
                    Case "WARBAND:  Native 1.134"
                        Return 21
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 21
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 21
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 21
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 21
                    Case "WF&S:  Native 1.143  (default)"
                        Return 21
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 21
                    Case "M&B:  Native 1.011  (default)"
                        ' The M&B label again sits 8 above the other labels: 29 here against 21,
                        ' the same gap as in KillFugitiveSuccessRewardField.
                        Return 29
                    ' An unknown label gives 0 through the Integer default for Nothing.
                    Case Else : Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 17 for every label except the M&amp;B one, which gets 25. Under Warband or
        ''' WF&amp;S labels this equals KillFugitiveAcceptField, but under the M&amp;B label the two
        ''' differ, 17 against 25.
        ''' </summary>
        Public ReadOnly Property KillFugitiveFailedField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 17
                    Case "WARBAND:  Native 1.134"
                        Return 17
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 17
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 17
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 17
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 17
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 17
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 17
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 17
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 17
                    Case "WF&S:  Native 1.143  (default)"
                        Return 17
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 17
                    Case "M&B:  Native 1.011  (default)"
                        ' Same 8-point offset for the M&B label as in the two preceding
                        ' properties: 25 instead of 17.
                        Return 25
                    ' Unlisted labels fall through to 0.
                    Case Else : Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Like the two deliver-message properties, this returns a single value, 49, for every
        ''' listed label. The M&amp;B label has no special case here, so switching between any
        ''' listed labels leaves the result unchanged.
        ''' </summary>
        Public ReadOnly Property AskForPardonAcceptField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 49
                    Case "WARBAND:  Native 1.134"
                        Return 49
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 49
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 49
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 49
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 49
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 49
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 49
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 49
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 49
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 49
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 49
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 49
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 49
                    Case "WF&S:  Native 1.143  (default)"
                        Return 49
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 49
                    Case "M&B:  Native 1.011  (default)"
                        Return 49
                    ' A label not listed above gives 0, the Integer default for Nothing. Because
                    ' 49 is the only listed value, any other result signals an unrecognised
                    ' frmMain.modType.
                    Case Else : Return Nothing
                End Select
            End Get
        End Property

#End Region

    End Structure

#End Region

End Class
End Namespace
