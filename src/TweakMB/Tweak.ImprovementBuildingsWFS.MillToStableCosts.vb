' Maps the mod currently chosen in frmMain.modType to one integer for each of seven improvement
' buildings, from the mill to the stable. Each getter is its own Select Case over the same fixed
' list of mod labels, and no state is stored, so every read reflects modType at the moment of the
' call. Of the listed labels, only "WF&S:  Native 1.143  (default)" yields a value other than -1.
' A label outside the list matches no Case, so the getter ends without Return and yields Integer's
' default of 0 rather than -1. Supporting another mod means adding its label to all seven Select
' blocks.
Option Strict On
Option Explicit On

Imports System.Windows.Forms
Imports System.Math
Imports System.Drawing


Namespace TweakMB
Partial Public Class Tweak

#Region " Structures "

    Partial Structure _ImprovementBuildingsWFS
        ''' <summary>
        ''' Read-only with no backing field, so the value can't be overwritten and depends only on
        ''' the label. Trace: with modType = "WARBAND:  Native 1.134" the second Case returns -1;
        ''' with "WF&amp;S:  Native 1.143  (default)" the fourteen WARBAND Cases miss and 563 is
        ''' returned.
        ''' </summary>
        Public ReadOnly Property MillCostField() As Integer
            Get
                ' String Case labels are matched against the whole text, so the doubled spaces
                ' after the colon and before "(default)" are part of each label; a modType that
                ' differs only in spacing matches nothing and falls through to 0.
                Select Case frmMain.modType
                    ' All fourteen WARBAND labels return -1 here, and the same fourteen return -1
                    ' in every other property of this structure.
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1

                    ' The only non-negative result of this property. The other six properties
                    ' return their own numbers for this same label, rising in file order from 563
                    ' to 613.
                    Case "WF&S:  Native 1.143  (default)" : Return 563
                    ' The older WF&S label is listed apart and returns -1, so the non-negative
                    ' values apply only to the 1.143 label.
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1

                    ' Last Case, with no Case Else after it, so any label not listed here leaves
                    ' the getter without a Return and the result is 0.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same labels in the same order as MillCostField; only the WF&amp;S 1.143 label gives a
        ''' value, 568, which is 5 above the mill's.
        ''' </summary>
        Public ReadOnly Property StorehouseCostField() As Integer
            Get
                ' modType is read again on every call and nothing is cached, so after the selected
                ' mod changes, the next read already reflects it.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1

                    ' Returns 568; each of the first five properties steps up by 5 from the one
                    ' before.
                    Case "WF&S:  Native 1.143  (default)" : Return 568
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1

                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern, differing from the mill and storehouse properties only in the
        ''' number returned for WF&amp;S 1.143.
        ''' </summary>
        Public ReadOnly Property SchoolCostField() As Integer
            Get
                ' As in the other getters, a modType that matches no Case yields 0, so callers see
                ' three kinds of result: a positive number, -1, or 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1

                    ' Returns 573, 5 above the storehouse value.
                    Case "WF&S:  Native 1.143  (default)" : Return 573
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1

                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same label list again; the only change needed to add a mod here is one more Case line
        ''' with its number.
        ''' </summary>
        Public ReadOnly Property HiddenTreasuryCostField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1

                    ' Returns 578, 5 above the school value.
                    Case "WF&S:  Native 1.143  (default)" : Return 578
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1

                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Last of the five values spaced 5 apart; the barracks value that follows is 25 higher
        ''' instead.
        ''' </summary>
        Public ReadOnly Property CouncilHouseCostField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1

                    ' Returns 583.
                    Case "WF&S:  Native 1.143  (default)" : Return 583
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1

                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same shape as the other getters; only WF&amp;S 1.143 gives a value, 608.
        ''' </summary>
        Public ReadOnly Property BarracksCostField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1

                    ' Returns 608, 25 above the council house value, breaking the step of 5 used
                    ' by the earlier properties.
                    Case "WF&S:  Native 1.143  (default)" : Return 608
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1

                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Last property in the structure, built the same way as the six before it.
        ''' </summary>
        Public ReadOnly Property StableCostField() As Integer
            Get
                ' Matches against the same fixed list, so a label added to any one property but
                ' not this one would give 0 here.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1

                    ' Returns 613, 5 above the barracks value and the largest number this
                    ' structure returns.
                    Case "WF&S:  Native 1.143  (default)" : Return 613
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1

                    ' Final Case of the structure; as in every getter, there is no Case Else, so
                    ' an unlisted label yields 0.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

    End Structure

#End Region

End Class
End Namespace
