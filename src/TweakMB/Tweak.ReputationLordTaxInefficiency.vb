' Supplies a per-mod integer for each reputation-lord and tax-inefficiency setting, chosen by the
' mod label string in frmMain.modType. Every property is read-only and checks that shared string
' again on each read, so its result follows whichever label is current at the time of the call,
' and nothing is cached. Each getter matches the label against one fixed list; a label not in the
' list falls out of the Select Case and the getter returns the Integer default, 0. The String
' fields in _TaxInefficiency are declared here but are neither read nor written by this code.
Namespace TweakMB
Partial Public Class Tweak

    Partial Structure _ReputationLord
        ''' <summary>
        ''' Returns 22 for every one of the seventeen listed labels, whether prefixed WARBAND,
        ''' WF&amp;S or M&amp;B. Only an unlisted label gives a different result, 0, because there
        ''' is no Case Else.
        ''' </summary>
        Public ReadOnly Property CaptureLordPrisonerField() As Integer
            Get
                ' The whole label text is compared, so a Case is taken only when the spacing
                ' matches exactly. This includes the two spaces after each colon and the text in
                ' parentheses; a label that differs even in spacing gets 0.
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
                        Return 22
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Uses the same seventeen labels as the prisoner property, but each gives 12. With modType
        ''' set to the first WARBAND label the getter returns 12, and with an unrecognised label it
        ''' returns 0.
        ''' </summary>
        Public ReadOnly Property CaptureLordFreeField() As Integer
            Get
                Select Case frmMain.modType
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
                    Case "WF&S:  Native 1.143  (default)"
                        Return 12
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 12
                    Case "M&B:  Native 1.011  (default)"
                        Return 12
                End Select
            End Get
        End Property

    End Structure

    Partial Structure _TaxInefficiency
        ''' <summary>
        ''' Sits beside CentersRequiredAverageField but is not linked to it by any code here. The
        ''' property below neither reads nor changes this field.
        ''' </summary>
        Public CentersRequiredAverage As String
        ''' <summary>
        ''' Returns 127 for each WARBAND and WF&amp;S label and -1 for the single M&amp;B label.
        ''' That gives three results callers can meet: 127, -1, and 0 for an unlisted label.
        ''' </summary>
        Public ReadOnly Property CentersRequiredAverageField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 127
                    Case "WARBAND:  Native 1.134"
                        Return 127
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 127
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 127
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 127
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 127
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 127
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 127
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 127
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 127
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 127
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 127
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 127
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 127
                    Case "WF&S:  Native 1.143  (default)"
                        Return 127
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 127
                    ' In the _TaxInefficiency tables, only this label gets -1. The reputation-lord
                    ' properties above return the same 22 and 12 for it as for every other label.
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Declared next to CentersRequiredGoodField and, like the average field, not used by its
        ''' property.
        ''' </summary>
        Public CentersRequiredGood As String
        ''' <summary>
        ''' Follows the average property's pattern with 113 in place of 127. Any listed WARBAND or
        ''' WF&amp;S label gives 113, the M&amp;B label gives -1, and an unlisted label gives 0.
        ''' </summary>
        Public ReadOnly Property CentersRequiredGoodField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 113
                    Case "WARBAND:  Native 1.134"
                        Return 113
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 113
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 113
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 113
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 113
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 113
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 113
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 113
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 113
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 113
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 113
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 113
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 113
                    Case "WF&S:  Native 1.143  (default)"
                        Return 113
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 113
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        Public CentersRequiredPoor As String
        ''' <summary>
        ''' Same shape with 141. For any WARBAND label, the three CentersRequired properties give
        ''' 113 for good, 127 for average and 141 for poor.
        ''' </summary>
        Public ReadOnly Property CentersRequiredPoorField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 141
                    Case "WARBAND:  Native 1.134"
                        Return 141
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 141
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 141
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 141
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 141
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 141
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 141
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 141
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 141
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 141
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 141
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 141
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 141
                    Case "WF&S:  Native 1.143  (default)"
                        Return 141
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 141
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' String field paired by name with MaxInefficiencyField; nothing in this code assigns or
        ''' reads it.
        ''' </summary>
        Public MaxInefficiency As String
        ''' <summary>
        ''' Unlike the other properties, this table varies between labels. Five positive values
        ''' occur across the WARBAND and WF&amp;S labels: 1237, 1241, 1330, 1336 and 1355. A new
        ''' label therefore needs its own value chosen, not one copied from the line above.
        ''' </summary>
        Public ReadOnly Property MaxInefficiencyField() As Integer
            Get
                ' Example: the first WARBAND label returns 1237, both labels containing Floris
                ' return 1355, and the M&B label returns -1, as it does in the other
                ' tax-inefficiency tables.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 1237
                    Case "WARBAND:  Native 1.134"
                        Return 1237
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1336
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1330
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 1330
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 1330
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1237
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1330
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1355
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1355
                    ' The labels containing Pendor split here: the first gives 1237, and each
                    ' later one gives 1241.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 1237
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 1241
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 1241
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 1241
                    Case "WF&S:  Native 1.143  (default)"
                        Return 1237
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 1237
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' String field named after PercentInefficiencyAverageField; the property does not touch
        ''' it.
        ''' </summary>
        Public PercentInefficiencyAverage As String
        ''' <summary>
        ''' Returns 131 for every WARBAND and WF&amp;S label, -1 for the M&amp;B label and 0 for
        ''' anything unlisted, matching the pattern of the CentersRequired tables.
        ''' </summary>
        Public ReadOnly Property PercentInefficiencyAverageField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 131
                    Case "WARBAND:  Native 1.134"
                        Return 131
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 131
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 131
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 131
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 131
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 131
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 131
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 131
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 131
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 131
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 131
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 131
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 131
                    Case "WF&S:  Native 1.143  (default)"
                        Return 131
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 131
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' PercentInefficiencyGood and PercentInefficiencyPoor are string fields with no integer
        ''' property beside them in this code. Nothing here assigns either one.
        ''' </summary>
        Public PercentInefficiencyGood As String

        Public PercentInefficiencyPoor As String

    End Structure


End Class
End Namespace
