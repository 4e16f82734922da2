' Returns per-mod integer constants for enemy-lord escape and capture checks and for bandit party
' sizes, keyed on the mod label held in frmMain.modType. Each read-only property reads that label
' on every access, runs it through a Select Case of seventeen exact labels and returns the integer
' listed for it. Nothing is cached, so a change to frmMain.modType changes every result at once.
' Beside these properties, the bandit structure carries public String fields for the minimum and
' maximum size of each bandit group, per-group party counts and a spawn time. A newly supported
' mod label must be added to every Select Case here, because an unlisted label makes the property
' return 0.
Imports System.Runtime.CompilerServices

Namespace TweakMB
Partial Public Class Tweak

#Region "Structures"
'They store module data.

    'Party Templates
#Region "ACTIVE"


    Partial Structure _EnemyLordEscapeCaptureRates
        ''' <summary>
        ''' Returns 1 for all seventeen listed mod labels, so this value does not vary between the
        ''' supported mods.
        ''' </summary>
        Public Overloads ReadOnly Property CheckIntervalField As Integer
            Get
                ' The label must equal one of the Case strings as written, including the doubled
                ' spaces after the colon. There is no Case Else, so any other label, or a Nothing
                ' label, leaves the Get without a Return and Visual Basic yields the Integer
                ' default of 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1
                    Case "WARBAND:  Native 1.134" : Return 1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1
                    Case "WARBAND:  Brytenwalda 1.335" : Return 1
                    Case "WARBAND:  Brytenwalda 1.36" : Return 1
                    Case "WARBAND:  Custom Commander 1.326" : Return 1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 1
                    Case "WF&S:  Native 1.143  (default)" : Return 1
                    Case "WF&S:  Native 1.138 - 1.139" : Return 1
                    Case "M&B:  Native 1.011  (default)" : Return 1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 7 for every listed mod label and 0 for any label not listed, through the same
        ''' fall-through as the other properties.
        ''' </summary>
        Public Overloads ReadOnly Property EscapeChanceInPartyField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 7
                    Case "WARBAND:  Native 1.134" : Return 7
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 7
                    Case "WARBAND:  Brytenwalda 1.332" : Return 7
                    Case "WARBAND:  Brytenwalda 1.335" : Return 7
                    Case "WARBAND:  Brytenwalda 1.36" : Return 7
                    Case "WARBAND:  Custom Commander 1.326" : Return 7
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 7
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 7
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 7
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 7
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 7
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 7
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 7
                    Case "WF&S:  Native 1.143  (default)" : Return 7
                    Case "WF&S:  Native 1.138 - 1.139" : Return 7
                    Case "M&B:  Native 1.011  (default)" : Return 7
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is the first property here whose value depends on the mod. For example, "WARBAND:
        ''' Native 1.134" returns 16, while the three labels below return 20 instead.
        ''' </summary>
        Public Overloads ReadOnly Property EscapeChanceInTownNoTowerField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    ' These three labels are the only ones in this property that return 20. Keep
                    ' them in step with the with-tower property, where the same three labels also
                    ' differ from the rest.
                    Case "WARBAND:  Brytenwalda 1.332" : Return 20
                    Case "WARBAND:  Brytenwalda 1.335" : Return 20
                    Case "WARBAND:  Brytenwalda 1.36" : Return 20
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Follows the same split as the no-tower property. The same three labels differ from the
        ''' rest here as well, so a caller comparing the two properties sees consistent grouping.
        ''' </summary>
        Public Overloads ReadOnly Property EscapeChanceInTownWithTowerField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 27
                    ' For these three labels this property returns 53 where the others return 27.
                    ' The no-tower property returns 20 for them where the others return 16.
                    Case "WARBAND:  Brytenwalda 1.332" : Return 53
                    Case "WARBAND:  Brytenwalda 1.335" : Return 53
                    Case "WARBAND:  Brytenwalda 1.36" : Return 53
                    Case "WARBAND:  Custom Commander 1.326" : Return 27
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 27
                    Case "WF&S:  Native 1.143  (default)" : Return 27
                    Case "WF&S:  Native 1.138 - 1.139" : Return 27
                    Case "M&B:  Native 1.011  (default)" : Return 27
                End Select
            End Get
        End Property


    End Structure
#End Region

    Partial Structure _BanditPartySizes
        ''' <summary>
        ''' Each bandit group has a Min and Max pair stored as text. Nothing in this structure
        ''' converts them to numbers or checks that Min is not above Max, so callers must parse and
        ''' validate them.
        ''' </summary>
        Public LootersMin As String
        Public LootersMax As String
        Public ManhuntersMin As String
        Public ManhuntersMax As String
        Public SteppeBanditsMin As String
        Public SteppeBanditsMax As String
        Public ForestBanditsMin As String
        Public ForestBanditsMax As String
        Public MountainBanditsMin As String
        Public MountainBanditsMax As String
        Public DesertBanditsMin As String
        Public DesertBanditsMax As String
        Public TundraBanditsMin As String
        Public TundraBanditsMax As String
        Public SeaRaidersBanditsMin As String
        Public SeaRaidersBanditsMax As String

        ''' <summary>
        ''' Party-count fields, one per bandit group, also held as strings. Manhunters have Min and
        ''' Max fields above but no Parties field here. The sea-raider count is named
        ''' SeaRaidersParties, while its size fields use SeaRaidersBandits.
        ''' </summary>
        Public LootersParties As String
        Public SteppeBanditsParties As String
        Public ForestBanditsParties As String
        Public MountainBanditsParties As String
        Public SeaRaidersParties As String
        Public DesertBanditsParties As String
        Public TundraBanditsParties As String
        ''' <summary>
        ''' A single spawn-time text value for the whole structure, not one per bandit group.
        ''' </summary>
        Public SpawnTime As String


        ''' <summary>
        ''' Most labels return 8. The four labels below return 16, so for example "WARBAND:
        ''' Prophesy of Pendor 3.41" gives 16 and an unlisted label gives 0.
        ''' </summary>
        Public Overloads ReadOnly Property LootersMinField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    Case "WARBAND:  Brytenwalda 1.332" : Return 8
                    Case "WARBAND:  Brytenwalda 1.335" : Return 8
                    Case "WARBAND:  Brytenwalda 1.36" : Return 8
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    ' These four labels are the only ones returning 16 here. LootersMaxField gives
                    ' 17 for exactly the same four, so the two properties must be edited together.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139" : Return 8
                    Case "M&B:  Native 1.011  (default)" : Return 8
                End Select
            End Get
        End Property


        ''' <summary>
        ''' In every listed case this returns one more than LootersMinField for the same label: 9
        ''' against 8, and 17 against 16. An unlisted label returns 0 from both.
        ''' </summary>
        Public Overloads ReadOnly Property LootersMaxField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 9
                    Case "WARBAND:  Native 1.134" : Return 9
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 9
                    Case "WARBAND:  Brytenwalda 1.332" : Return 9
                    Case "WARBAND:  Brytenwalda 1.335" : Return 9
                    Case "WARBAND:  Brytenwalda 1.36" : Return 9
                    Case "WARBAND:  Custom Commander 1.326" : Return 9
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 17
                    Case "WF&S:  Native 1.143  (default)" : Return 9
                    Case "WF&S:  Native 1.138 - 1.139" : Return 9
                    Case "M&B:  Native 1.011  (default)" : Return 9
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 8 for all seventeen listed labels and 0 otherwise. Unlike the looter properties,
        ''' it has no per-mod variation.
        ''' </summary>
        Public Overloads ReadOnly Property ManhuntersMinField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    Case "WARBAND:  Brytenwalda 1.332" : Return 8
                    Case "WARBAND:  Brytenwalda 1.335" : Return 8
                    Case "WARBAND:  Brytenwalda 1.36" : Return 8
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 8
                    Case "WF&S:  Native 1.143  (default)" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139" : Return 8
                    Case "M&B:  Native 1.011  (default)" : Return 8
                End Select
            End Get
        End Property

    End Structure


#End Region


End Class
End Namespace
