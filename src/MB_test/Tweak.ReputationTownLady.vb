' Supplies, for each town reputation action, a fixed integer picked by the mod label currently
' held in frmMain.modType, and declares string slots for lady-related reputation actions. Each
' read-only property in _ReputationTown reads that shared label on every access, so its result
' follows whatever mod the form holds at that moment, not a value captured earlier. Every property
' lists the same thirteen labels and returns one number for all of them. A label outside the list
' reaches Case Else, which has no Return, so the getter yields Integer's default of 0.
' _ReputationLady only holds six public String fields and has no logic of its own.
Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _ReputationTown

        ''' <summary>
        ''' For "WARBAND:  Diplomacy 3.3.2" this getter returns 75, and it returns 75 for each of
        ''' the other twelve listed labels too, so among the known mods the result does not vary.
        ''' </summary>
        Public ReadOnly Property DeliverWineSuccessField() As Integer
            Get
                ' The label is compared against the whole case text, including the double spaces
                ' after the colon and before "(default)". A label that differs in spacing or
                ' wording matches no case and ends in Case Else.
                Select Case frmMain.modType
                    ' Supporting another mod means adding its label as a case here and in each of
                    ' the other nine properties of this structure. Any property that misses the
                    ' new label returns 0 for that mod while the rest return their numbers.
                    Case "WARBAND:  Native 1.143  (default)" : Return 75
                    Case "WARBAND:  Native 1.134" : Return 75
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 75
                    Case "WARBAND:  Brytenwalda 1.332" : Return 75
                    Case "WARBAND:  Custom Commander 1.326" : Return 75
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 75
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 75
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 75
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 75
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 75
                    Case "M&B:  Native 1.011  (default)" : Return 75
                    ' Falling into this branch leaves the getter without a Return, so Visual Basic
                    ' hands back 0. A caller cannot tell an unlisted mod from a real zero by the
                    ' value alone.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This getter uses the same thirteen labels as the property above. Each listed label
        ''' yields 31, and any other label yields 0 through Case Else.
        ''' </summary>
        Public ReadOnly Property NightBanditsSuccessField() As Integer
            Get
                ' frmMain.modType is read fresh here as well, so two reads of this property can
                ' differ if the form's label changes between them.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 31
                    Case "WARBAND:  Native 1.134" : Return 31
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 31
                    Case "WARBAND:  Brytenwalda 1.332" : Return 31
                    Case "WARBAND:  Custom Commander 1.326" : Return 31
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 31
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 31
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 31
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 31
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 31
                    Case "M&B:  Native 1.011  (default)" : Return 31
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This getter returns 42 for every listed label. For example, "WARBAND:  Floris Mod Pack
        ''' 2.40" gives 42, while a label missing the second space after the colon gives 0.
        ''' </summary>
        Public ReadOnly Property LootersSuccessField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 42
                    Case "WARBAND:  Native 1.134" : Return 42
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 42
                    Case "WARBAND:  Brytenwalda 1.332" : Return 42
                    Case "WARBAND:  Custom Commander 1.326" : Return 42
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 42
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 42
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 42
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 42
                    Case "M&B:  Native 1.011  (default)" : Return 42
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This getter returns 44 for each of the thirteen labels and 0 for any other.
        ''' </summary>
        Public ReadOnly Property TroublesomeBanditsSuccessField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 44
                    Case "WARBAND:  Native 1.134" : Return 44
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 44
                    Case "WARBAND:  Brytenwalda 1.332" : Return 44
                    Case "WARBAND:  Custom Commander 1.326" : Return 44
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 44
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 44
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 44
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 44
                    Case "M&B:  Native 1.011  (default)" : Return 44
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This getter returns 46 for each listed label. "M&amp;B:  Native 1.011  (default)" gives
        ''' the same 46 as the Warband and WF&amp;S entries, so no game family is treated
        ''' differently here.
        ''' </summary>
        Public ReadOnly Property MoveCattleSuccessField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 46
                    Case "WARBAND:  Native 1.134" : Return 46
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 46
                    Case "WARBAND:  Brytenwalda 1.332" : Return 46
                    Case "WARBAND:  Custom Commander 1.326" : Return 46
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 46
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 46
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 46
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 46
                    Case "M&B:  Native 1.011  (default)" : Return 46
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This getter returns 59 for each listed label and 0 otherwise. The numbers differ from
        ''' property to property but never from mod to mod within one property.
        ''' </summary>
        Public ReadOnly Property KidnappedGirlSuccessField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 59
                    Case "WARBAND:  Native 1.134" : Return 59
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 59
                    Case "WARBAND:  Brytenwalda 1.332" : Return 59
                    Case "WARBAND:  Custom Commander 1.326" : Return 59
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 59
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 59
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 59
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 59
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 59
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 59
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 59
                    Case "M&B:  Native 1.011  (default)" : Return 59
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This getter returns 77 for each of the thirteen labels. Like the others, it falls
        ''' through to 0 for an unmatched label.
        ''' </summary>
        Public ReadOnly Property EscortCaravanSuccessField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 77
                    Case "WARBAND:  Native 1.134" : Return 77
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 77
                    Case "WARBAND:  Brytenwalda 1.332" : Return 77
                    Case "WARBAND:  Custom Commander 1.326" : Return 77
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 77
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 77
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 77
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 77
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 77
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 77
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 77
                    Case "M&B:  Native 1.011  (default)" : Return 77
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This getter returns 16 for each listed label, the same number
        ''' BringPeaceDeclineMoneyField returns. The two are separate Select blocks, so editing one
        ''' leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property BuyDrinksField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This getter returns 22 for every listed label and 0 for any label outside the list.
        ''' </summary>
        Public ReadOnly Property BringPeaceAcceptMoneyField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 22
                    Case "WARBAND:  Native 1.134" : Return 22
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 22
                    Case "WARBAND:  Brytenwalda 1.332" : Return 22
                    Case "WARBAND:  Custom Commander 1.326" : Return 22
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 22
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 22
                    Case "M&B:  Native 1.011  (default)" : Return 22
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This getter returns 16 for every listed label, matching BuyDrinksField case for case.
        ''' Any change meant for both properties has to be made in both blocks.
        ''' </summary>
        Public ReadOnly Property BringPeaceDeclineMoneyField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                    Case Else
                End Select
            End Get
        End Property

    End Structure

    Partial Public Structure _ReputationLady

        ''' <summary>
        ''' Unlike the town structure's Integer properties, these six members are plain String
        ''' fields that anyone can write. In a new instance each of them is Nothing until assigned.
        ''' Because _ReputationLady is a structure, assigning it to another variable copies all six
        ''' fields, so a change to the copy does not reach the original.
        ''' </summary>
        Public EscortLadySuccess As String

        Public RescueLordSuccess As String

        ''' <summary>
        ''' DuelAccept, DuelReject, DuelSuccess and DuelFailed are independent fields. Nothing in
        ''' this structure keeps them consistent with one another or checks that any of them is set.
        ''' </summary>
        Public DuelAccept As String

        Public DuelReject As String

        Public DuelSuccess As String

        Public DuelFailed As String

    End Structure

End Class
End Namespace
