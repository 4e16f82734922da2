' Maps the game module name held in frmMain.modType to a fixed integer, for five skill lookups and
' two bandit infestation lookups. Every read-only property runs a Select Case over the same
' seventeen module strings, so supporting a new module means adding a Case to each of the seven
' properties. An unmatched or empty modType falls out of the Select, and the Get ends without a
' Return, which in Visual Basic yields the Integer default of 0. No state is cached: each read
' checks modType again, so results follow the module that is currently selected.
Option Explicit On
Option Strict On
Option Infer Off
Imports System.Math
Namespace TweakMB
Partial Public Class Tweak

    Partial Structure _Skills
        Public ReadOnly Property TrackingBaseStatField() As Integer
            Get
                ' The whole module string is the Case key, including the double space after the
                ' colon and the "(default)" suffix. A name that differs in any character gets 0.
                With frmMain
                    Select Case .modType
                        ' For every listed module this property returns 3, so the result only
                        ' tells a known module (3) from an unknown one (0). Changing one Case
                        ' changes that one module only.
                        Case "WARBAND:  Native 1.143  (default)" : Return 3
                        Case "WARBAND:  Native 1.134" : Return 3
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                        Case "WARBAND:  Brytenwalda 1.332" : Return 3
                        Case "WARBAND:  Brytenwalda 1.335" : Return 3
                        Case "WARBAND:  Brytenwalda 1.36" : Return 3
                        Case "WARBAND:  Custom Commander 1.326" : Return 3
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                        Case "WF&S:  Native 1.143  (default)" : Return 3
                        Case "WF&S:  Native 1.138 - 1.139" : Return 3
                        Case "M&B:  Native 1.011  (default)" : Return 3
                    End Select
                    ' can't do much without a module type
                End With
            End Get
        End Property
        ''' <summary>
        ''' This is the same table as TrackingBaseStatField: 3 for each of the seventeen modules and
        ''' 0 otherwise. The two properties are separate, so editing one leaves the other unchanged.
        ''' </summary>
        Public ReadOnly Property TradeBaseStatField() As Integer
            Get
                With frmMain
                    Select Case .modType
                        Case "WARBAND:  Native 1.143  (default)" : Return 3
                        Case "WARBAND:  Native 1.134" : Return 3
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                        Case "WARBAND:  Brytenwalda 1.332" : Return 3
                        Case "WARBAND:  Brytenwalda 1.335" : Return 3
                        Case "WARBAND:  Brytenwalda 1.36" : Return 3
                        Case "WARBAND:  Custom Commander 1.326" : Return 3
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                        Case "WF&S:  Native 1.143  (default)" : Return 3
                        Case "WF&S:  Native 1.138 - 1.139" : Return 3
                        Case "M&B:  Native 1.011  (default)" : Return 3
                    End Select
                    ' can't do much without a module type
                End With
            End Get
        End Property
        ''' <summary>
        ''' This also returns 3 for all seventeen listed modules and 0 for any other modType value.
        ''' </summary>
        Public ReadOnly Property TrainerBaseStatField() As Integer
            Get
                With frmMain
                    Select Case .modType
                        Case "WARBAND:  Native 1.143  (default)" : Return 3
                        Case "WARBAND:  Native 1.134" : Return 3
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                        Case "WARBAND:  Brytenwalda 1.332" : Return 3
                        Case "WARBAND:  Brytenwalda 1.335" : Return 3
                        Case "WARBAND:  Brytenwalda 1.36" : Return 3
                        Case "WARBAND:  Custom Commander 1.326" : Return 3
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                        Case "WF&S:  Native 1.143  (default)" : Return 3
                        Case "WF&S:  Native 1.138 - 1.139" : Return 3
                        Case "M&B:  Native 1.011  (default)" : Return 3
                    End Select
                    ' can't do much without a module type
                End With
            End Get
        End Property
        ''' <summary>
        ''' This also returns 3 for every listed module and falls through to 0 for an unrecognised
        ''' one.
        ''' </summary>
        Public ReadOnly Property WeaponMasterBaseStatField() As Integer
            Get
                With frmMain
                    Select Case .modType
                        Case "WARBAND:  Native 1.143  (default)" : Return 3
                        Case "WARBAND:  Native 1.134" : Return 3
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                        Case "WARBAND:  Brytenwalda 1.332" : Return 3
                        Case "WARBAND:  Brytenwalda 1.335" : Return 3
                        Case "WARBAND:  Brytenwalda 1.36" : Return 3
                        Case "WARBAND:  Custom Commander 1.326" : Return 3
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                        Case "WF&S:  Native 1.143  (default)" : Return 3
                        Case "WF&S:  Native 1.138 - 1.139" : Return 3
                        Case "M&B:  Native 1.011  (default)" : Return 3
                    End Select
                    ' can't do much without a module type
                End With
            End Get
        End Property
        ''' <summary>
        ''' This is the fifth skill lookup with the same all-3 table. A per-module change must be
        ''' made here explicitly, because none of these properties shares code with another.
        ''' </summary>
        Public ReadOnly Property WoundTreatmentBaseStatField() As Integer
            Get
                With frmMain
                    Select Case .modType
                        Case "WARBAND:  Native 1.143  (default)" : Return 3
                        Case "WARBAND:  Native 1.134" : Return 3
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                        Case "WARBAND:  Brytenwalda 1.332" : Return 3
                        Case "WARBAND:  Brytenwalda 1.335" : Return 3
                        Case "WARBAND:  Brytenwalda 1.36" : Return 3
                        Case "WARBAND:  Custom Commander 1.326" : Return 3
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                        Case "WF&S:  Native 1.143  (default)" : Return 3
                        Case "WF&S:  Native 1.138 - 1.139" : Return 3
                        Case "M&B:  Native 1.011  (default)" : Return 3
                    End Select
                    ' can't do much without a module type
                End With
            End Get
        End Property
    End Structure

    Partial Structure _BanditInfestations
        ''' <summary>
        ''' These are public text fields that sit beside the integer lookups below. Nothing in this
        ''' structure ties BanditsMultiplier to BanditsMultiplierField or BanditsDivider to
        ''' BanditsDividerField, so any pairing is left to the callers.
        ''' </summary>
        Public BanditsMultiplier As String
        Public BanditsDivider As String
        Public ChanceForInfestation As String
        Public FarmersMax As String
        Public FarmersMin As String

        ''' <summary>
        ''' Unlike the skill lookups, this value differs by module. For example, Native 1.143 gives
        ''' 289, 1257 AD gives 296, Prophesy of Pendor gives 406 and M&amp;B 1.011 gives 240. Any
        ''' unmatched name gives 0.
        ''' </summary>
        Public ReadOnly Property BanditsMultiplierField() As Integer
            Get
                With frmMain
                    Select Case .modType
                        Case "WARBAND:  Native 1.143  (default)" : Return 289
                        Case "WARBAND:  Native 1.134" : Return 289
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 296
                        ' Versions of the same mod do not always share a value here. Brytenwalda
                        ' 1.332 gives 457, while 1.335 and 1.36 both give 461.
                        Case "WARBAND:  Brytenwalda 1.332" : Return 457
                        Case "WARBAND:  Brytenwalda 1.335" : Return 461
                        Case "WARBAND:  Brytenwalda 1.36" : Return 461
                        Case "WARBAND:  Custom Commander 1.326" : Return 289
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 289
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 289
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 289
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 406
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 406
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 406
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 406
                        ' This is the only negative result in the lookup, and it is distinct from
                        ' the 0 that an unknown module produces. A caller that must tell the two
                        ' apart has to test for -1 and 0 separately.
                        Case "WF&S:  Native 1.143  (default)" : Return -1
                        Case "WF&S:  Native 1.138 - 1.139" : Return 289
                        ' The M&B entry has its own value, 240, which is lower than every Warband
                        ' entry.
                        Case "M&B:  Native 1.011  (default)" : Return 240
                    End Select
                    ' can't do much without a module type
                End With
            End Get
        End Property
        ''' <summary>
        ''' For each module this value is exactly 4 more than the BanditsMultiplierField value: 289
        ''' becomes 293, 296 becomes 300, 457 becomes 461, 406 becomes 410 and 240 becomes 244. The
        ''' one exception is WF&amp;S Native 1.143, where both lookups give -1. Editing one table
        ''' without the other breaks that offset.
        ''' </summary>
        Public ReadOnly Property BanditsDividerField() As Integer
            Get
                With frmMain
                    Select Case .modType
                        Case "WARBAND:  Native 1.143  (default)" : Return 293
                        Case "WARBAND:  Native 1.134" : Return 293
                        Case "WARBAND:  1257 AD 0.95pre10" : Return 300
                        ' Following the offset, Brytenwalda 1.332 gives 457 + 4 = 461, and 1.335
                        ' and 1.36 give 461 + 4 = 465. The 461 here is therefore the same number
                        ' as the multiplier value for the later versions.
                        Case "WARBAND:  Brytenwalda 1.332" : Return 461
                        Case "WARBAND:  Brytenwalda 1.335" : Return 465
                        Case "WARBAND:  Brytenwalda 1.36" : Return 465
                        Case "WARBAND:  Custom Commander 1.326" : Return 293
                        Case "WARBAND:  Diplomacy 3.3.2" : Return 293
                        Case "WARBAND:  Floris Mod Pack 2.30" : Return 293
                        Case "WARBAND:  Floris Mod Pack 2.40" : Return 293
                        Case "WARBAND:  Prophesy of Pendor 3.204" : Return 410
                        Case "WARBAND:  Prophesy of Pendor 3.205" : Return 410
                        Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 410
                        Case "WARBAND:  Prophesy of Pendor 3.41" : Return 410
                        ' This matches the -1 in BanditsMultiplierField, so for this module both
                        ' lookups return -1 together rather than keeping the +4 offset.
                        Case "WF&S:  Native 1.143  (default)" : Return -1
                        Case "WF&S:  Native 1.138 - 1.139" : Return 293
                        ' M&B 1.011 gives 240 + 4 = 244, the same offset the Warband entries keep.
                        ' Like every other property here, an unrecognised module falls through to
                        ' 0.
                        Case "M&B:  Native 1.011  (default)" : Return 244
                    End Select
                    ' can't do much without a module type
                End With
            End Get
        End Property
    End Structure
End Class
End Namespace
