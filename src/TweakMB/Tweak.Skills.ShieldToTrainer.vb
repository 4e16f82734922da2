' Each of seven skill entries, from shield through trainer, gets an integer looked up from the mod
' description currently held in frmMain.modType. Every property is a read-only Get that reads that
' shared string again on each access, so the answer follows whatever text modType holds at the
' moment of the call. All seven list the same seventeen mod strings and return 4 for each of them.
' A string that is not listed hits an empty Case Else and leaves the getter without a Return, so
' it yields the Integer default of 0. Supporting another mod therefore means adding its exact
' string to all seven properties.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _Skills

        ''' <summary>
        ''' Returns 4 when modType matches one of the listed strings and 0 otherwise. Callers cannot
        ''' tell an unlisted mod apart from a real value of 0, because both read as 0.
        ''' </summary>
        Public ReadOnly Property ShieldField() As Integer
            Get
                ' The comparison is against the full display text, so the double space after the
                ' colon and the trailing "  (default)" must match exactly. For example, "WF&S:
                ' Native 1.138 - 1.139" hits its case and gives 4, while the same text with a
                ' single space after the colon falls through to 0.
                Select Case frmMain.modType
                    ' Cases are tried from top to bottom and the first match returns at once.
                    ' Every branch returns 4, so the order of the cases does not change the result
                    ' here.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4
                    Case "WARBAND:  Native 1.134"
                        Return 4
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 4
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 4
                    Case "WF&S:  Native 1.143  (default)"
                        Return 4
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 4
                    Case "M&B:  Native 1.011  (default)"
                        Return 4
                    ' Nothing is returned in this branch, so control reaches End Get and Visual
                    ' Basic hands back the default Integer value, 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same seventeen strings and the same value 4 as ShieldField. If one mod's number is
        ''' edited here but not in the sibling properties, that mod's spotting value will diverge
        ''' from the other skills.
        ''' </summary>
        Public ReadOnly Property SpottingField() As Integer
            Get
                ' This is evaluated on every read, so changing modType between two reads changes
                ' the result without recreating the structure.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4
                    Case "WARBAND:  Native 1.134"
                        Return 4
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 4
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 4
                    Case "WF&S:  Native 1.143  (default)"
                        Return 4
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 4
                    Case "M&B:  Native 1.011  (default)"
                        Return 4
                    ' An unlisted or mistyped mod string lands here and the property yields 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Gives 4 for each listed mod and 0 for anything else. Keep its case list in step with the
        ''' other six properties so that a given mod resolves the same way across the set.
        ''' </summary>
        Public ReadOnly Property SurgeryField() As Integer
            Get
                ' The lookup key is the same shared modType text used by every property in this
                ' structure. Whatever sets that string decides the outcome of all seven at once.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4
                    Case "WARBAND:  Native 1.134"
                        Return 4
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 4
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 4
                    Case "WF&S:  Native 1.143  (default)"
                        Return 4
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 4
                    Case "M&B:  Native 1.011  (default)"
                        Return 4
                    ' Falling out of the Select without a Return gives 0 for the surgery entry.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Follows the same lookup as the properties above it: seventeen exact strings, each mapped
        ''' to 4, with 0 for anything unmatched.
        ''' </summary>
        Public ReadOnly Property TacticsField() As Integer
            Get
                ' A mod added to the list below but given a different number would change only
                ' tactics, since each property carries its own independent copy of the table.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4
                    Case "WARBAND:  Native 1.134"
                        Return 4
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 4
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 4
                    Case "WF&S:  Native 1.143  (default)"
                        Return 4
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 4
                    Case "M&B:  Native 1.011  (default)"
                        Return 4
                    ' An unmatched mod string reaches this empty branch and the getter yields 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 4 for every listed mod. A mod string not in the list, such as "WF&amp;S:  Native
        ''' 1.140", would produce 0.
        ''' </summary>
        Public ReadOnly Property TrackingField() As Integer
            Get
                ' The match is on the whole string, so a partial match such as a shorter version
                ' number never selects a case.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4
                    Case "WARBAND:  Native 1.134"
                        Return 4
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 4
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 4
                    Case "WF&S:  Native 1.143  (default)"
                        Return 4
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 4
                    Case "M&B:  Native 1.011  (default)"
                        Return 4
                    ' No value is set in this branch, so the tracking entry reads as the Integer
                    ' default 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Uses the same seventeen-entry table as the other properties, mapping each entry to 4 and
        ''' anything else to 0.
        ''' </summary>
        Public ReadOnly Property TradeField() As Integer
            Get
                ' The value is read fresh from frmMain.modType on each access, so no cached copy
                ' has to be refreshed when the selected mod changes.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4
                    Case "WARBAND:  Native 1.134"
                        Return 4
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 4
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 4
                    Case "WF&S:  Native 1.143  (default)"
                        Return 4
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 4
                    Case "M&B:  Native 1.011  (default)"
                        Return 4
                    ' An unlisted mod falls through here and the trade entry yields 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Last of the seven lookups, with the same strings and the same result of 4 for each
        ''' listed mod and 0 otherwise.
        ''' </summary>
        Public ReadOnly Property TrainerField() As Integer
            Get
                ' When adding or renaming a mod string, it must be changed here as well as in the
                ' six properties above. Otherwise trainer alone would return 0 for that mod.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 4
                    Case "WARBAND:  Native 1.134"
                        Return 4
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 4
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 4
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 4
                    Case "WF&S:  Native 1.143  (default)"
                        Return 4
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 4
                    Case "M&B:  Native 1.011  (default)"
                        Return 4
                    ' This branch is empty, so an unmatched modType makes the trainer entry 0,
                    ' consistent with the other properties.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace
