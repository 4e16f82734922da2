' Maps the currently selected mod type to fixed integer values that the rest of EFC reads for
' faction and item-kind lookups. Each read-only property reads frmMain.modType at the moment it is
' called and compares it against the same list of seventeen mod-type strings. Nothing is cached,
' so changing the selection changes every later result without any reset or refresh call. The two
' partial structures keep no state that these getters read, so any instance, including a default
' one, answers the same way. Within each property every listed mod type maps to the same number: 5
' for the faction value and 27 for each item-kind value.
Imports System.Math

Namespace TweakMB
Partial Public Class EFC

#Region "MODULE_FACTIONS.VB"


    Partial Public Structure _Factions
        ''' <summary>
        ''' Returns 5 for all seventeen recognised mod-type strings. There is no Case Else, so an
        ''' unrecognised modType leaves the getter without a Return, and VB then yields the Integer
        ''' default of 0. A caller can't tell that 0 apart from a real value.
        ''' </summary>
        Public ReadOnly Property fac_deserters() As Integer
            Get
                ' Matching uses the whole display text of the selection, so a value must equal one
                ' of these literals character for character. That includes the two spaces after
                ' each colon and before "(default)". For example, the Native 1.143 label written
                ' with a single space after "WARBAND:" matches no Case, and the property returns
                ' 0.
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
                    ' A label that names a version range is still one literal string. The range
                    ' inside it is never parsed, so this Case is taken only when modType holds
                    ' exactly this text, not for a version number that falls between the two ends.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 5
                    Case "WF&S:  Native 1.143  (default)"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 5
                    ' Last recognised entry. A mod added to the selection list gets a value here
                    ' only after its exact label is added as a new Case. Without that Case it
                    ' falls through to 0.
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select
            End Get
        End Property
    End Structure


#End Region


#Region "MODULE_ITEMS.VB"


    Partial Public Structure _Item_Kinds
        Private filler As Boolean
        ' arrows
        Public ReadOnly Property itm_tutorial_arrows() As Integer
            Get
                ' Same lookup shape as fac_deserters, but every listed mod yields 27. This table
                ' and the tables in the five arrow properties below are identical, yet each is
                ' independent. Giving one mod a different value in one property means editing that
                ' property's Case alone, and the others stay at 27.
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
                        Return 27
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 27 for every recognised mod, exactly like itm_tutorial_arrows. The two values
        ''' coincide only because both tables hold the same literal, not because one property reads
        ''' the other.
        ''' </summary>
        Public ReadOnly Property itm_practice_arrows() As Integer
            Get
                ' Each read repeats the string comparisons from the first Case down. A mod listed
                ' near the end, or one not listed at all, is checked against every earlier label
                ' before the getter returns.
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
                        Return 27
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The number in this property's name plays no part in the result. For every listed mod it
        ''' returns the same 27 as itm_practice_arrows, and 0 for an unlisted one.
        ''' </summary>
        Public ReadOnly Property itm_practice_arrows_10_amount() As Integer
            Get
                ' The Case list must stay in step with the labels the main form can put into
                ' modType. A label that exists there but not here silently produces 0, not an
                ' error.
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
                        Return 27
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Like the 10 variant, this returns 27 for each listed mod, so the two amount variants
        ''' can't be told apart by their values.
        ''' </summary>
        Public ReadOnly Property itm_practice_arrows_100_amount() As Integer
            Get
                ' Reordering these Cases would not change any result, because every label is
                ' distinct and every branch returns the same 27.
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
                        Return 27
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 27 for all seventeen labels, matching the other arrow properties. An
        ''' unrecognised mod type again yields 0 through the missing Case Else.
        ''' </summary>
        Public ReadOnly Property itm_arrows_Arrows() As Integer
            Get
                ' The comparison runs against the current modType on every call. Reading this
                ' property before and after the user changes the selection can therefore give
                ' different answers from the same structure instance.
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
                        Return 27
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Last item-kind property in this structure. It follows the same table as the five above
        ''' and returns 27 for each listed mod type and 0 otherwise.
        ''' </summary>
        Public ReadOnly Property itm_khergit_arrows() As Integer
            Get
                ' These seventeen labels are the same ones used in every other property in this
                ' file. Adding or renaming a mod label means updating this list in all seven
                ' properties, or the untouched ones will return 0 for it.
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
                        Return 27
                End Select
            End Get
        End Property
    End Structure


#End Region


#Region "MODULE_SCRIPTS.VB"


#End Region


End Class
End Namespace
