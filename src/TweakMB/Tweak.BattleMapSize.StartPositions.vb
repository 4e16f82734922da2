' Supplies fixed integer battle-map settings chosen by which mod is currently selected in the main
' form. Each of the seven read-only properties in this partial structure reads the shared
' frmMain.modType text on every access and maps it to a constant through a Select Case over the
' same seventeen labels. Nothing is cached, so a property's value follows modType as soon as it
' changes. Six of the properties return one number for every listed label; only
' SteppeForestStartPos differs between mods. A modType text that matches no label drops out of the
' Select Case with no Return, so the getter yields Integer's default of 0.
Namespace TweakMB
Partial Public Class Tweak
#Region "Structures"

    Partial Public Structure _BattleMapSize
        ''' <summary>
        ''' Returns 11 for all seventeen labels. For example, a modType equal to the sixteenth label
        ''' also gives 11, while an empty or unlisted modType gives 0, because the getter ends
        ''' without a Return. Callers that need a usable value should therefore treat 0 as "mod not
        ''' recognised".
        ''' </summary>
        Public ReadOnly Property SnowForestField As Integer
            Get
                ' The match is on the whole label text, including the two spaces after each colon
                ' and the two spaces before "(default)". A label built with single spaces would
                ' miss every case and produce 0. When a mod is added, its label must be added to
                ' this property and to each of the other six, or those properties will return 0
                ' for it.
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
                    ' This is the last label. Past End Select, the getter reaches End Get with no
                    ' value set and so returns 0. The same fall-through applies to every property
                    ' below.
                    Case "M&B:  Native 1.011  (default)" : Return 11
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Holds the same table as SnowForestField, giving 11 for every label. Because the two are
        ''' separate Select blocks, changing the value for one mod here leaves SnowForestField
        ''' untouched, and the reverse is also true.
        ''' </summary>
        Public ReadOnly Property DesertForestField As Integer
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
        End Property

        ''' <summary>
        ''' Returns 21 for every label and 0 for an unmatched modType. The values here and in the
        ''' three start-position properties that follow are identical. They differ from
        ''' SteppeForestStartPos, which drops to 13 for most mods.
        ''' </summary>
        Public ReadOnly Property SteppeStartPos As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 21
                    Case "WARBAND:  Native 1.134" : Return 21
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case "WARBAND:  Brytenwalda 1.335" : Return 21
                    Case "WARBAND:  Brytenwalda 1.36" : Return 21
                    Case "WARBAND:  Custom Commander 1.326" : Return 21
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 21
                    Case "WF&S:  Native 1.143  (default)" : Return 21
                    Case "WF&S:  Native 1.138 - 1.139" : Return 21
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 21 for each listed label, the same as SteppeStartPos. Only the property name
        ''' tells a caller which terrain the value is for.
        ''' </summary>
        Public ReadOnly Property PlainStartPos As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 21
                    Case "WARBAND:  Native 1.134" : Return 21
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case "WARBAND:  Brytenwalda 1.335" : Return 21
                    Case "WARBAND:  Brytenwalda 1.36" : Return 21
                    Case "WARBAND:  Custom Commander 1.326" : Return 21
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 21
                    Case "WF&S:  Native 1.143  (default)" : Return 21
                    Case "WF&S:  Native 1.138 - 1.139" : Return 21
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 21 for every label. An edit for one mod here does not change the other start
        ''' positions for that mod.
        ''' </summary>
        Public ReadOnly Property SnowStartPos As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 21
                    Case "WARBAND:  Native 1.134" : Return 21
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case "WARBAND:  Brytenwalda 1.335" : Return 21
                    Case "WARBAND:  Brytenwalda 1.36" : Return 21
                    Case "WARBAND:  Custom Commander 1.326" : Return 21
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 21
                    Case "WF&S:  Native 1.143  (default)" : Return 21
                    Case "WF&S:  Native 1.138 - 1.139" : Return 21
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 21 for every label and 0 when modType matches none. The only per-mod difference
        ''' among the start positions lies in the next property.
        ''' </summary>
        Public ReadOnly Property DesertStartPos As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 21
                    Case "WARBAND:  Native 1.134" : Return 21
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case "WARBAND:  Brytenwalda 1.335" : Return 21
                    Case "WARBAND:  Brytenwalda 1.36" : Return 21
                    Case "WARBAND:  Custom Commander 1.326" : Return 21
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 21
                    Case "WF&S:  Native 1.143  (default)" : Return 21
                    Case "WF&S:  Native 1.138 - 1.139" : Return 21
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is the one property whose result depends on the mod. It returns 13 for most labels
        ''' and 21 for the four entries starting at the third label. Worked through: the first label
        ''' gives 13, the third gives 21, the seventh gives 13, and an unknown label gives 0.
        ''' </summary>
        Public ReadOnly Property SteppeForestStartPos As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 13
                    Case "WARBAND:  Native 1.134" : Return 13
                    ' This entry and the three after it return 21, the same as the plain start
                    ' positions in the properties above. Every other label in this property
                    ' returns 13.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case "WARBAND:  Brytenwalda 1.335" : Return 21
                    Case "WARBAND:  Brytenwalda 1.36" : Return 21
                    ' From this entry to the end, the value goes back to 13. That includes the two
                    ' labels beginning "WF&S" and the one beginning "M&B", so only the four
                    ' entries just above differ.
                    Case "WARBAND:  Custom Commander 1.326" : Return 13
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 13
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 13
                    Case "WF&S:  Native 1.143  (default)" : Return 13
                    Case "WF&S:  Native 1.138 - 1.139" : Return 13
                    Case "M&B:  Native 1.011  (default)" : Return 13
                End Select
            End Get
        End Property

    End Structure

#End Region

End Class
End Namespace
