' Supplies seven read-only Integer skill values on the _Skills structure. Each one is chosen by
' matching frmMain.modType against the same fixed list of seventeen mod labels. Every listed label
' returns 5 in every property, so the choice of mod currently makes no difference among the known
' labels. Changing one skill for one mod means editing the single Return under that label in that
' property. A label that matches no Case leaves the Select, and the Get ends without a Return, so
' the property yields Integer's default of 0. The structure holds no state, and modType is read
' afresh on every access, so no call order is required.
Option Explicit On
Option Strict Off

Namespace TweakMB
Partial Public Class EFC

    Partial Public Structure _Skills

#Region "General Exploits and Pathfinding, Tracking, Scouting"

        ''' <summary>
        ''' Gives the pathfinding value for the selected mod. Example: with modType equal to
        ''' "WARBAND:  Brytenwalda 1.36", the sixth Case matches and 5 is returned. With "WARBAND:
        ''' Brytenwalda 1.36", which has one space after the colon, nothing matches and the caller
        ''' gets 0.
        ''' </summary>
        Public ReadOnly Property skl_pathfinding() As Integer
            Get
                ' Option Compare is not set in this file, so the project setting governs these
                ' string matches. Under the default Binary compare, letter case, the two spaces
                ' after each colon and the version text must all match a label exactly.
                Select Case frmMain.modType
                    ' Cases are tested top to bottom and the first match wins. No label appears
                    ' twice within a property, so reordering the Cases does not change any result.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    ' Each mod version is its own Case even where the values agree. A version
                    ' missing from the list returns 0, even if another version of the same mod is
                    ' listed.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    ' This label names a version range as one literal string. It matches only that
                    ' exact text, not either version number on its own.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5
                    ' This label shares the "Native 1.143  (default)" text with the first Case but
                    ' has a different prefix. Under an exact match the two are separate cases and
                    ' never hit each other.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5
                    ' This is the last Case and there is no Case Else. Any modType outside these
                    ' seventeen strings, including Nothing, falls through to the 0 default.
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Gives the spotting value. It uses the same seventeen labels in the same order as
        ''' pathfinding, each returning 5. A label added to pathfinding but not here makes this
        ''' property return 0 for that mod.
        ''' </summary>
        Public ReadOnly Property skl_spotting() As Integer
            Get
                ' modType is read at the moment of access and nothing is cached. If
                ' frmMain.modType changes between two reads of this property, the second read
                ' reflects the new label.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Gives the inventory management value. It uses the same label list and returns 5 for each
        ''' entry, with 0 for anything else.
        ''' </summary>
        Public ReadOnly Property skl_inventory_management() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Gives the wound treatment value. It has the same seventeen Cases, each returning 5.
        ''' Changing the value for one mod here leaves the other six skills untouched for that mod,
        ''' since no property refers to another.
        ''' </summary>
        Public ReadOnly Property skl_wound_treatment() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Gives the surgery value. Its labels and results match every other property in this
        ''' region, so a modType that resolves to 5 for surgery also resolves to 5 for the other
        ''' six.
        ''' </summary>
        Public ReadOnly Property skl_surgery() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Gives the first aid value. It returns 5 for each of the seventeen labels. As in the
        ''' other properties, an unmatched label leaves the Get without a Return and yields 0.
        ''' </summary>
        Public ReadOnly Property skl_first_aid() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Gives the engineer value, the last of the seven properties. It uses the same list and
        ''' the same 5, so all seven properties agree for every listed mod.
        ''' </summary>
        Public ReadOnly Property skl_engineer() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5
                    ' Only this label begins with "M&B:". Like the WARBAND and WF&S entries, it
                    ' must match exactly, including the two spaces before "(default)".
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select

            End Get
        End Property

#End Region

    End Structure

End Class
End Namespace
