' Maps the label held in frmMain.modType to a fixed integer for each of seven read-only item
' properties, with 0 as the fallback. No state is stored: every read fetches frmMain.modType
' again, tests it against the same seventeen label strings in turn, and returns on the first
' match. The three getters named for arrows give 27 for every listed label, and the four named for
' daggers give 23. Within a single property, therefore, every listed label produces the same
' answer. Because the label list is copied into each getter, supporting another label means adding
' the same line to all seven properties, or that property will return 0 for it.
Namespace TweakMB
Partial Public Class EFC
    Partial Public Structure _Item_Kinds

''' <summary>
''' Returns 27 when frmMain.modType equals any of the seventeen labels below, and 0 otherwise.
''' Nothing is cached, so a change of selection on frmMain shows up on the very next read, and
''' nothing needs to run before this getter is called.
''' </summary>
Public ReadOnly Property itm_barbed_arrows() As Integer
            Get
				Dim selectedMod As String
				' The label is copied into a local once, so all seventeen comparisons test the
				' same value. If modType is Nothing, the = operator treats it as an empty string,
				' so no check matches and the getter falls through to 0.
				selectedMod = frmMain.modType
				' Each test uses =, so the label must match character for character, including the
				' two spaces after the colon and the two before "(default)". Whether letter case
				' matters depends on the project's Option Compare setting. For example, "WARBAND:
				' Diplomacy 3.3.2" returns 27 at the eighth check, while "WARBAND: Diplomacy
				' 3.3.2" with a single space reaches the final Return 0.
				If selectedMod = "WARBAND:  Native 1.143  (default)" Then Return 27
				If selectedMod = "WARBAND:  Native 1.134" Then Return 27
				If selectedMod = "WARBAND:  1257 AD 0.95pre10" Then Return 27
				If selectedMod = "WARBAND:  Brytenwalda 1.332" Then Return 27
				If selectedMod = "WARBAND:  Brytenwalda 1.335" Then Return 27
				If selectedMod = "WARBAND:  Brytenwalda 1.36" Then Return 27
				If selectedMod = "WARBAND:  Custom Commander 1.326" Then Return 27
				If selectedMod = "WARBAND:  Diplomacy 3.3.2" Then Return 27
				If selectedMod = "WARBAND:  Floris Mod Pack 2.30" Then Return 27
				If selectedMod = "WARBAND:  Floris Mod Pack 2.40" Then Return 27
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.204" Then Return 27
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.205" Then Return 27
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 27
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.41" Then Return 27
				If selectedMod = "WF&S:  Native 1.143  (default)" Then Return 27
				If selectedMod = "WF&S:  Native 1.138 - 1.139" Then Return 27
				' Last listed label. All seventeen checks return the same value, so their order
				' only changes how many comparisons run before a match, never the result.
				If selectedMod = "M&B:  Native 1.011  (default)" Then Return 27
				' Fallback for any unlisted label, including an empty one. Callers receive 0
				' rather than an exception, so a mistyped or newly added label fails quietly.
				Return 0
            End Get
        End Property

''' <summary>
''' Same seventeen labels, same matching rules and same result as itm_barbed_arrows: 27 on any
''' match, 0 otherwise. Changing one of these getters does not change the others.
''' </summary>
Public ReadOnly Property itm_bodkin_arrows() As Integer
            Get
				Dim selectedMod As String
				selectedMod = frmMain.modType
				' A label that matches here returns immediately, so the remaining sixteen
				' comparisons are skipped.
				If selectedMod = "WARBAND:  Native 1.143  (default)" Then Return 27
				If selectedMod = "WARBAND:  Native 1.134" Then Return 27
				If selectedMod = "WARBAND:  1257 AD 0.95pre10" Then Return 27
				If selectedMod = "WARBAND:  Brytenwalda 1.332" Then Return 27
				If selectedMod = "WARBAND:  Brytenwalda 1.335" Then Return 27
				If selectedMod = "WARBAND:  Brytenwalda 1.36" Then Return 27
				If selectedMod = "WARBAND:  Custom Commander 1.326" Then Return 27
				If selectedMod = "WARBAND:  Diplomacy 3.3.2" Then Return 27
				If selectedMod = "WARBAND:  Floris Mod Pack 2.30" Then Return 27
				If selectedMod = "WARBAND:  Floris Mod Pack 2.40" Then Return 27
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.204" Then Return 27
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.205" Then Return 27
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 27
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.41" Then Return 27
				If selectedMod = "WF&S:  Native 1.143  (default)" Then Return 27
				If selectedMod = "WF&S:  Native 1.138 - 1.139" Then Return 27
				If selectedMod = "M&B:  Native 1.011  (default)" Then Return 27
				Return 0
            End Get
        End Property

''' <summary>
''' Returns 27 for every listed label, exactly as the other two arrow-named getters do, and 0 for
''' anything else.
''' </summary>
Public ReadOnly Property itm_practice_arrows_2() As Integer
            Get
				Dim selectedMod As String
				selectedMod = frmMain.modType
				If selectedMod = "WARBAND:  Native 1.143  (default)" Then Return 27
				If selectedMod = "WARBAND:  Native 1.134" Then Return 27
				If selectedMod = "WARBAND:  1257 AD 0.95pre10" Then Return 27
				If selectedMod = "WARBAND:  Brytenwalda 1.332" Then Return 27
				If selectedMod = "WARBAND:  Brytenwalda 1.335" Then Return 27
				If selectedMod = "WARBAND:  Brytenwalda 1.36" Then Return 27
				If selectedMod = "WARBAND:  Custom Commander 1.326" Then Return 27
				If selectedMod = "WARBAND:  Diplomacy 3.3.2" Then Return 27
				If selectedMod = "WARBAND:  Floris Mod Pack 2.30" Then Return 27
				If selectedMod = "WARBAND:  Floris Mod Pack 2.40" Then Return 27
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.204" Then Return 27
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.205" Then Return 27
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 27
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.41" Then Return 27
				If selectedMod = "WF&S:  Native 1.143  (default)" Then Return 27
				If selectedMod = "WF&S:  Native 1.138 - 1.139" Then Return 27
				If selectedMod = "M&B:  Native 1.011  (default)" Then Return 27
				' Reached only when none of the seventeen strings equals the current label
				' exactly.
				Return 0
            End Get
        End Property

''' <summary>
''' The dagger-named getters switch the matched value to 23; the label list, the comparison order
''' and the 0 fallback are unchanged from the arrow getters.
''' </summary>
Public ReadOnly Property itm_tutorial_throwing_daggers() As Integer
            Get
				Dim selectedMod As String
				selectedMod = frmMain.modType
				' For example, with modType set to "M&B:  Native 1.011  (default)", this first
				' check fails and the getter returns 23 at the seventeenth check.
				If selectedMod = "WARBAND:  Native 1.143  (default)" Then Return 23
				If selectedMod = "WARBAND:  Native 1.134" Then Return 23
				If selectedMod = "WARBAND:  1257 AD 0.95pre10" Then Return 23
				If selectedMod = "WARBAND:  Brytenwalda 1.332" Then Return 23
				If selectedMod = "WARBAND:  Brytenwalda 1.335" Then Return 23
				If selectedMod = "WARBAND:  Brytenwalda 1.36" Then Return 23
				If selectedMod = "WARBAND:  Custom Commander 1.326" Then Return 23
				If selectedMod = "WARBAND:  Diplomacy 3.3.2" Then Return 23
				If selectedMod = "WARBAND:  Floris Mod Pack 2.30" Then Return 23
				If selectedMod = "WARBAND:  Floris Mod Pack 2.40" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.204" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.205" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.41" Then Return 23
				If selectedMod = "WF&S:  Native 1.143  (default)" Then Return 23
				If selectedMod = "WF&S:  Native 1.138 - 1.139" Then Return 23
				If selectedMod = "M&B:  Native 1.011  (default)" Then Return 23
				Return 0
            End Get
        End Property

''' <summary>
''' Returns 23 for any listed label and 0 otherwise; it reads frmMain.modType on every call, just
''' like the other six properties.
''' </summary>
Public ReadOnly Property itm_practice_throwing_daggers() As Integer
            Get
				Dim selectedMod As String
				selectedMod = frmMain.modType
				If selectedMod = "WARBAND:  Native 1.143  (default)" Then Return 23
				If selectedMod = "WARBAND:  Native 1.134" Then Return 23
				If selectedMod = "WARBAND:  1257 AD 0.95pre10" Then Return 23
				If selectedMod = "WARBAND:  Brytenwalda 1.332" Then Return 23
				If selectedMod = "WARBAND:  Brytenwalda 1.335" Then Return 23
				If selectedMod = "WARBAND:  Brytenwalda 1.36" Then Return 23
				If selectedMod = "WARBAND:  Custom Commander 1.326" Then Return 23
				If selectedMod = "WARBAND:  Diplomacy 3.3.2" Then Return 23
				If selectedMod = "WARBAND:  Floris Mod Pack 2.30" Then Return 23
				If selectedMod = "WARBAND:  Floris Mod Pack 2.40" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.204" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.205" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.41" Then Return 23
				If selectedMod = "WF&S:  Native 1.143  (default)" Then Return 23
				If selectedMod = "WF&S:  Native 1.138 - 1.139" Then Return 23
				If selectedMod = "M&B:  Native 1.011  (default)" Then Return 23
				Return 0
            End Get
        End Property

''' <summary>
''' Despite the "_100_amount" suffix, this getter returns the same 23 as the other dagger-named
''' properties; no value of 100 appears anywhere in its code.
''' </summary>
Public ReadOnly Property itm_practice_throwing_daggers_100_amount() As Integer
            Get
				Dim selectedMod As String
				selectedMod = frmMain.modType
				If selectedMod = "WARBAND:  Native 1.143  (default)" Then Return 23
				If selectedMod = "WARBAND:  Native 1.134" Then Return 23
				If selectedMod = "WARBAND:  1257 AD 0.95pre10" Then Return 23
				If selectedMod = "WARBAND:  Brytenwalda 1.332" Then Return 23
				If selectedMod = "WARBAND:  Brytenwalda 1.335" Then Return 23
				If selectedMod = "WARBAND:  Brytenwalda 1.36" Then Return 23
				If selectedMod = "WARBAND:  Custom Commander 1.326" Then Return 23
				If selectedMod = "WARBAND:  Diplomacy 3.3.2" Then Return 23
				If selectedMod = "WARBAND:  Floris Mod Pack 2.30" Then Return 23
				If selectedMod = "WARBAND:  Floris Mod Pack 2.40" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.204" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.205" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.41" Then Return 23
				If selectedMod = "WF&S:  Native 1.143  (default)" Then Return 23
				If selectedMod = "WF&S:  Native 1.138 - 1.139" Then Return 23
				If selectedMod = "M&B:  Native 1.011  (default)" Then Return 23
				' Unlisted labels, including a listed name with a different version number, yield
				' 0 here.
				Return 0
            End Get
        End Property

''' <summary>
''' Last of the four dagger-named getters: 23 on a match, 0 otherwise, with the same seventeen
''' labels in the same order.
''' </summary>
Public ReadOnly Property itm_throwing_daggers() As Integer
            Get
				Dim selectedMod As String
				selectedMod = frmMain.modType
				If selectedMod = "WARBAND:  Native 1.143  (default)" Then Return 23
				If selectedMod = "WARBAND:  Native 1.134" Then Return 23
				If selectedMod = "WARBAND:  1257 AD 0.95pre10" Then Return 23
				If selectedMod = "WARBAND:  Brytenwalda 1.332" Then Return 23
				If selectedMod = "WARBAND:  Brytenwalda 1.335" Then Return 23
				If selectedMod = "WARBAND:  Brytenwalda 1.36" Then Return 23
				If selectedMod = "WARBAND:  Custom Commander 1.326" Then Return 23
				If selectedMod = "WARBAND:  Diplomacy 3.3.2" Then Return 23
				If selectedMod = "WARBAND:  Floris Mod Pack 2.30" Then Return 23
				If selectedMod = "WARBAND:  Floris Mod Pack 2.40" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.204" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.205" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 23
				If selectedMod = "WARBAND:  Prophesy of Pendor 3.41" Then Return 23
				If selectedMod = "WF&S:  Native 1.143  (default)" Then Return 23
				If selectedMod = "WF&S:  Native 1.138 - 1.139" Then Return 23
				If selectedMod = "M&B:  Native 1.011  (default)" Then Return 23
				' As in every getter here, a label with extra leading or trailing whitespace, or
				' one that is Nothing, ends up here and yields 0.
				Return 0
            End Get
        End Property


    End Structure

End Class
End Namespace
