' Ten read-only Integer properties on the _Skills structure, each mapping the mod label currently
' held in frmMain.modType to a number. Every property runs the same Select Case over the same
' thirteen label strings, and each of those labels returns 3, so all ten give the same answer for
' any given label. The structure stores nothing: each Get reads frmMain.modType afresh, so the
' result follows whatever label is selected when it is read, and no call order is needed. A label
' outside the list reaches the empty Case Else, leaves the getter with no Return and yields the
' Integer default of 0.
Option Explicit On

Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _Skills

        ''' <summary>
        ''' The result depends only on frmMain.modType at the moment of the read, so any _Skills
        ''' value gives the same answer. For example, with modType set to the first listed label the
        ''' first Case matches and 3 is returned.
        ''' </summary>
        Public ReadOnly Property PowerStrikeBaseStatField() As Integer
            Get
                ' Labels are compared as whole strings, so they must match exactly, including the
                ' doubled spaces after the colon and before the parenthesis. A near miss, such as
                ' the first label written with single spaces, matches no Case and gives 0.
                Select Case frmMain.modType
                    ' Each label is a separate Case with its own Return even though all of them
                    ' return 3, so giving one label a different number means editing only that
                    ' Return.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    ' The full string is the key, including the part before the colon, so labels
                    ' with different prefixes never match one another.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    ' To support a new mod label, add a Case before Case Else in each of the ten
                    ' properties. Any property that lacks the new label returns 0 for it.
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' Unlisted labels end up here. The branch is empty, so control reaches End Get
                    ' without a Return and Visual Basic hands back 0, the Integer default, instead
                    ' of raising an error.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This uses the same lookup as the property above, with the same thirteen labels each
        ''' returning 3. It reads frmMain.modType on its own, so the two properties differ only if
        ''' their Case lists or Return values are edited apart.
        ''' </summary>
        Public ReadOnly Property PowerDrawBaseStatField() As Integer
            Get
                ' The label is read on every call, so a change made after an earlier read is seen
                ' on the next one.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' An unlisted label falls through to the Integer default of 0 here, as in the
                    ' other properties.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' All thirteen labels below give 3, so through this property a caller can tell only a
        ''' listed label (3) from an unlisted one (0), not one listed label from another.
        ''' </summary>
        Public ReadOnly Property IronfleshBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' This is the same empty fallback: with no Return reached, an unmatched label
                    ' yields 0.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The lookup matches the properties above: one exact string comparison per Case, with 3
        ''' for every listed label.
        ''' </summary>
        Public ReadOnly Property PathfindingBaseStatField() As Integer
            Get
                ' No value is cached; the switch is evaluated on each access.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' A label missing from this list reads as 0 here, even if other code treats it
                    ' as a known mod.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The mapping is the same as in the other properties. A listed label such as the last one
        ''' in the list returns 3, and any other label returns 0.
        ''' </summary>
        Public ReadOnly Property FirstAidBaseStatField() As Integer
            Get
                ' The match is on the exact current label, doubled spaces included.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' An unmatched label leaves the getter without a Return, so the result is 0.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The thirteen labels and the value 3 repeat here unchanged. Keeping the lists in step
        ''' across all ten properties keeps their results consistent.
        ''' </summary>
        Public ReadOnly Property LeadershipBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' This is the empty fallback, so an unlisted label gives the Integer default,
                    ' 0.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The result comes from frmMain.modType alone. Two reads return different values only if
        ''' the label changed between them.
        ''' </summary>
        Public ReadOnly Property HorseArcheryBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' An unmatched label reaches End Get without a Return, giving 0.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The table is the same: 3 for each listed label and 0 otherwise.
        ''' </summary>
        Public ReadOnly Property LootingBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' No Return is reached on this path, so the property yields 0.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This is the same exact-match switch on the current label. Every Case returns 3.
        ''' </summary>
        Public ReadOnly Property InventoryManagementBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' Unlisted labels fall through here and produce 0.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This is the last of the ten properties, with the same thirteen labels each mapped to 3.
        ''' A new label must be added here too, or this property alone returns 0 for it.
        ''' </summary>
        Public ReadOnly Property PersuasionBaseStatField() As Integer
            Get
                ' The current label is read again at this access, independently of the other
                ' properties.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 3
                    Case "WARBAND:  Native 1.134"
                        Return 3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 3
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 3
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 3
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 3
                    Case "M&B:  Native 1.011  (default)"
                        Return 3
                    ' As in every property above, an unmatched label reaches End Get with no
                    ' Return, so 0 is returned.
                    Case Else
                End Select
            End Get
        End Property
    End Structure


End Class
End Namespace
