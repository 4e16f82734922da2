' Maps the mod label chosen in the main form to fixed numbers and text for enterprise and start
' settings. Each property getter reads frmMain.modType when it is called and runs a Select Case
' over the known labels. It returns the constant for that label, so nothing is cached and a change
' to the selection shows on the next read. None of the properties use instance data, so every
' instance of either structure returns the same values. For the M&B label the Int32 properties
' return -1 and the text property returns an empty string, while the four string fields on the
' start structure hold whatever callers assign to them.
Option Explicit On
Option Strict On

Namespace TweakMB
Partial Public Class Tweak
    
    Partial Public Structure _EnterpriseDetails
        ''' <summary>
        ''' Returns the wool number for the current mod label. Native 1.143 gives 696 while most
        ''' other Warband and WF&amp;S labels share 671, so the value depends on the exact version
        ''' and not only on the game. A label not listed here reaches End Get with no Return, and
        ''' the getter then yields 0, the Int32 default, which differs from the -1 given for the
        ''' M&amp;B case.
        ''' </summary>
        Public ReadOnly Property WeaveryWoolOutputField() As Int32
            Get
                ' Labels are matched as whole strings, spacing included, so a label with one space
                ' instead of two after the colon matches no case and falls through to 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 696
                    Case "WARBAND:  Native 1.134"
                        Return 671
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 671
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Brytenwalda 1.332 sits at 726 while 1.335 and 1.36 both give 836, so the
                        ' Brytenwalda releases cannot share one entry.
                        Return 726
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 836
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 836
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 671
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 671
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 671
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 671
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 676
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 676
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 676
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 701
                    ' The WF&S labels give 671, the same as Warband Native 1.134, not the 696 of
                    ' Warband Native 1.143, even though their label text also says 1.143.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 671
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 671
                    Case "M&B:  Native 1.011  (default)"
                        'NOT PRESENT
                        Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Lists the same labels in the same order as the wool property, and each present value is
        ''' exactly 90 above its wool counterpart: 696 becomes 786, 671 becomes 761, 726 becomes
        ''' 816, 836 becomes 926, 676 becomes 766 and 701 becomes 791.
        ''' </summary>
        Public ReadOnly Property WeaveryLinenOutputField() As Int32
            Get
                ' As with the wool property, a label that matches no case returns 0 rather than
                ' -1.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 786
                    Case "WARBAND:  Native 1.134"
                        Return 761
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 761
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 816
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 926
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 926
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 761
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 761
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 761
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 761
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 766
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 766
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 766
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 791
                    Case "WF&S:  Native 1.143  (default)"
                        Return 761
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 761
                    Case "M&B:  Native 1.011  (default)"
                        'NOT PRESENT
                        Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Each listed Warband and WF&amp;S label returns 1 and the M&amp;B label returns -1, so a
        ''' positive, negative or zero result separates present, absent and unlisted labels.
        ''' </summary>
        Public ReadOnly Property SaveCompatStatementCountField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 1
                    Case "WARBAND:  Native 1.134"
                        Return 1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 1
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 1
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 1
                    Case "WF&S:  Native 1.143  (default)"
                        Return 1
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 1
                    Case "M&B:  Native 1.011  (default)"
                        'NOT PRESENT
                        Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns the text that goes with the count above. Every listed Warband and WF&amp;S label
        ''' gets the same string, including its trailing space, which is part of the returned value
        ''' and would be lost by trimming.
        ''' </summary>
        Public ReadOnly Property SaveCompatText() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  Native 1.134"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return "1 1 936748722493063217 "
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return "1 1 936748722493063217 "
                    Case "WF&S:  Native 1.143  (default)"
                        Return "1 1 936748722493063217 "
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return "1 1 936748722493063217 "
                    ' Unlike the Int32 properties this one has a Case Else, so an unknown label
                    ' and the M&B label both return an empty string and a caller cannot tell them
                    ' apart from this value alone.
                    Case "M&B:  Native 1.011  (default)"
                        'NOT PRESENT
                        Return ""
                    Case Else
                        Return ""
                End Select
            End Get
        End Property
    End Structure

    Partial Public Structure _EnterpriseStart
        ''' <summary>
        ''' Plain public text fields with no checks on assignment. Because _EnterpriseStart is a
        ''' structure, assigning it copies these fields, so a change made through a copy does not
        ''' reach the original.
        ''' </summary>
        Public RelationshipFaction As String
        Public RelationshipLord As String
        Public RelationshipTown As String
        ''' <summary>
        ''' Held as a string like the relationship fields; nothing in this structure converts or
        ''' validates it.
        ''' </summary>
        Public TimeToStart As String
        ''' <summary>
        ''' Returns 8 for every listed Warband and WF&amp;S label, -1 for M&amp;B and 0 for any
        ''' label not listed. It shares a name stem with the RelationshipFaction field, but the
        ''' getter never reads that field, so setting the field leaves this value unchanged.
        ''' </summary>
        Public ReadOnly Property RelationshipFactionField() As Int32
            Get
                ' The selection is read again on every get, so two reads can disagree if modType
                ' changes between them.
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
                        'NOT PRESENT
                        Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Same shape as the faction property, with 27 for every listed Warband and WF&amp;S label.
        ''' Since no present value differs between versions, only the M&amp;B case and the unlisted
        ''' fallback change the result.
        ''' </summary>
        Public ReadOnly Property RelationshipLordField() As Int32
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 27
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 27
                    Case "WF&S:  Native 1.143  (default)"
                        Return 27
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 27
                    Case "M&B:  Native 1.011  (default)"
                        'NOT PRESENT
                        Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 9 for each listed Warband and WF&amp;S label, -1 for M&amp;B and 0 otherwise.
        ''' Because 8, 27 and 9 do not vary across the listed versions, a newly added Warband label
        ''' still needs its own case in each of the three properties, or all three will read as 0
        ''' for it.
        ''' </summary>
        Public ReadOnly Property RelationshipTownField() As Int32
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
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 9
                    Case "WARBAND:  Brytenwalda 1.36"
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
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 9
                    Case "WF&S:  Native 1.143  (default)"
                        Return 9
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 9
                    Case "M&B:  Native 1.011  (default)"
                        'NOT PRESENT
                        Return -1
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
