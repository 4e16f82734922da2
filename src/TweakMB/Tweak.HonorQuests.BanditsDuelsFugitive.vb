' Supplies, for each honor quest outcome named below, an integer that depends on which game and
' mod label is selected on the main form. Each property reads My.Forms.frmMain.modType when it is
' called and checks it against a fixed list of seventeen labels: fourteen Warband, two WF&S and
' one M&B. Nothing is cached or kept in the structure, so the value always follows the current
' selection. Within each property, all Warband and WF&S labels share one value, and only the M&B
' 1.011 label can differ. A label that matches no Case leaves the implicit return variable unset,
' so the property returns 0.
Namespace TweakMB
Partial Public Class Tweak
    Partial Public Structure _HonorQuests

#Region "Honor_Behaviors"
        ''' <summary>
        ''' Returns 77 for every Warband and WF&amp;S label and 72 for M&amp;B 1.011. For example,
        ''' with modType set to "M&amp;B:  Native 1.011  (default)", the sixteen earlier labels fail
        ''' to match, the last Case matches, and the property returns 72.
        ''' </summary>
        Public ReadOnly Property CauseProvocationField() As Int32
            Get
                ' Select Case evaluates modType once and compares it with each label as a whole
                ' string, taking the first match. Because the labels are all distinct, reordering
                ' the Cases would not change any result. Spacing counts: each label has two spaces
                ' after the colon, and some have two before "(default)". A label that differs only
                ' by one space matches nothing and yields 0.
                Select Case My.Forms.frmMain.modType
                    ' Supporting another mod means adding its exact label to every property in
                    ' this region. A property that lacks the label returns 0 for that mod.
                    Case "WARBAND:  Native 1.143  (default)"
                        CauseProvocationField = 77
                    Case "WARBAND:  Native 1.134"
                        CauseProvocationField = 77
                    Case "WARBAND:  1257 AD 0.95pre10"
                        CauseProvocationField = 77
                    Case "WARBAND:  Brytenwalda 1.332"
                        CauseProvocationField = 77
                    Case "WARBAND:  Brytenwalda 1.335"
                        CauseProvocationField = 77
                    Case "WARBAND:  Brytenwalda 1.36"
                        CauseProvocationField = 77
                    Case "WARBAND:  Custom Commander 1.326"
                        CauseProvocationField = 77
                    Case "WARBAND:  Diplomacy 3.3.2"
                        CauseProvocationField = 77
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        CauseProvocationField = 77
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        CauseProvocationField = 77
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        CauseProvocationField = 77
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        CauseProvocationField = 77
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        CauseProvocationField = 77
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        CauseProvocationField = 77
                    Case "WF&S:  Native 1.143  (default)"
                        CauseProvocationField = 77
                    Case "WF&S:  Native 1.138 - 1.139"
                        CauseProvocationField = 77
                    Case "M&B:  Native 1.011  (default)"
                        ' This is the only Case in this property whose value differs from the
                        ' rest, so a change here affects only the M&B 1.011 selection.
                        CauseProvocationField = 72
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 32 for the Warband and WF&amp;S labels and 0 for M&amp;B 1.011.
        ''' </summary>
        Public ReadOnly Property DefeatBandits1Field() As Int32
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  Native 1.134"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  1257 AD 0.95pre10"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  Brytenwalda 1.332"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  Brytenwalda 1.335"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  Brytenwalda 1.36"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  Custom Commander 1.326"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  Diplomacy 3.3.2"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        DefeatBandits1Field = 32
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        DefeatBandits1Field = 32
                    Case "WF&S:  Native 1.143  (default)"
                        DefeatBandits1Field = 32
                    Case "WF&S:  Native 1.138 - 1.139"
                        DefeatBandits1Field = 32
                    Case "M&B:  Native 1.011  (default)"
                        ' This 0 is the same value an unrecognised label produces. A caller
                        ' therefore cannot tell from the result alone whether M&B 1.011 was
                        ' selected or the label was unknown.
                        DefeatBandits1Field = 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 32 for all seventeen labels, including M&amp;B 1.011, where DefeatBandits1Field
        ''' gives 0. Here a 0 result can only come from a label missing from the list.
        ''' </summary>
        Public ReadOnly Property DefeatBandits2Field() As Int32
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  Native 1.134"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  1257 AD 0.95pre10"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  Brytenwalda 1.332"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  Brytenwalda 1.335"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  Brytenwalda 1.36"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  Custom Commander 1.326"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  Diplomacy 3.3.2"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        DefeatBandits2Field = 32
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        DefeatBandits2Field = 32
                    Case "WF&S:  Native 1.143  (default)"
                        DefeatBandits2Field = 32
                    Case "WF&S:  Native 1.138 - 1.139"
                        DefeatBandits2Field = 32
                    Case "M&B:  Native 1.011  (default)"
                        ' The M&B value matches the Warband and WF&S value here, unlike in the
                        ' previous property. Keep the two in mind separately when editing either
                        ' one.
                        DefeatBandits2Field = 32
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 16 for the Warband and WF&amp;S labels and 0 for M&amp;B 1.011. As with
        ''' DefeatBandits1Field, the M&amp;B result looks the same as the result for an unknown
        ''' label.
        ''' </summary>
        Public ReadOnly Property DuelFailedField() As Int32
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        DuelFailedField = 16
                    Case "WARBAND:  Native 1.134"
                        DuelFailedField = 16
                    Case "WARBAND:  1257 AD 0.95pre10"
                        DuelFailedField = 16
                    Case "WARBAND:  Brytenwalda 1.332"
                        DuelFailedField = 16
                    Case "WARBAND:  Brytenwalda 1.335"
                        DuelFailedField = 16
                    Case "WARBAND:  Brytenwalda 1.36"
                        DuelFailedField = 16
                    Case "WARBAND:  Custom Commander 1.326"
                        DuelFailedField = 16
                    Case "WARBAND:  Diplomacy 3.3.2"
                        DuelFailedField = 16
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        DuelFailedField = 16
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        DuelFailedField = 16
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        DuelFailedField = 16
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        DuelFailedField = 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        DuelFailedField = 16
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        DuelFailedField = 16
                    Case "WF&S:  Native 1.143  (default)"
                        DuelFailedField = 16
                    Case "WF&S:  Native 1.138 - 1.139"
                        DuelFailedField = 16
                    Case "M&B:  Native 1.011  (default)"
                        ' If this value is ever changed to something other than 0, callers would
                        ' be able to tell M&B 1.011 apart from an unknown label for this property.
                        DuelFailedField = 0
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Returns 15 for every one of the seventeen labels. The Select Case only decides between
        ''' 15 and the 0 given for an unlisted label.
        ''' </summary>
        Public ReadOnly Property DuelSuccessNoRewardField() As Int32
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  Native 1.134"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  1257 AD 0.95pre10"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  Brytenwalda 1.332"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  Brytenwalda 1.335"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  Brytenwalda 1.36"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  Custom Commander 1.326"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  Diplomacy 3.3.2"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        DuelSuccessNoRewardField = 15
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        DuelSuccessNoRewardField = 15
                    Case "WF&S:  Native 1.143  (default)"
                        DuelSuccessNoRewardField = 15
                    Case "WF&S:  Native 1.138 - 1.139"
                        DuelSuccessNoRewardField = 15
                    Case "M&B:  Native 1.011  (default)"
                        DuelSuccessNoRewardField = 15
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Holds the same table as DuelSuccessNoRewardField: 15 for every label and 0 for an
        ''' unlisted one. The two properties keep separate copies of their Cases, so editing one
        ''' does not change the other.
        ''' </summary>
        Public ReadOnly Property DuelSuccessRewardField() As Int32
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  Native 1.134"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  1257 AD 0.95pre10"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  Brytenwalda 1.332"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  Brytenwalda 1.335"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  Brytenwalda 1.36"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  Custom Commander 1.326"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  Diplomacy 3.3.2"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        DuelSuccessRewardField = 15
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        DuelSuccessRewardField = 15
                    Case "WF&S:  Native 1.143  (default)"
                        DuelSuccessRewardField = 15
                    Case "WF&S:  Native 1.138 - 1.139"
                        DuelSuccessRewardField = 15
                    Case "M&B:  Native 1.011  (default)"
                        DuelSuccessRewardField = 15
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Returns 16 for the Warband and WF&amp;S labels and 24 for M&amp;B 1.011. This is the
        ''' only property in the region whose M&amp;B value is higher than its Warband value. Both
        ''' Warband and M&amp;B values are nonzero, so here 0 can only come from an unlisted label.
        ''' </summary>
        Public ReadOnly Property HuntDownFugitiveField() As Int32
            Get
                Select Case My.Forms.frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  Native 1.134"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  1257 AD 0.95pre10"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  Brytenwalda 1.332"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  Brytenwalda 1.335"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  Brytenwalda 1.36"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  Custom Commander 1.326"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  Diplomacy 3.3.2"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        HuntDownFugitiveField = 16
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        HuntDownFugitiveField = 16
                    Case "WF&S:  Native 1.143  (default)"
                        HuntDownFugitiveField = 16
                    Case "WF&S:  Native 1.138 - 1.139"
                        HuntDownFugitiveField = 16
                    Case "M&B:  Native 1.011  (default)"
                        ' For example, with modType set to "WF&S:  Native 1.138 - 1.139", the Case
                        ' just above matches and the property returns 16. With "M&B:  Native 1.011
                        ' (default)", this line runs and the property returns 24.
                        HuntDownFugitiveField = 24
                End Select

            End Get
        End Property
#End Region

    End Structure

End Class
End Namespace
