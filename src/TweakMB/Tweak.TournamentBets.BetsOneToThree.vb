' Maps the game or mod label held in frmMain.modType to fixed integers for a set of tournament bet
' entries, with one read-only property per entry. Each getter reads the label at the moment it is
' called and compares it against the same seventeen labels. Nothing is cached or stored in the
' structure, so every instance gives the same results, and a change of selection shows up on the
' next read. For each listed label a given property returns one constant, so the values differ
' between properties, not between mods. A label outside the list reaches End Get without a Return,
' and the getter yields 0, the Integer default.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _TournamentBets

#Region " Bet1 ( Minimum Needed)"
        ''' <summary>
        ''' Returns 16 for each of the seventeen labels below. It is 20 less than
        ''' Bet2MinimumNeededField's 36, the same gap as between Bet2FieldnameField's 21 and
        ''' Bet3FieldnameField's 41.
        ''' </summary>
        Public ReadOnly Property Bet1MinimumNeededField() As Integer
            Get
                ' The label is read fresh on every call, so callers get the value for whatever mod
                ' is selected right now. Each Case compares the whole string, so spacing must
                ' match exactly, including the two spaces after the colon and the two before
                ' "(default)"; a label differing only in spacing falls through to 0.
                Select Case frmMain.modType
                    ' For example, with modType set to "WARBAND:  Native 1.143  (default)", this
                    ' first Case matches and the getter returns 16 without testing the remaining
                    ' labels.
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 16
                    Case Is = "WARBAND:  Native 1.134"
                        Return 16
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 16
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 16
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 16
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 16
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 16
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 16
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 16
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 16
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 16
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 16
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 16
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 16
                    ' The two WF&S labels share the Warband values here; a separate number for
                    ' them would need its own Return in this property and in each sibling
                    ' property.
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 16
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 16
                    ' The single M&B label is the last one tested. Any label added for a new mod
                    ' must get a Case in every property of this structure, or that property
                    ' returns 0 for it while the others return real values.
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 16
                End Select

            End Get
        End Property
#End Region

#Region " Bet2 Displayname "
        ''' <summary>
        ''' Returns 21 for every listed label. This property sits under the region headed "Bet2
        ''' Displayname"; callers use this property name, not the region title.
        ''' </summary>
        Public ReadOnly Property Bet2FieldnameField() As Integer
            Get
                ' The label list and its order match Bet1MinimumNeededField exactly, so a label
                ' that resolves there also resolves here.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 21
                    Case Is = "WARBAND:  Native 1.134"
                        Return 21
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 21
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 21
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 21
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 21
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 21
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 21
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 21
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 21
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 21
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 21
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 21
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 21
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 21
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 21
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 21
                End Select

            End Get
        End Property
#End Region

#Region " Bet2 Amount "
        ''' <summary>
        ''' Returns 30 for every listed label, 9 more than Bet2FieldnameField's 21. Like its
        ''' siblings it keeps no state of its own and does not write back to the form.
        ''' </summary>
        Public ReadOnly Property Bet2AmountField() As Integer
            Get
                ' Same seventeen-way match on the current label; an unlisted label again gives 0
                ' rather than an error, so callers cannot tell "unknown mod" apart from a real 0
                ' by the result alone.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 30
                    Case Is = "WARBAND:  Native 1.134"
                        Return 30
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 30
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 30
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 30
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 30
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 30
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 30
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 30
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 30
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 30
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 30
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 30
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 30
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 30
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 30
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 30
                End Select

            End Get
        End Property
#End Region

#Region " Bet2 Display"
        ''' <summary>
        ''' Returns 31 for every listed label, one more than Bet2AmountField's 30; the two values
        ''' stay adjacent for every mod this property knows.
        ''' </summary>
        Public ReadOnly Property Bet2DisplayField() As Integer
            Get
                ' With modType set to "WARBAND:  Diplomacy 3.3.2", the eighth Case matches and 31
                ' is returned; for the same label Bet2AmountField returns 30 and
                ' Bet2MinimumNeededField returns 36.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 31
                    Case Is = "WARBAND:  Native 1.134"
                        Return 31
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 31
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 31
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 31
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 31
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 31
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 31
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 31
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 31
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 31
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 31
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 31
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 31
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 31
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 31
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 31
                End Select

            End Get
        End Property
#End Region

#Region " Bet2 Minimum Needed"
        ''' <summary>
        ''' Returns 36 for every listed label, 20 above Bet1MinimumNeededField's 16. Across the Bet2
        ''' properties the values run 21, 30, 31, 36, and this property is the largest of them.
        ''' </summary>
        Public ReadOnly Property Bet2MinimumNeededField() As Integer
            Get
                ' The match has no Case Else, so an empty or unrecognised label falls past every
                ' Case and the property returns 0 instead of 36.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 36
                    Case Is = "WARBAND:  Native 1.134"
                        Return 36
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 36
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 36
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 36
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 36
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 36
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 36
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 36
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 36
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 36
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 36
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 36
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 36
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 36
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 36
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 36
                End Select

            End Get
        End Property
#End Region

#Region " Bet3 Fieldname"
        ''' <summary>
        ''' Returns 41 for every listed label, 20 above Bet2FieldnameField's 21 and 5 above
        ''' Bet2MinimumNeededField's 36, keeping this set's values in increasing order from Bet1
        ''' through Bet3.
        ''' </summary>
        Public ReadOnly Property Bet3FieldnameField() As Integer
            Get
                ' The same seventeen labels are tested in the same order; only the returned
                ' constant differs from the properties above.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 41
                    Case Is = "WARBAND:  Native 1.134"
                        Return 41
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 41
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 41
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 41
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 41
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 41
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 41
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 41
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 41
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 41
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 41
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 41
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 41
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 41
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 41
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 41
                End Select

            End Get
        End Property
#End Region

#Region " Bet3 Amount"
        ''' <summary>
        ''' Returns 50 for every listed label, 9 more than Bet3FieldnameField's 41, the same gap as
        ''' Bet2AmountField's 30 over Bet2FieldnameField's 21. It is the largest value returned by
        ''' any property in this structure.
        ''' </summary>
        Public ReadOnly Property Bet3AmountField() As Integer
            Get
                ' With modType set to "WARBAND:  Prophesy of Pendor 3.41", the fourteenth Case
                ' matches and 50 is returned. With a label such as "WARBAND:  Native 1.143
                ' (default)", which has one space before the parenthesis, nothing matches and the
                ' getter returns 0.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 50
                    Case Is = "WARBAND:  Native 1.134"
                        Return 50
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 50
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 50
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 50
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 50
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 50
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 50
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 50
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 50
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 50
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 50
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 50
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 50
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 50
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 50
                    ' The last label in this property. Changing a constant for one mod means
                    ' editing its Return line in each property that must change, since no value is
                    ' shared between properties.
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 50
                End Select
            End Get
        End Property
#End Region

    End Structure
End Class

End Namespace
