' Supplies per-mod integer constants for two nested structures of the Tweak class. One structure
' groups six tax-inefficiency values; the other groups battle-map-size values and eight string
' fields. Every property is a read-only getter that reads frmMain.modType on each call and picks
' its number with a Select Case over the same thirteen mod strings, so nothing is cached and the
' result follows whichever mod is selected at the moment of the read. A mod string that matches no
' case makes the getter finish without a Return, which in Visual Basic yields the Integer default
' of 0. Callers therefore need modType set before reading, and they can tell apart a listed value,
' -1 for the M&B entry in the tax group, and 0 for an unknown mod.
Namespace MB_test
Partial Public Class Tweak

#Region " Enums "


    '================ War and Slavery =================='
    Partial Public Structure _TaxInefficiency

        ''' <summary>
        ''' Returns 127 for every Warband and WF&amp;S entry, which places it between
        ''' CentersRequiredGoodField (113) and CentersRequiredPoorField (141), 14 away from each.
        ''' </summary>
        Public ReadOnly Property CentersRequiredAverageField As Integer
            Get
                ' Cases compare whole strings, so the two spaces after each colon and the trailing
                ' "(default)" are part of the key; a label that differs only in spacing falls
                ' through and reads 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 127
                    Case "WARBAND:  Native 1.134" : Return 127
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 127
                    Case "WARBAND:  Brytenwalda 1.332" : Return 127
                    Case "WARBAND:  Custom Commander 1.326" : Return 127
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 127
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 127
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 127
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 127
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 127
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 127
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 127
                    ' The M&B entry returns -1 here, which keeps it distinct from both a real
                    ' value and the 0 that an unmatched string gives.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Uses the same mod list as the average property; all twelve Warband and WF&amp;S entries
        ''' share 113, the lowest of the three centers values.
        ''' </summary>
        Public ReadOnly Property CentersRequiredGoodField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 113
                    Case "WARBAND:  Native 1.134" : Return 113
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 113
                    Case "WARBAND:  Brytenwalda 1.332" : Return 113
                    Case "WARBAND:  Custom Commander 1.326" : Return 113
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 113
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 113
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 113
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 113
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 113
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 113
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 113
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 141 for every Warband and WF&amp;S entry, the highest of the three centers
        ''' values, and -1 for the M&amp;B entry.
        ''' </summary>
        Public ReadOnly Property CentersRequiredPoorField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 141
                    Case "WARBAND:  Native 1.134" : Return 141
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 141
                    Case "WARBAND:  Brytenwalda 1.332" : Return 141
                    Case "WARBAND:  Custom Commander 1.326" : Return 141
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 141
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 141
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 141
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 141
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 141
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 141
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 141
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other tax-inefficiency properties, this one varies by mod: several entries
        ''' return 1237, but some mods carry their own number.
        ''' </summary>
        Public ReadOnly Property MaxInefficiencyField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1237
                    Case "WARBAND:  Native 1.134" : Return 1237
                    ' Worked example: with modType set to "WARBAND:  1257 AD 0.95pre10" the getter
                    ' returns 1336, while both Floris entries return 1355 and Brytenwalda and
                    ' Diplomacy return 1330.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1336
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1330
                    Case "WARBAND:  Custom Commander 1.326" : Return 1237
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1330
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1355
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1355
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1237
                    ' Pendor splits by version: 3.204 keeps 1237, while 3.205 and 3.3 - 3.301 both
                    ' return 1241.
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1241
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1241
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 1237
                    ' Again returns -1 for the M&B entry; as in every getter, an unlisted mod
                    ' gives 0.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 131 for every Warband and WF&amp;S entry, which is 14 above
        ''' PercentInefficiencyGoodField (117) and 14 below PercentInefficiencyPoorField (145), the
        ''' same spacing as the centers trio.
        ''' </summary>
        Public ReadOnly Property PercentInefficiencyAverageField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 131
                    Case "WARBAND:  Native 1.134" : Return 131
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 131
                    Case "WARBAND:  Brytenwalda 1.332" : Return 131
                    Case "WARBAND:  Custom Commander 1.326" : Return 131
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 131
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 131
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 131
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 131
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 131
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 131
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 131
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Lowest of the percent trio: returns 117 for all twelve Warband and WF&amp;S entries and
        ''' -1 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property PercentInefficiencyGoodField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 117
                    Case "WARBAND:  Native 1.134" : Return 117
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 117
                    Case "WARBAND:  Brytenwalda 1.332" : Return 117
                    Case "WARBAND:  Custom Commander 1.326" : Return 117
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 117
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 117
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 117
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 117
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 117
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 117
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 117
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Highest of the percent trio: returns 145 for all twelve Warband and WF&amp;S entries and
        ''' -1 for the M&amp;B entry.
        ''' </summary>
        Public ReadOnly Property PercentInefficiencyPoorField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 145
                    Case "WARBAND:  Native 1.134" : Return 145
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 145
                    Case "WARBAND:  Brytenwalda 1.332" : Return 145
                    Case "WARBAND:  Custom Commander 1.326" : Return 145
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 145
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 145
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 145
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 145
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 145
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 145
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 145
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

    End Structure


    '================ The Kings' Wars =================='
    Partial Public Structure _BattleMapSize

#Region " Battle Layouts "

        ''' <summary>
        ''' Unlike the tax-inefficiency group, the battle-map properties return 11 for the M&amp;B
        ''' entry as well, so none of them returns -1. The only way to get something other than 11
        ''' is an unmatched mod string, which yields 0.
        ''' </summary>
        Public ReadOnly Property SteppeField As Integer
            Get
                ' Every case returns 11, yet the full list is still required. Dropping a case
                ' would not change the listed mods' meaning, but that mod would then fall through
                ' and read 0.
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
                    ' The M&B case is listed explicitly; without it, that mod would fall through
                    ' and read 0 instead of 11.
                    Case "M&B:  Native 1.011  (default)" : Return 11
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses the same lookup as SteppeField and returns 11 for every listed mod, so a caller can
        ''' compare against 0 to detect an unrecognised modType.
        ''' </summary>
        Public ReadOnly Property PlainField As Integer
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
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Third of the map-size lookups; its getter reads only frmMain.modType, so the result does
        ''' not depend on the string fields below or on any other instance state.
        ''' </summary>
        Public ReadOnly Property SnowField As Integer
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
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Eight public, writable string fields, one for each terrain and forest variant. Because
        ''' _BattleMapSize is a structure, assigning it to another variable copies these fields
        ''' rather than sharing them, so a change made through a copy does not reach the original.
        ''' </summary>
        Public Steppe As String
        Public Plain As String
        Public Snow As String
        Public Desert As String
        Public SteppeForest As String
        Public PlainForest As String
        Public SnowForest As String
        Public DesertForest As String

#End Region

    End Structure

#End Region

End Class
End Namespace
