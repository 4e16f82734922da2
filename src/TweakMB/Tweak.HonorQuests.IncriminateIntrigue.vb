' Maps the mod currently selected in frmMain.modType to a fixed integer for each of seven quest
' outcomes, one read-only property per outcome. Every getter reads frmMain.modType again each time
' it is called, so results follow the current selection without any caching or setup order, and no
' state is kept inside the structure. Each property is a Select Case over the same seventeen mod
' labels. A label that matches no Case makes the getter fall out of the Select with no Return, so
' Visual Basic yields the Integer default of 0.
Namespace TweakMB
Partial Public Class Tweak

#Region "Honor: Quests"

    Partial Public Structure _HonorQuests

        'Control variables
#Region "Control variables"

        ''' <summary>
        ''' Returns 30 for every one of the seventeen listed labels, so the value does not depend on
        ''' which of them is selected. The label still matters, because an unlisted one returns 0.
        ''' Example: "WARBAND:  Diplomacy 3.3.2" gives 30, while a label with a single space after
        ''' the colon matches nothing and gives 0.
        ''' </summary>
        Public ReadOnly Property IncriminateRefuseSacrifice1Field() As Integer 'CRIMINATE: [Refuse sacrifice - 1st level threat]
            Get
                ' Case matching compares the whole string, so the double space after the colon and
                ' the spacing inside "(default)" must match exactly. When adding a mod, the new
                ' label has to be added as a Case to every property here; otherwise each property
                ' missing it silently returns 0 for that mod.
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
                        ' Execution reaches End Select without a Return only when no label
                        ' matched. The Get then ends and the property returns 0 rather than
                        ' raising an error, so callers cannot tell an unknown mod from a real 0.
                        Return 30
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same label set and fallback as the first-level property, but every listed label gives
        ''' 35, which is 5 more than the first-level value. An unlisted label still gives 0 here,
        ''' not 35.
        ''' </summary>
        Public ReadOnly Property IncriminateRefuseSacrifice2Field() As Integer 'CRIMINATE: [Refuse sacrifice - 2nd level threat]
            Get
                ' Reads the same shared selection as the other properties. If frmMain.modType
                ' changes between two reads, one caller could get values for two different mods.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 35
                    Case "WARBAND:  Native 1.134"
                        Return 35
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 35
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 35
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 35
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 35
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 35
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 35
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 35
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 35
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 35
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 35
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 35
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 35
                    Case "WF&S:  Native 1.143  (default)"
                        Return 35
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 35
                    Case "M&B:  Native 1.011  (default)"
                        Return 35
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed label returns 16, and any other label returns 0 through the fall-through
        ''' after End Select.
        ''' </summary>
        Public ReadOnly Property IncriminateRejectField() As Integer 'CRIMINATE: [Reject]
            Get
                ' The list of labels here must be kept identical to the other properties. A label
                ' present in one property but missing in another gives 0 for only that property.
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
        ''' Every listed label returns 44, and an unlisted label returns 0. Like the three
        ''' properties above it, this value is the same across all listed mods, including the
        ''' "M&amp;B" entry.
        ''' </summary>
        Public ReadOnly Property IncriminateSuccessField() As Integer 'CRIMINATE: [Success]
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 44
                    Case "WARBAND:  Native 1.134"
                        Return 44
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 44
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 44
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 44
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 44
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 44
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 44
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 44
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 44
                    Case "WF&S:  Native 1.143  (default)"
                        Return 44
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 44
                    Case "M&B:  Native 1.011  (default)"
                        Return 44
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every "WARBAND" and "WF&amp;S" label returns 11, but "M&amp;B:  Native 1.011  (default)"
        ''' returns 0. The M&amp;B result is therefore indistinguishable from the fall-through
        ''' result for an unknown label.
        ''' </summary>
        Public ReadOnly Property IntrigueAcceptBlameField() As Integer 'INTRIGUE: [Accept the blame]
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 11
                    Case "WARBAND:  Native 1.134"
                        Return 11
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 11
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 11
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 11
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 11
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 11
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 11
                    Case "WF&S:  Native 1.143  (default)"
                        Return 11
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 11
                    ' An explicit 0, the same value an unmatched label produces. Removing this
                    ' Case would not change what the property returns for this label.
                    Case "M&B:  Native 1.011  (default)"
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every "WARBAND" and "WF&amp;S" label returns 46, and "M&amp;B:  Native 1.011  (default)"
        ''' returns 0. An unlisted label also returns 0.
        ''' </summary>
        Public ReadOnly Property IntrigueDeflectBlameField() As Integer 'INTRIGUE: [Deflect the blame]
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 46
                    Case "WARBAND:  Native 1.134"
                        Return 46
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 46
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 46
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 46
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 46
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 46
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 46
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 46
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 46
                    Case "WF&S:  Native 1.143  (default)"
                        Return 46
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 46
                    ' As in the previous property, the explicit 0 for the M&B label equals the
                    ' fall-through default, so the two cases cannot be told apart by value.
                    Case "M&B:  Native 1.011  (default)"
                        Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The only property here whose result differs among the listed "WARBAND" mods. For
        ''' example, "WARBAND:  1257 AD 0.95pre10" gives 642 and the three Brytenwalda labels give
        ''' 671. Every other "WARBAND" or "WF&amp;S" label gives 657, the M&amp;B label gives 0, and
        ''' an unlisted label also gives 0.
        ''' </summary>
        Public ReadOnly Property JoinFactionField() As Integer 'JOIN FACTION
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 657
                    Case "WARBAND:  Native 1.134"
                        Return 657
                    ' 642 is 15 less than the 657 used by the Native labels, the only label in
                    ' this list with that value.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 642
                    ' The Brytenwalda labels 1.332, 1.335 and 1.36 all share 671, which is 14 more
                    ' than 657. A new Brytenwalda label would fall through to 0 unless it is added
                    ' alongside these.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 671
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 671
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 671
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 657
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 657
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 657
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 657
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 657
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 657
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 657
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 657
                    Case "WF&S:  Native 1.143  (default)"
                        Return 657
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 657
                    ' Returns 0 for the M&B label, matching what every other property except the
                    ' first four returns for it.
                    Case "M&B:  Native 1.011  (default)"
                        Return 0
                End Select
            End Get
        End Property

#End Region

    End Structure

#End Region

End Class
End Namespace
