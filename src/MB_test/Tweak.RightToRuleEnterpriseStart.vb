' Maps the currently selected mod type to fixed integer field values, with one read-only property
' per game setting, grouped into three nested structures of Tweak. Each getter reads
' frmMain.modType on every call and compares it against exact mod-name strings in a Select Case,
' so nothing is cached and the answer follows any change to that selection. None of the getters
' reads or writes the String fields declared beside them, so the properties depend only on
' frmMain.modType. Within each property, nearly every Warband-family entry shares one number, with
' a few per-mod exceptions and a separate value for the M&B 1.011 entry. A mod type that matches
' no Case leaves the getter without reaching a Return, so it yields 0, the default for Integer.
Imports System.ComponentModel
Imports System.Reflection.BindingFlags
Namespace MB_test
    Partial Public Class Tweak

#Region "Reputation & Troop Lords"
        Partial Public Structure _ReputationLord
            ''' <summary>
            ''' Yields 12 for every listed mod type, including the M&amp;B 1.011 entry, so the only
            ''' way to get a different result is an unlisted mod type, which yields 0.
            ''' </summary>
            Public ReadOnly Property CaptureLordFreeField() As Integer
                Get
                    ' Case labels are compared as whole strings, so spacing and punctuation must
                    ' match exactly, including the double space after the colon and before
                    ' "(default)"; a label that differs by one character falls through to Case
                    ' Else.
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)"
                            Return 12
                        Case "WARBAND:  Native 1.134"
                            Return 12

                        ' The blank line above does not end the list; this Case belongs to the
                        ' same Select as the two Native entries.
                        Case "WARBAND:  1257 AD 0.95pre10"
                            Return 12
                        Case "WARBAND:  Brytenwalda 1.332"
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
                        Case "WF&S:  Native 1.138 - 1.139  (default)"
                            Return 12
                        Case "M&B:  Native 1.011  (default)"
                            Return 12
                        ' Exit Select leaves the block without a Return, so the getter ends and
                        ' returns 0 rather than raising an error for an unknown mod type.
                        Case Else
                            Exit Select
                    End Select
                End Get
            End Property
        End Structure
#End Region

#Region "M&B War & Make Peace"
        ''' <summary>
        ''' Unlike the other two structures, this one is not declared Partial; all of its members
        ''' are declared here.
        ''' </summary>
        Public Structure _RightToRule
            ''' <summary>
            ''' Inside a Structure, Dim fields are Public; each String here shares its name with an
            ''' offset property below, but the getters never read these fields.
            ''' </summary>
            Dim CompanionReturnsSpreadWord, CompanionReturnsWithLetter, MakePeace As String
            Dim RecruitLord, ResolveDisputeAborted, GetMarried As String
#Region "Field offsets"
            ''' <summary>
            ''' Returns 41 for every Warband, 1257 AD, Brytenwalda, Custom Commander, Diplomacy,
            ''' Floris, Pendor and WF&amp;S entry, and -1 for M&amp;B 1.011.
            ''' </summary>
            Public ReadOnly Property CompanionReturnsSpreadWordField() As Integer
                Get
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)"
                            Return 41
                        Case "WARBAND:  Native 1.134"
                            Return 41
                        Case "WARBAND:  1257 AD 0.95pre10"
                            Return 41
                        Case "WARBAND:  Brytenwalda 1.332"
                            Return 41
                        Case "WARBAND:  Custom Commander 1.326"
                            Return 41
                        Case "WARBAND:  Diplomacy 3.3.2"
                            Return 41
                        Case "WARBAND:  Floris Mod Pack 2.30"
                            Return 41
                        Case "WARBAND:  Floris Mod Pack 2.40"
                            Return 41
                        Case "WARBAND:  Prophesy of Pendor 3.204"
                            Return 41
                        Case "WARBAND:  Prophesy of Pendor 3.205"
                            Return 41
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                            Return 41
                        Case "WF&S:  Native 1.138 - 1.139  (default)"
                            Return 41
                        ' The M&B 1.011 entry returns -1, which is distinct from the 0 an
                        ' unrecognised mod type gets, so a caller can tell this listed entry apart
                        ' from an unmatched string.
                        Case "M&B:  Native 1.011  (default)" '.1.011
                            Return -1
                        ' Same fall-through as the other getters: no Return runs, so the property
                        ' evaluates to 0.
                        Case Else
                            Exit Select
                    End Select
                End Get
            End Property

            ''' <summary>
            ''' Returns 70 for every Warband-family and WF&amp;S entry and -1 for M&amp;B 1.011;
            ''' there are no per-mod exceptions in this table.
            ''' </summary>
            Public ReadOnly Property CompanionReturnsWithLetterField() As Integer
                Get
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)"
                            Return 70
                        Case "WARBAND:  Native 1.134"
                            Return 70
                        Case "WARBAND:  1257 AD 0.95pre10"
                            Return 70
                        Case "WARBAND:  Brytenwalda 1.332"
                            Return 70
                        Case "WARBAND:  Custom Commander 1.326"
                            Return 70
                        Case "WARBAND:  Diplomacy 3.3.2"
                            Return 70
                        Case "WARBAND:  Floris Mod Pack 2.30"
                            Return 70
                        Case "WARBAND:  Floris Mod Pack 2.40"
                            Return 70
                        Case "WARBAND:  Prophesy of Pendor 3.204"
                            Return 70
                        Case "WARBAND:  Prophesy of Pendor 3.205"
                            Return 70
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                            Return 70
                        Case "WF&S:  Native 1.138 - 1.139  (default)"
                            Return 70
                        Case "M&B:  Native 1.011  (default)" '.1.011
                            Return -1
                        Case Else
                            Exit Select
                    End Select
                End Get
            End Property

            ''' <summary>
            ''' Returns 170 for all Warband-family and WF&amp;S entries and -1 for M&amp;B 1.011,
            ''' following the same pattern as the two properties above.
            ''' </summary>
            Public ReadOnly Property MakePeaceField() As Integer
                Get
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)"
                            Return 170
                        Case "WARBAND:  Native 1.134"
                            Return 170
                        Case "WARBAND:  1257 AD 0.95pre10"
                            Return 170
                        Case "WARBAND:  Brytenwalda 1.332"
                            Return 170
                        Case "WARBAND:  Custom Commander 1.326"
                            Return 170
                        Case "WARBAND:  Diplomacy 3.3.2"
                            Return 170
                        Case "WARBAND:  Floris Mod Pack 2.30"
                            Return 170
                        Case "WARBAND:  Floris Mod Pack 2.40"
                            Return 170
                        Case "WARBAND:  Prophesy of Pendor 3.204"
                            Return 170
                        Case "WARBAND:  Prophesy of Pendor 3.205"
                            Return 170
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                            Return 170
                        Case "WF&S:  Native 1.138 - 1.139  (default)"
                            Return 170
                        Case "M&B:  Native 1.011  (default)" '1.011
                            Return -1
                        Case Else
                            Exit Select
                    End Select
                End Get
            End Property

            ''' <summary>
            ''' This is the first table with per-mod differences: the three Prophesy of Pendor
            ''' entries return 150, while the other Warband-family and WF&amp;S entries return 146.
            ''' </summary>
            Public ReadOnly Property RecruitLordField() As Integer
                Get
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)"
                            Return 146
                        Case "WARBAND:  Native 1.134"
                            Return 146
                        Case "WARBAND:  1257 AD 0.95pre10"
                            Return 146
                        Case "WARBAND:  Brytenwalda 1.332"
                            Return 146
                        Case "WARBAND:  Custom Commander 1.326"
                            Return 146
                        Case "WARBAND:  Diplomacy 3.3.2"
                            Return 146
                        Case "WARBAND:  Floris Mod Pack 2.30"
                            Return 146
                        Case "WARBAND:  Floris Mod Pack 2.40"
                            Return 146
                        ' For example, when modType is "WARBAND:  Prophesy of Pendor 3.204", this
                        ' branch makes RecruitLordField 150, four more than the 146 that Native
                        ' 1.143 gets.
                        Case "WARBAND:  Prophesy of Pendor 3.204"
                            Return 150
                        Case "WARBAND:  Prophesy of Pendor 3.205"
                            Return 150
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                            Return 150
                        Case "WF&S:  Native 1.138 - 1.139  (default)"
                            Return 146
                        Case "M&B:  Native 1.011  (default)" '1.011
                            Return -1
                        Case Else
                            Exit Select
                    End Select
                End Get
            End Property

            ''' <summary>
            ''' This table has the most variation: 700 for most entries, 685 for 1257 AD, 714 for
            ''' Brytenwalda, and 0 for M&amp;B 1.011.
            ''' </summary>
            Public ReadOnly Property ResolveDisputeAbortedField() As Integer
                Get
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)"
                            Return 700
                        Case "WARBAND:  Native 1.134"
                            Return 700
                        ' 1257 AD is 15 below the common 700, while Brytenwalda two Cases down is
                        ' 14 above it, so these two entries cannot be folded into the shared
                        ' value.
                        Case "WARBAND:  1257 AD 0.95pre10"
                            Return 685
                        Case "WARBAND:  Brytenwalda 1.332"
                            Return 714
                        Case "WARBAND:  Custom Commander 1.326"
                            Return 700
                        Case "WARBAND:  Diplomacy 3.3.2"
                            Return 700
                        Case "WARBAND:  Floris Mod Pack 2.30"
                            Return 700
                        Case "WARBAND:  Floris Mod Pack 2.40"
                            Return 700
                        Case "WARBAND:  Prophesy of Pendor 3.204"
                            Return 700
                        Case "WARBAND:  Prophesy of Pendor 3.205"
                            Return 700
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                            Return 700
                        Case "WF&S:  Native 1.138 - 1.139  (default)"
                            Return 700
                        ' Here M&B 1.011 returns 0 rather than the -1 the earlier getters use,
                        ' which is the same value an unmatched mod type produces, so a caller
                        ' cannot tell the two cases apart from the result.
                        Case "M&B:  Native 1.011  (default)" '1.011
                            Return 0
                        Case Else
                            Exit Select
                    End Select
                End Get
            End Property

            ''' <summary>
            ''' Returns 199 for every Warband-family and WF&amp;S entry.
            ''' </summary>
            Public ReadOnly Property GetMarriedField() As Integer
                Get
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)"
                            Return 199
                        Case "WARBAND:  Native 1.134"
                            Return 199
                        Case "WARBAND:  1257 AD 0.95pre10"
                            Return 199
                        Case "WARBAND:  Brytenwalda 1.332"
                            Return 199
                        Case "WARBAND:  Custom Commander 1.326"
                            Return 199
                        Case "WARBAND:  Diplomacy 3.3.2"
                            Return 199
                        Case "WARBAND:  Floris Mod Pack 2.30"
                            Return 199
                        Case "WARBAND:  Floris Mod Pack 2.40"
                            Return 199
                        Case "WARBAND:  Prophesy of Pendor 3.204"
                            Return 199
                        Case "WARBAND:  Prophesy of Pendor 3.205"
                            Return 199
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                            Return 199
                        Case "WF&S:  Native 1.138 - 1.139  (default)"
                            Return 199
                        ' As in ResolveDisputeAbortedField, the M&B 1.011 entry yields 0, the same
                        ' value as the fall-through case.
                        Case "M&B:  Native 1.011  (default)" '1.011
                            Return 0
                        Case Else
                            Exit Select
                    End Select
                End Get
            End Property
#End Region
        End Structure
#End Region

#Region "M&B Base Enterprise Start"
        Partial Public Structure _EnterpriseStart
            ''' <summary>
            ''' These are Public String fields named after the three relationship properties and the
            ''' time setting; no getter in this structure reads them, and TimeToStart has no
            ''' matching offset property here.
            ''' </summary>
            Dim RelationshipFaction, RelationshipLord, RelationshipTown As String
            Dim TimeToStart As String
#Region "Field offsets"
            ''' <summary>
            ''' Returns 8 for all Warband-family and WF&amp;S entries and -1 for M&amp;B 1.011;
            ''' there is no Case Else, but an unmatched mod type still ends the getter without a
            ''' Return and so yields 0.
            ''' </summary>
            Public ReadOnly Property RelationshipFactionField() As Integer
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
                        Case "WF&S:  Native 1.138 - 1.139  (default)"
                            Return 8
                        ' -1 marks the M&B 1.011 entry here, as in the _RightToRule getters that
                        ' return -1.
                        Case "M&B:  Native 1.011  (default)" '1.011
                            Return -1
                    End Select
                End Get
            End Property

            ''' <summary>
            ''' Returns 27 for every Warband-family and WF&amp;S entry and -1 for M&amp;B 1.011;
            ''' like the property above, it has no Case Else.
            ''' </summary>
            Public ReadOnly Property RelationshipLordField() As Integer
                Get
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)"
                            Return 27
                        Case "WARBAND:  Native 1.134"
                            Return 27
                        Case "WARBAND:  1257 AD 0.95pre10"
                            Return 27
                        Case "WARBAND:  Brytenwalda 1.332"
                            Return 27
                        Case "WARBAND:  Custom Commander 1.326"
                            Return 27
                        Case "WARBAND:  Diplomacy 3.3.2"
                            Return 27
                        Case "WARBAND:  Floris Mod Pack 2.30"
                            Return 27
                        Case "WARBAND:  Floris Mod Pack 2.40"
                            Return 27
                        Case "WARBAND:  Prophesy of Pendor 3.204"
                            Return 27
                        Case "WARBAND:  Prophesy of Pendor 3.205"
                            Return 27
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                            Return 27
                        Case "WF&S:  Native 1.138 - 1.139  (default)"
                            Return 27
                        Case "M&B:  Native 1.011  (default)" '1.011
                            Return -1
                    End Select
                End Get
            End Property

            ''' <summary>
            ''' Returns 9 for all Warband-family and WF&amp;S entries, which is one more than
            ''' RelationshipFactionField's 8, and -1 for M&amp;B 1.011; any other mod type yields 0.
            ''' </summary>
            Public ReadOnly Property RelationshipTownField() As Integer
                Get
                    Select Case frmMain.modType
                        Case "WARBAND:  Native 1.143  (default)"
                            Return 9
                        Case "WARBAND:  Native 1.134"
                            Return 9
                        Case "WARBAND:  1257 AD 0.95pre10"
                            Return 9
                        Case "WARBAND:  Brytenwalda 1.332"
                            Return 9
                        Case "WARBAND:  Custom Commander 1.326"
                            Return 9
                        Case "WARBAND:  Diplomacy 3.3.2"
                            Return 9
                        Case "WARBAND:  Floris Mod Pack 2.30"
                            Return 9
                        Case "WARBAND:  Floris Mod Pack 2.40"
                            Return 9
                        Case "WARBAND:  Prophesy of Pendor 3.204"
                            Return 9
                        Case "WARBAND:  Prophesy of Pendor 3.205"
                            Return 9
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                            Return 9
                        Case "WF&S:  Native 1.138 - 1.139  (default)"
                            Return 9
                        ' This final Case mirrors the other two relationship getters: only the
                        ' exact "M&B:  Native 1.011  (default)" string reaches -1.
                        Case "M&B:  Native 1.011  (default)" '1.011
                            Return -1
                    End Select
                End Get
            End Property
#End Region
        End Structure
#End Region

    End Class
End Namespace
