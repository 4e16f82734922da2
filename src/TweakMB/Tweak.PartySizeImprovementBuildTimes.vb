' Supplies per-mod integer lookups for party-size settings and for the build times of six town
' improvements, keyed on the text of frmMain.modType. Each read-only property runs a Select Case
' over the same seventeen mod labels and returns a fixed number for the one that matches. Nothing
' is cached, so every read reflects whatever modType holds at that moment. BasePartySizeField
' gives 9 for every listed mod, while each build-time property gives -1 for every mod except
' "WF&S:  Native 1.143  (default)". A label outside the list leaves the Select without a Return,
' so the getter yields Integer's default of 0.
Option Strict Off
Option Explicit On

Namespace TweakMB
Partial Public Class Tweak

#Region "Structures"

    Partial Structure _PartySize
        ''' <summary>
        ''' Plain String storage with no logic attached in this structure, so any numeric use means
        ''' converting the text first; Nothing is the default until something assigns them.
        ''' </summary>
        Dim BasePartySize As String
        Dim BonusForLeadership As String
        Dim RenownForMoreTroops As String
        Dim PayTroopsTimer As String
        Dim PreventCompanionsFromLeaving As String

        ''' <summary>
        ''' Three variants of each of three settings, distinguished only by the Good, Poor and
        ''' Average suffix; as declared here they are independent strings that nothing keeps in step
        ''' with BasePartySize or the other fields above.
        ''' </summary>
        Dim RenownPerTroopGood As String
        Dim RenownPerTroopPoor As String
        Dim RenownPerTroopAverage As String
        Dim SizePerLeadershipGood As String
        Dim SizePerLeadershipPoor As String
        Dim SizePerLeadershipAverage As String
        Dim BasePartySizeGood As String
        Dim BasePartySizePoor As String
        Dim BasePartySizeAverage As String

        ''' <summary>
        ''' Reads modType on every call and maps it to a fixed number. For example, "WARBAND:
        ''' Diplomacy 3.3.2" gives 9, and so does each of the other sixteen listed labels. The
        ''' result therefore only differs between a listed label (9) and an unlisted one (0).
        ''' </summary>
        Public ReadOnly Property BasePartySizeField As Integer
            Get
                ' The match is on the whole label text, spacing included, so these strings must
                ' stay identical to whatever modType is set to. A label that is renamed without
                ' updating it here drops to Case Else.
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
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 9
                    Case "WF&S:  Native 1.143  (default)" : Return 9
                    Case "WF&S:  Native 1.138 - 1.139" : Return 9
                    Case "M&B:  Native 1.011  (default)" : Return 9
                    ' No Return follows, so control reaches End Get and the property returns 0 for
                    ' any unrecognised or empty modType, never -1 or 9.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

    Partial Structure _ImprovementBuildingsWFS

        ''' <summary>
        ''' Same seventeen-label table as the party-size lookup, but only one entry is positive. A
        ''' caller can tell three outcomes apart: 728 for WF&amp;S Native 1.143, -1 for any other
        ''' listed mod, and 0 for an unlisted label.
        ''' </summary>
        Public ReadOnly Property StorehouseBuildTimeField As Integer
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
                    ' The only label that yields a value other than -1 here; the five build-time
                    ' properties below follow the same rule with their own numbers.
                    Case "WF&S:  Native 1.143  (default)" : Return 728
                    ' This older WF&S label still gets -1, so having "WF&S" in the label is not
                    ' enough for a positive result.
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    ' As in the other lookups, an unmatched label gives 0 rather than -1, so 0 and
                    ' -1 must not be treated as the same case.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same layout as StorehouseBuildTimeField: -1 for all listed mods except WF&amp;S Native
        ''' 1.143.
        ''' </summary>
        Public ReadOnly Property SchoolBuildTimeField As Integer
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
                    ' 733, five above the storehouse value of 728.
                    Case "WF&S:  Native 1.143  (default)" : Return 733
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same layout again, with the WF&amp;S Native 1.143 value continuing the step of five.
        ''' </summary>
        Public ReadOnly Property HiddenTreasuryBuildTimeField As Integer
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
                    ' 738, five above the school value of 733.
                    Case "WF&S:  Native 1.143  (default)" : Return 738
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same layout, keeping the step of five for WF&amp;S Native 1.143.
        ''' </summary>
        Public ReadOnly Property CouncilHouseBuildTimeField As Integer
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
                    ' 743, the last value in the 728, 733, 738, 743 run; the two properties that
                    ' follow break the step of five.
                    Case "WF&S:  Native 1.143  (default)" : Return 743
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same -1 pattern for every listed label except WF&amp;S Native 1.143.
        ''' </summary>
        Public ReadOnly Property BarracksBuildTimeField As Integer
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
                    ' 768, twenty-five above the council house value of 743 instead of five, so
                    ' these numbers cannot be derived from one another by a fixed offset.
                    Case "WF&S:  Native 1.143  (default)" : Return 768
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Last of the six build-time lookups, with the same -1 and 0 behaviour as the rest.
        ''' </summary>
        Public ReadOnly Property StableBuildTimeField As Integer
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
                    ' 773, five above the barracks value of 768.
                    Case "WF&S:  Native 1.143  (default)" : Return 773
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    ' Falls through to the Integer default, so an unlisted mod gets 0 here just as
                    ' in every other property.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

#End Region

End Class
End Namespace
