Imports System.Math
Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _CompanionManagement
        ''' <summary>
        ''' Each property re-reads frmMain.modType on every call and caches nothing, so a change of
        ''' the selected edition takes effect on the next read. Every edition uses the same
        ''' position, 8, for this setting.
        ''' </summary>
        Public ReadOnly Property WeHangDesertersField() As Integer
            Get
                ' No Case sets this when modType matches no label, so an unknown or empty
                ' selection returns 0 rather than raising an error.
                Dim field As Integer
                ' Each label must match the selected edition text character for character,
                ' including the two spaces after the colon and before "(default)". Text that
                ' differs only in spacing matches no Case and falls through to 0.
                Select Case frmMain.modType
                    ' The same thirteen labels appear in the same order in all ten properties of
                    ' both structures, so adding an edition means adding a Case to each of them;
                    ' any property left without the new label returns 0 for that edition while the
                    ' others return real values.
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Cases are tested top to bottom and the first match wins; since all
                        ' thirteen labels differ, their order has no effect here, but a repeated
                        ' label would make its later Case unreachable.
                        field = 8
                    Case "WARBAND:  Native 1.134"
                        field = 8
                    Case "WARBAND:  1257 AD 0.95pre10"
                        field = 8
                    Case "WARBAND:  Brytenwalda 1.332"
                        field = 8
                    Case "WARBAND:  Custom Commander 1.326"
                        field = 8
                    Case "WARBAND:  Diplomacy 3.3.2"
                        field = 8
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        field = 8
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        field = 8
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        field = 8
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        field = 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        field = 8
                    ' The WF&S and M&B labels differ from the Warband ones in their prefix as well
                    ' as their version text, and each label is matched as a whole string.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        field = 8
                    Case "M&B:  Native 1.011  (default)"
                        field = 8
                End Select
                ' Every matched label gives 8 and no Case anywhere in this file assigns 0, so a
                ' returned 0 always means modType matched none of the labels.
                Return field
            End Get
        End Property
        ''' <summary>
        ''' The three Prophesy of Pendor editions use 81, which is 8 lower than the 89 used by every
        ''' other edition.
        ''' </summary>
        Public ReadOnly Property DisablePostBattleComplaintsField() As Integer
            Get
                Dim field As Integer
                ' Example: with modType "WARBAND:  Prophesy of Pendor 3.205" the Pendor Case sets
                ' 81; with "WARBAND:  Diplomacy 3.3.2" it sets 89; with an empty string nothing
                ' matches and 0 is returned.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        field = 89
                    Case "WARBAND:  Native 1.134"
                        field = 89
                    Case "WARBAND:  1257 AD 0.95pre10"
                        field = 89
                    Case "WARBAND:  Brytenwalda 1.332"
                        field = 89
                    Case "WARBAND:  Custom Commander 1.326"
                        field = 89
                    Case "WARBAND:  Diplomacy 3.3.2"
                        field = 89
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        field = 89
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        field = 89
                    ' Pendor is 8 below the rest here (81 against 89) but 8 above in the morality
                    ' and personality properties, so no single offset maps one group onto the
                    ' other.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        field = 81
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        field = 81
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        field = 81
                    ' WF&S and M&B agree with the Warband editions here at 89, unlike in the two
                    ' properties below, where they form a group of their own.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        field = 89
                    Case "M&B:  Native 1.011  (default)"
                        field = 89
                End Select
                ' Example: a label typed with one space after the colon, such as "WARBAND:
                ' Diplomacy 3.3.2", matches nothing and returns 0 instead of 89.
                Return field
            End Get
        End Property
        ''' <summary>
        ''' The values fall into three groups. The Warband editions other than Pendor use 91, Pendor
        ''' uses 99 (8 higher), and the WF&amp;S and M&amp;B editions use 34.
        ''' </summary>
        Public ReadOnly Property DisableMoralityComplaintsField() As Integer
            Get
                Dim field As Integer
                ' Example: "WF&S:  Native 1.138 - 1.139  (default)" sets 34 and "WARBAND:  Native
                ' 1.143  (default)" sets 91; both end in "(default)", so that suffix alone does
                ' not decide the group.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        field = 91
                    Case "WARBAND:  Native 1.134"
                        field = 91
                    Case "WARBAND:  1257 AD 0.95pre10"
                        field = 91
                    Case "WARBAND:  Brytenwalda 1.332"
                        field = 91
                    Case "WARBAND:  Custom Commander 1.326"
                        field = 91
                    Case "WARBAND:  Diplomacy 3.3.2"
                        field = 91
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        field = 91
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        field = 91
                    ' Pendor's 99 here and its 142 in the personality property are each 8 above
                    ' the other Warband editions' 91 and 134.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        field = 99
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        field = 99
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        field = 99
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        field = 34
                    Case "M&B:  Native 1.011  (default)"
                        field = 34
                End Select
                ' An unmatched label yields 0, which lies outside all three groups, 91, 99 and 34.
                Return field
            End Get
        End Property
        ''' <summary>
        ''' This uses the same three groups as DisableMoralityComplaintsField. Most Warband editions
        ''' use 134, Pendor uses 142 and WF&amp;S and M&amp;B use 68.
        ''' </summary>
        Public ReadOnly Property DisablePersonalityComplaintsField() As Integer
            Get
                Dim field As Integer
                ' The gap between the Warband group and the WF&S/M&B group is 66 here (134 against
                ' 68) and 57 in the morality property (91 against 34), so values in one property
                ' cannot be computed from the other.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        field = 134
                    Case "WARBAND:  Native 1.134"
                        field = 134
                    Case "WARBAND:  1257 AD 0.95pre10"
                        field = 134
                    Case "WARBAND:  Brytenwalda 1.332"
                        field = 134
                    Case "WARBAND:  Custom Commander 1.326"
                        field = 134
                    Case "WARBAND:  Diplomacy 3.3.2"
                        field = 134
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        field = 134
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        field = 134
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        field = 142
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        field = 142
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        field = 142
                    ' Across the three complaint properties WF&S and M&B always return the same
                    ' value as each other: 89, 34 and 68.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        field = 68
                    Case "M&B:  Native 1.011  (default)"
                        field = 68
                End Select
                Return field
            End Get
        End Property
        ''' <summary>
        ''' This value varies most between editions. It ranges from 135 for Native Warband,
        ''' Diplomacy and WF&amp;S up to 847 for M&amp;B 1.011, so a new edition's value cannot be
        ''' inferred from the others.
        ''' </summary>
        Public ReadOnly Property DisableCompanionInteractionField() As Integer
            Get
                Dim field As Integer
                ' Example: "WARBAND:  Floris Mod Pack 2.30" gives 287 and "WARBAND:  Floris Mod
                ' Pack 2.40" gives 347, a difference of 60 between two versions of the same pack.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        field = 135
                    Case "WARBAND:  Native 1.134"
                        field = 135
                    ' 1257 AD, Brytenwalda, Custom Commander and both Floris versions each have
                    ' their own value, even though they share every other companion position with
                    ' Native.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        field = 170
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Brytenwalda's 419 is the largest Warband value here, about three times
                        ' Native's 135.
                        field = 419
                    Case "WARBAND:  Custom Commander 1.326"
                        field = 283
                    Case "WARBAND:  Diplomacy 3.3.2"
                        field = 135
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        field = 287
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        field = 347
                    ' The three Pendor editions still agree with one another at 165, as they do in
                    ' every property of this structure.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        field = 165
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        field = 165
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        field = 165
                    ' WF&S shares 135 with Native Warband and Diplomacy here, while M&B, which
                    ' matches WF&S in every complaint property, differs sharply.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        field = 135
                    ' 847 is the largest value that any property in this file returns.
                    Case "M&B:  Native 1.011  (default)"
                        field = 847
                End Select
                ' For an unmatched label this returns 0, below the smallest real value here, 135.
                Return field
            End Get
        End Property
    End Structure

    ''' <summary>
    ''' As a value type, an instance is copied on assignment together with its five string fields.
    ''' The *Field properties do not read those fields and depend only on frmMain.modType.
    ''' </summary>
    Public Structure _ReputationVillage
        ''' <summary>
        ''' These plain public fields are separate from the positions returned below, and nothing in
        ''' this structure assigns them.
        ''' </summary>
        Public DeliverGrainAccept As String
        ''' <summary>
        ''' Each of the five strings has a property named after it with "Field" appended, but the
        ''' pairing is by name only; no code here links a string to its property.
        ''' </summary>
        Public DeliverGrainSuccess As String
        Public DeliverCattleAccept As String
        ''' <summary>
        ''' DeliverCattleSuccess is the only string whose matching property,
        ''' DeliverCattleSuccessField, gives different values between editions.
        ''' </summary>
        Public DeliverCattleSuccess As String
        Public TrainPeasantsAccept As String

        ''' <summary>
        ''' Every edition uses 16. DeliverCattleAcceptField and TrainPeasantsAcceptField return the
        ''' same 16, so the three accept positions coincide for every edition.
        ''' </summary>
        Public ReadOnly Property DeliverGrainAcceptField() As Integer
            Get
                Dim field As Integer
                ' Every one of the thirteen labels sets 16, so the result is either 16 for a known
                ' edition or 0 for an unknown one.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        field = 16
                    Case "WARBAND:  Native 1.134"
                        field = 16
                    Case "WARBAND:  1257 AD 0.95pre10"
                        field = 16
                    Case "WARBAND:  Brytenwalda 1.332"
                        field = 16
                    Case "WARBAND:  Custom Commander 1.326"
                        field = 16
                    Case "WARBAND:  Diplomacy 3.3.2"
                        field = 16
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        field = 16
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        field = 16
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        field = 16
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        field = 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        field = 16
                    ' WF&S sets 16 like the Warband editions, so for grain accept the label prefix
                    ' plays no part in the result.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        field = 16
                    Case "M&B:  Native 1.011  (default)"
                        field = 16
                End Select
                Return field
            End Get
        End Property
        ''' <summary>
        ''' Every edition uses 34, which places grain success after grain accept (16).
        ''' </summary>
        Public ReadOnly Property DeliverGrainSuccessField() As Integer
            Get
                Dim field As Integer
                ' Grain success exceeds grain accept by 18 (34 minus 16), while cattle success
                ' exceeds cattle accept by 24 (40 minus 16), or by 34 for M&B, so the gap is not
                ' shared between the two deliveries.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        field = 34
                    Case "WARBAND:  Native 1.134"
                        field = 34
                    Case "WARBAND:  1257 AD 0.95pre10"
                        field = 34
                    Case "WARBAND:  Brytenwalda 1.332"
                        field = 34
                    Case "WARBAND:  Custom Commander 1.326"
                        field = 34
                    Case "WARBAND:  Diplomacy 3.3.2"
                        field = 34
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        field = 34
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        field = 34
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        field = 34
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        field = 34
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        field = 34
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        field = 34
                    Case "M&B:  Native 1.011  (default)"
                        field = 34
                End Select
                ' Being 34 for every known edition, this matches M&B 1.011 to the rest, as the
                ' three accept values also do.
                Return field
            End Get
        End Property
        ''' <summary>
        ''' Every Case matches DeliverGrainAcceptField, so changing one edition's value in only one
        ''' of the two would make the grain and cattle accept values differ for that edition.
        ''' </summary>
        Public ReadOnly Property DeliverCattleAcceptField() As Integer
            Get
                Dim field As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        field = 16
                    Case "WARBAND:  Native 1.134"
                        field = 16
                    Case "WARBAND:  1257 AD 0.95pre10"
                        field = 16
                    Case "WARBAND:  Brytenwalda 1.332"
                        field = 16
                    Case "WARBAND:  Custom Commander 1.326"
                        field = 16
                    Case "WARBAND:  Diplomacy 3.3.2"
                        field = 16
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        field = 16
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        field = 16
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        field = 16
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        field = 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        field = 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        field = 16
                    Case "M&B:  Native 1.011  (default)"
                        field = 16
                End Select
                ' For M&B 1.011 this 16 sits 34 below the cattle success value of 50, the widest
                ' accept-to-success gap in this structure.
                Return field
            End Get
        End Property
        ''' <summary>
        ''' Every edition uses 40 except M&amp;B 1.011, which uses 50, so that edition needs its own
        ''' Case here.
        ''' </summary>
        Public ReadOnly Property DeliverCattleSuccessField() As Integer
            Get
                Dim field As Integer
                ' Example: "M&B:  Native 1.011  (default)" falls to the last Case and returns 50;
                ' any other known label returns 40 and an unknown one returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        field = 40
                    Case "WARBAND:  Native 1.134"
                        field = 40
                    Case "WARBAND:  1257 AD 0.95pre10"
                        field = 40
                    Case "WARBAND:  Brytenwalda 1.332"
                        field = 40
                    Case "WARBAND:  Custom Commander 1.326"
                        field = 40
                    Case "WARBAND:  Diplomacy 3.3.2"
                        field = 40
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        field = 40
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        field = 40
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        field = 40
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        field = 40
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        field = 40
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        field = 40
                    Case "M&B:  Native 1.011  (default)"
                        ' This is the only village position that differs between editions.
                        field = 50
                End Select
                Return field
            End Get
        End Property
        ''' <summary>
        ''' Returns 16 for every known edition, like the other two accept properties, so all three
        ''' give one value as long as their Cases stay equal.
        ''' </summary>
        Public ReadOnly Property TrainPeasantsAcceptField() As Integer
            Get
                Dim field As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        field = 16
                    Case "WARBAND:  Native 1.134"
                        field = 16
                    Case "WARBAND:  1257 AD 0.95pre10"
                        field = 16
                    Case "WARBAND:  Brytenwalda 1.332"
                        field = 16
                    Case "WARBAND:  Custom Commander 1.326"
                        field = 16
                    Case "WARBAND:  Diplomacy 3.3.2"
                        field = 16
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        field = 16
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        field = 16
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        field = 16
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        field = 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        field = 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        field = 16
                    Case "M&B:  Native 1.011  (default)"
                        field = 16
                End Select
                ' Zero here, as in every property, only ever comes from a modType that matched
                ' none of the thirteen labels.
                Return field
            End Get
        End Property
    End Structure

End Class
End Namespace
