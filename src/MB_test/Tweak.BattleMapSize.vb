' Supplies fixed per-mod integer values for battle map sizing, grouped by terrain, as read-only
' properties of a nested structure inside the partial Tweak class. Each getter reads
' frmMain.modType again on every call and compares it against the same list of thirteen mod
' labels. The result therefore follows whichever label is set at the moment of reading, not the
' one set when the structure was created. The structure holds no state of its own, so any
' instance, including a default one, returns identical values.
Option Strict On
Option Explicit On

Namespace MB_test
Partial Public Class Tweak

#Region "Declarations"

    Partial Public Structure _BattleMapSize

#Region "Fields"
        ''' <summary>
        ''' Returns 11 for every listed label. The five properties in this region carry the same
        ''' table, so changing one mod's value here does not change it in DesertField's siblings;
        ''' each property has to be edited on its own.
        ''' </summary>
        Public ReadOnly Property DesertField() As Integer
            Get
                ' Matching uses the whole label text, including the double space after the colon
                ' and the two spaces before "(default)". A label written with single spaces, or
                ' any other spelling, finds no case.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11
                    ' This branch has no Return, so for an unlisted label the getter falls through
                    ' to End Get. VB then returns Integer's default, 0, which the caller receives
                    ' as an ordinary value rather than an error.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same thirteen labels and same result as DesertField. For example, with modType set to
        ''' "WARBAND:  Diplomacy 3.3.2" this returns 11, and with an unlisted label it returns 0.
        ''' </summary>
        Public ReadOnly Property SteppeForestField() As Integer
            Get
                ' Read on every access, so switching the selected mod between two reads can change
                ' the result of the second read.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11
                    ' Empty, as in every property here, so an unlisted label yields 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Identical table to DesertField: 11 for each listed label, 0 otherwise.
        ''' </summary>
        Public ReadOnly Property PlainForestField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Identical table to DesertField: 11 for each listed label, 0 otherwise.
        ''' </summary>
        Public ReadOnly Property SnowForestField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Identical table to DesertField: 11 for each listed label, 0 otherwise.
        ''' </summary>
        Public ReadOnly Property DesertForestField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11
                    ' Falls through to the Integer default of 0, like the other getters.
                    Case Else
                End Select
            End Get
        End Property

#End Region

#Region "Properties"

        ''' <summary>
        ''' Returns 21 for every listed label. SteppeStartPos, PlainStartPos, SnowStartPos and
        ''' DesertStartPos share this table. SteppeForestStartPos is the only property whose values
        ''' depend on which listed mod is selected.
        ''' </summary>
        Public ReadOnly Property SteppeStartPos() As Integer
            Get
                ' Same exact-text comparison as the Field properties. A label must appear in this
                ' list to get 21; otherwise the result is 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 21
                    Case "WARBAND:  Native 1.134" : Return 21
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case "WARBAND:  Custom Commander 1.326" : Return 21
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 21
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 21
                    Case "M&B:  Native 1.011  (default)" : Return 21
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same table as SteppeStartPos: 21 for each listed label, 0 for any other.
        ''' </summary>
        Public ReadOnly Property PlainStartPos() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 21
                    Case "WARBAND:  Native 1.134" : Return 21
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case "WARBAND:  Custom Commander 1.326" : Return 21
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 21
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 21
                    Case "M&B:  Native 1.011  (default)" : Return 21
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same table as SteppeStartPos: 21 for each listed label, 0 for any other.
        ''' </summary>
        Public ReadOnly Property SnowStartPos() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 21
                    Case "WARBAND:  Native 1.134" : Return 21
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case "WARBAND:  Custom Commander 1.326" : Return 21
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 21
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 21
                    Case "M&B:  Native 1.011  (default)" : Return 21
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same table as SteppeStartPos: 21 for each listed label, 0 for any other.
        ''' </summary>
        Public ReadOnly Property DesertStartPos() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 21
                    Case "WARBAND:  Native 1.134" : Return 21
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case "WARBAND:  Custom Commander 1.326" : Return 21
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 21
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 21
                    Case "M&B:  Native 1.011  (default)" : Return 21
                    ' Unlisted labels reach here and the getter returns 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The only property in the structure whose result varies among the listed labels. Eleven
        ''' labels return 13 and two return 21, so callers cannot assume it matches the other start
        ''' positions.
        ''' </summary>
        Public ReadOnly Property SteppeForestStartPos() As Integer
            Get
                Select Case frmMain.modType
                    ' Both Native Warband labels return 13. For example, "WARBAND:  Native 1.143
                    ' (default)" gives 13 here, while SteppeStartPos gives 21 for the same label.
                    Case "WARBAND:  Native 1.143  (default)" : Return 13
                    Case "WARBAND:  Native 1.134" : Return 13
                    ' "WARBAND:  1257 AD 0.95pre10" and the Brytenwalda label on the next line
                    ' return 21, matching the other start positions. A maintainer adding a mod
                    ' must decide which of the two values it takes.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    ' From here through the M&B label every case returns 13. For example,
                    ' "WARBAND:  Prophesy of Pendor 3.205" gives 13 and "WF&S:  Native 1.138 -
                    ' 1.139  (default)" gives 13.
                    Case "WARBAND:  Custom Commander 1.326" : Return 13
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 13
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 13
                    Case "M&B:  Native 1.011  (default)" : Return 13
                    ' As in every other getter, an unlisted label runs no Return, so this property
                    ' yields 0. That result is distinct from both 13 and 21 and tells the caller
                    ' no case matched.
                    Case Else
                End Select
            End Get
        End Property

#End Region

    End Structure

#End Region

End Class
End Namespace
