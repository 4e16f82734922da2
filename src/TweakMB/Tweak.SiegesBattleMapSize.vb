' Supplies per-mod integer values for two groups of settings: a siege tower speed multiplier, and
' battle map sizes for several terrain types. Each read-only property looks at the mod name
' currently held in frmMain.modType and returns the number listed for that exact name. The
' properties keep no state of their own and can be read in any order. Their results change only
' when frmMain.modType changes. A name that no Case lists falls through the Select, and the
' Integer getter then returns its default value of 0.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _Sieges
        ''' <summary>
        ''' Returns the number listed for the active mod, chosen by the mod name string. Most listed
        ''' mods give 237. A name missing from the list gives 0, so a mod added elsewhere must also
        ''' be added here.
        ''' </summary>
        Public ReadOnly Property SiegeTowerSpeedMultiplierField() As Integer
            Get
                ' Each Case compares the whole string, so the label must match exactly, including
                ' the doubled space after the colon and the "(default)" suffix. A near miss
                ' returns 0 rather than failing.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 237
                    Case "WARBAND:  Native 1.134" : Return 237
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 237
                    Case "WARBAND:  Brytenwalda 1.332" : Return 237
                    ' This Brytenwalda version and 1.36 below return 241. The older Brytenwalda
                    ' 1.332 above stays at 237, so the value is set per version, not per mod
                    ' family.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 241
                    Case "WARBAND:  Brytenwalda 1.36" : Return 241
                    Case "WARBAND:  Custom Commander 1.326" : Return 237
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 237
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 237
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 237
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 237
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 237
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 237
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 237
                    ' The WF&S Native 1.143 entry returns 240, while the older WF&S 1.138 - 1.139
                    ' entry on the next line returns 237. Choosing the wrong WF&S label therefore
                    ' changes the result.
                    Case "WF&S:  Native 1.143  (default)" : Return 240
                    Case "WF&S:  Native 1.138 - 1.139" : Return 237
                    ' The M&B Native entry also returns 240. Together with the two Brytenwalda
                    ' entries and the WF&S 1.143 entry, it is one of only four labels that differ
                    ' from 237.
                    Case "M&B:  Native 1.011  (default)" : Return 240

                End Select
            End Get
        End Property '".SiegeTowerSpeedMultiplier"

    End Structure '_Sieges

    Partial Public Structure _BattleMapSize

        ''' <summary>
        ''' This String field is declared next to SteppeField, but that getter never reads it. The
        ''' getter takes its result only from frmMain.modType.
        ''' </summary>
        Dim Steppe As String
        ''' <summary>
        ''' Every listed mod returns 11 here. Only an unlisted name gives a different result, which
        ''' is 0.
        ''' </summary>
        Public ReadOnly Property SteppeField() As Integer
            Get
                ' The same seventeen labels appear in each getter of this structure. Adding a mod
                ' means adding a Case line to every property, or that property returns 0 for the
                ' new mod.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Brytenwalda 1.335" : Return 11
                    Case "WARBAND:  Brytenwalda 1.36" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 11
                    Case "WF&S:  Native 1.143  (default)" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11


                End Select
            End Get
        End Property '".Steppe"

        ''' <summary>
        ''' This String field is declared next to PlainField, but PlainField does not read it.
        ''' </summary>
        Dim Plain As String
        ''' <summary>
        ''' Returns 11 for every listed mod and 0 for any other name, the same as SteppeField.
        ''' </summary>
        Public ReadOnly Property PlainField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Brytenwalda 1.335" : Return 11
                    Case "WARBAND:  Brytenwalda 1.36" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 11
                    Case "WF&S:  Native 1.143  (default)" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11

                End Select
            End Get
        End Property '".Plain"

        ''' <summary>
        ''' This String field is declared next to SnowField, but SnowField does not read it.
        ''' </summary>
        Dim Snow As String
        ''' <summary>
        ''' Returns 11 for each listed mod and 0 when frmMain.modType holds a name not listed below.
        ''' </summary>
        Public ReadOnly Property SnowField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Brytenwalda 1.335" : Return 11
                    Case "WARBAND:  Brytenwalda 1.36" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 11
                    Case "WF&S:  Native 1.143  (default)" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11


                End Select
            End Get
        End Property '".Snow"

        ''' <summary>
        ''' This String field is declared next to DesertField, but DesertField does not read it.
        ''' </summary>
        Dim Desert As String
        ''' <summary>
        ''' Returns 11 for every listed mod, matching the other terrain getters in this structure,
        ''' and 0 for an unlisted name.
        ''' </summary>
        Public ReadOnly Property DesertField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Brytenwalda 1.335" : Return 11
                    Case "WARBAND:  Brytenwalda 1.36" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 11
                    Case "WF&S:  Native 1.143  (default)" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11


                End Select
            End Get
        End Property '".Desert"

        ''' <summary>
        ''' This String field is declared next to SteppeForestField, but SteppeForestField does not
        ''' read it.
        ''' </summary>
        Dim SteppeForest As String
        ''' <summary>
        ''' Returns 11 for each listed mod. For example, when modType is "WARBAND:  Diplomacy 3.3.2"
        ''' the result is 11, and for a name with a single space after the colon it is 0.
        ''' </summary>
        Public ReadOnly Property SteppeForestField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Brytenwalda 1.335" : Return 11
                    Case "WARBAND:  Brytenwalda 1.36" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 11
                    Case "WF&S:  Native 1.143  (default)" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11


                End Select
            End Get
        End Property '".SteppeForest"

        ''' <summary>
        ''' This String field is declared next to PlainForestField, but PlainForestField does not
        ''' read it.
        ''' </summary>
        Dim PlainForest As String
        ''' <summary>
        ''' Returns 11 for every listed mod and 0 otherwise, the same pattern as the other terrain
        ''' getters.
        ''' </summary>
        Public ReadOnly Property PlainForestField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 11
                    Case "WARBAND:  Native 1.134" : Return 11
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 11
                    Case "WARBAND:  Brytenwalda 1.335" : Return 11
                    Case "WARBAND:  Brytenwalda 1.36" : Return 11
                    Case "WARBAND:  Custom Commander 1.326" : Return 11
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 11
                    Case "WF&S:  Native 1.143  (default)" : Return 11
                    Case "WF&S:  Native 1.138 - 1.139" : Return 11
                    Case "M&B:  Native 1.011  (default)" : Return 11

                End Select
            End Get
        End Property '".PlainForest"

        ''' <summary>
        ''' This String field has no matching Integer property in this structure, so no mod-based
        ''' value is returned for it here.
        ''' </summary>
        Dim SnowForest As String

        ''' <summary>
        ''' Like SnowForest, this String field has no matching Integer property in this structure.
        ''' </summary>
        Dim DesertForest As String

    End Structure '_BattleMapSize

End Class 'Tweak
End Namespace
