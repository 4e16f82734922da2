' Supplies per-mod integer settings for the Tweak class: troop wages, assigning fiefs to lords,
' and the effects of holding improvements. Each read-only property picks its value with a Select
' Case on the mod profile currently stored in frmMain.modType. The value is worked out again on
' every call and never cached, so it follows any later change to that shared field. If the profile
' string matches none of the thirteen cases, the Integer local keeps its default and the getter
' returns 0. A -1 entry, commented as unknown in several places, means that profile has no value
' for the setting.
Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic
Imports System.IO.FileStream
Imports System.Array
Imports System.Math
Imports System.Convert


Namespace MB_test

Partial Public Class Tweak
#Region "Kingdom"

#Region "~ Troop Wages ~"

    ' troop_commit_to_kingdom := ( (troop_upkeep*this_party_size)/number_of_parties ) / x ; OK
    ' party_ai_max_reasonable_wages := ( num_mercenary_troops / x )+( (num_companions_in_party / y) * companion_garrison_multiplier); OK
    ' party_ai_max_garrison := (num_of_garrison *2.5) / north_garrison_divider; OK
    ' changed in party.py in wages_++=round_random(companion_leadership_reduction_wage_factor*num_companions_in_party and x num_of_attached_parties in war_party, 


    Partial Public Structure _TroopWages

        ''' <summary>
        ''' Follows a pattern of 87 as the base, 92 for Custom Commander, and 82 for the Prophesy of
        ''' Pendor profiles and M&amp;B 1.011. 1257 AD returns -1, so a caller gets either -1 or 0
        ''' whenever no real value exists for the profile.
        ''' </summary>
        Public ReadOnly Property MercenaryDividerField() As Integer
            Get
                Dim m_Divider As Integer
                ' The match needs the full profile text exactly as the case labels spell it,
                ' including the two spaces after the colon and suffixes such as "(default)". A
                ' shortened or differently spaced name falls through every case, and the getter
                ' returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : m_Divider = 87
                    Case "WARBAND:  Native 1.134" : m_Divider = 87
                    Case "WARBAND:  1257 AD 0.95pre10" : m_Divider = -1 ' Unknown
                    Case "WARBAND:  Brytenwalda 1.332" : m_Divider = 87
                    Case "WARBAND:  Custom Commander 1.326" : m_Divider = 92
                    Case "WARBAND:  Diplomacy 3.3.2" : m_Divider = 87
                    Case "WARBAND:  Floris Mod Pack 2.30" : m_Divider = 87
                    Case "WARBAND:  Floris Mod Pack 2.40" : m_Divider = 87
                    Case "WARBAND:  Prophesy of Pendor 3.204" : m_Divider = 82
                    Case "WARBAND:  Prophesy of Pendor 3.205" : m_Divider = 82
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : m_Divider = 82
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : m_Divider = 87
                    Case "M&B:  Native 1.011  (default)" : m_Divider = 82
                End Select
                Return m_Divider
            End Get
        End Property

        ''' <summary>
        ''' Uses the same pattern offset by the same amount: 100 as the base, 105 for Custom
        ''' Commander, and 95 for Pendor and M&amp;B 1.011. As in MercenaryDividerField, 1257 AD
        ''' gets -1, here without the note.
        ''' </summary>
        Public ReadOnly Property CompanionMultiplierField() As Integer
            Get
                Dim m_Mult As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : m_Mult = 100
                    Case "WARBAND:  Native 1.134" : m_Mult = 100
                    Case "WARBAND:  1257 AD 0.95pre10" : m_Mult = -1
                    Case "WARBAND:  Brytenwalda 1.332" : m_Mult = 100
                    Case "WARBAND:  Custom Commander 1.326" : m_Mult = 105
                    Case "WARBAND:  Diplomacy 3.3.2" : m_Mult = 100
                    Case "WARBAND:  Floris Mod Pack 2.30" : m_Mult = 100
                    Case "WARBAND:  Floris Mod Pack 2.40" : m_Mult = 100
                    Case "WARBAND:  Prophesy of Pendor 3.204" : m_Mult = 95
                    Case "WARBAND:  Prophesy of Pendor 3.205" : m_Mult = 95
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : m_Mult = 95
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : m_Mult = 100
                    Case "M&B:  Native 1.011  (default)" : m_Mult = 95
                End Select
                Return m_Mult
            End Get
        End Property

        ''' <summary>
        ''' Every listed profile yields 105, so the result changes only for a profile string that is
        ''' not listed, which returns 0.
        ''' </summary>
        Public ReadOnly Property GarrisonDividerField() As Integer
            Get
                Dim m_Divider As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : m_Divider = 105
                    Case "WARBAND:  Native 1.134" : m_Divider = 105
                    Case "WARBAND:  1257 AD 0.95pre10" : m_Divider = 105
                    Case "WARBAND:  Brytenwalda 1.332" : m_Divider = 105
                    Case "WARBAND:  Custom Commander 1.326" : m_Divider = 105
                    Case "WARBAND:  Diplomacy 3.3.2" : m_Divider = 105
                    Case "WARBAND:  Floris Mod Pack 2.30" : m_Divider = 105
                    Case "WARBAND:  Floris Mod Pack 2.40" : m_Divider = 105
                    Case "WARBAND:  Prophesy of Pendor 3.204" : m_Divider = 105
                    Case "WARBAND:  Prophesy of Pendor 3.205" : m_Divider = 105
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : m_Divider = 105
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : m_Divider = 105
                    Case "M&B:  Native 1.011  (default)" : m_Divider = 105
                End Select
                Return m_Divider
            End Get
        End Property

        ''' <summary>
        ''' 1257 AD has a real value here (121), unlike the two properties before it. The others
        ''' keep the shared pattern: 111 as the base, 116 (plus 5) for Custom Commander, and 106
        ''' (minus 5) for Pendor and M&amp;B 1.011.
        ''' </summary>
        Public ReadOnly Property ReductionPerLeadershipField() As Integer
            Get
                Dim m_Reduction As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : m_Reduction = 111
                    Case "WARBAND:  Native 1.134" : m_Reduction = 111
                    Case "WARBAND:  1257 AD 0.95pre10" : m_Reduction = 121
                    Case "WARBAND:  Brytenwalda 1.332" : m_Reduction = 111
                    Case "WARBAND:  Custom Commander 1.326" : m_Reduction = 116
                    Case "WARBAND:  Diplomacy 3.3.2" : m_Reduction = 111
                    Case "WARBAND:  Floris Mod Pack 2.30" : m_Reduction = 111
                    Case "WARBAND:  Floris Mod Pack 2.40" : m_Reduction = 111
                    Case "WARBAND:  Prophesy of Pendor 3.204" : m_Reduction = 106
                    Case "WARBAND:  Prophesy of Pendor 3.205" : m_Reduction = 106
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : m_Reduction = 106
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : m_Reduction = 111
                    Case "M&B:  Native 1.011  (default)" : m_Reduction = 106
                End Select
                Return m_Reduction
            End Get
        End Property

    End Structure

#End Region

#Region "~ Assigning Fiefs ~"

    ''' <summary>
    ''' Holds three fief settings, each as a public String field paired with a read-only Integer
    ''' property. The property never reads or writes its string, so the two can hold unrelated
    ''' values. Unlike the troop wage table, these values differ between Native 1.143 and 1.134, and
    ''' they differ across most mods.
    ''' </summary>
    Public Structure _AssigningFiefs

        ' Start:
        ' find_center_to_assign_for_lord

        ''' <summary> change in relation between feudal lord and the one given fief </summary>
        Public RelationGained As String
        ''' <summary>
        ''' Native 1.134, Custom Commander and WF&amp;S share 406, and the three Pendor profiles
        ''' share 409. 1257 AD, Brytenwalda, Diplomacy and both Floris profiles share 425, while
        ''' Native 1.143 alone has 429.
        ''' </summary>
        Public ReadOnly Property RelationGainedField() As Integer
            Get
                Dim m_Max As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : m_Max = 429
                    Case "WARBAND:  Native 1.134" : m_Max = 406
                    Case "WARBAND:  1257 AD 0.95pre10" : m_Max = 425
                    Case "WARBAND:  Brytenwalda 1.332" : m_Max = 425
                    Case "WARBAND:  Custom Commander 1.326" : m_Max = 406
                    Case "WARBAND:  Diplomacy 3.3.2" : m_Max = 425
                    Case "WARBAND:  Floris Mod Pack 2.30" : m_Max = 425
                    Case "WARBAND:  Floris Mod Pack 2.40" : m_Max = 425
                    Case "WARBAND:  Prophesy of Pendor 3.204" : m_Max = 409
                    Case "WARBAND:  Prophesy of Pendor 3.205" : m_Max = 409
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : m_Max = 409
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : m_Max = 406
                    ' M&B 1.011 has no value for any of the three fief settings, so it returns -1
                    ' here and in the next two properties.
                    Case "M&B:  Native 1.011  (default)" : m_Max = -1
                        ' Unknown
                End Select
                Return m_Max
            End Get
        End Property

        ''' <summary>
        ''' As a structure field with no initializer this string starts as Nothing, and
        ''' MinChangeField below ignores it.
        ''' </summary>
        Public MinChange As String
        ''' <summary>
        ''' Profiles that share a value in RelationGainedField do not all share one here: 1257 AD
        ''' rises to 529 while Brytenwalda, Diplomacy and Floris stay at 477. Any edit therefore has
        ''' to be checked for each profile separately.
        ''' </summary>
        Public ReadOnly Property MinChangeField() As Integer
            Get
                Dim m_Max As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : m_Max = 481
                    Case "WARBAND:  Native 1.134" : m_Max = 458
                    Case "WARBAND:  1257 AD 0.95pre10" : m_Max = 529
                    Case "WARBAND:  Brytenwalda 1.332" : m_Max = 477
                    Case "WARBAND:  Custom Commander 1.326" : m_Max = 458
                    Case "WARBAND:  Diplomacy 3.3.2" : m_Max = 477
                    Case "WARBAND:  Floris Mod Pack 2.30" : m_Max = 477
                    Case "WARBAND:  Floris Mod Pack 2.40" : m_Max = 477
                    Case "WARBAND:  Prophesy of Pendor 3.204" : m_Max = 461
                    Case "WARBAND:  Prophesy of Pendor 3.205" : m_Max = 461
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : m_Max = 461
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : m_Max = 458
                    Case "M&B:  Native 1.011  (default)" : m_Max = -1
                        ' Unknown
                End Select
                Return m_Max
            End Get
        End Property

        Public MaxChange As String
        ''' <summary>
        ''' For every profile this value is exactly one more than MinChangeField, for example 481
        ''' and 482 for Native 1.143, or 529 and 530 for 1257 AD. The two tables must be edited
        ''' together to keep that gap, and M&amp;B 1.011 returns -1 in both.
        ''' </summary>
        Public ReadOnly Property MaxChangeField() As Integer
            Get
                Dim m_Max As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : m_Max = 482
                    Case "WARBAND:  Native 1.134" : m_Max = 459
                    Case "WARBAND:  1257 AD 0.95pre10" : m_Max = 530
                    Case "WARBAND:  Brytenwalda 1.332" : m_Max = 478
                    Case "WARBAND:  Custom Commander 1.326" : m_Max = 459
                    Case "WARBAND:  Diplomacy 3.3.2" : m_Max = 478
                    Case "WARBAND:  Floris Mod Pack 2.30" : m_Max = 478
                    Case "WARBAND:  Floris Mod Pack 2.40" : m_Max = 478
                    Case "WARBAND:  Prophesy of Pendor 3.204" : m_Max = 462
                    Case "WARBAND:  Prophesy of Pendor 3.205" : m_Max = 462
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : m_Max = 462
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : m_Max = 459
                    Case "M&B:  Native 1.011  (default)" : m_Max = -1
                        ' Unknown
                End Select
                Return m_Max
            End Get
        End Property

    End Structure

#End Region

#Region "~ Kingdom - Holdings - Water ~"

    Partial Public Structure _ImprovementEffects

        ''' <summary>
        ''' Declared beside the property below, which never reads or writes it.
        ''' </summary>
        Public MillInitialProsperityIncrease As String
        ''' <summary>
        ''' Returns 74 for every profile except Brytenwalda, which uses 75. No profile returns -1
        ''' here, so only an unlisted profile string gives a value other than 74 or 75, namely 0.
        ''' </summary>
        Public ReadOnly Property MillInitialProsperityIncreaseField() As Integer
            Get
                Dim m_Max As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : m_Max = 74
                    Case "WARBAND:  Native 1.134" : m_Max = 74
                    Case "WARBAND:  1257 AD 0.95pre10" : m_Max = 74
                    Case "WARBAND:  Brytenwalda 1.332" : m_Max = 75
                    Case "WARBAND:  Custom Commander 1.326" : m_Max = 74
                    Case "WARBAND:  Diplomacy 3.3.2" : m_Max = 74
                    Case "WARBAND:  Floris Mod Pack 2.30" : m_Max = 74
                    Case "WARBAND:  Floris Mod Pack 2.40" : m_Max = 74
                    Case "WARBAND:  Prophesy of Pendor 3.204" : m_Max = 74
                    Case "WARBAND:  Prophesy of Pendor 3.205" : m_Max = 74
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : m_Max = 74
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : m_Max = 74
                    Case "M&B:  Native 1.011  (default)" : m_Max = 74
                End Select
                Return m_Max
            End Get
        End Property

        ''' <summary>
        ''' Like the other string fields in this file, it stays separate from the integer property
        ''' that follows it.
        ''' </summary>
        Public MillPermanentProsperityIncrease As String
        ''' <summary>
        ''' Returns 42 everywhere except M&amp;B 1.011, which uses 56. It is the only table in this
        ''' file where that older profile differs while all Warband profiles agree.
        ''' </summary>
        Public ReadOnly Property MillPermanentProsperityIncreaseField() As Integer
            Get
                Dim m_Max As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : m_Max = 42
                    Case "WARBAND:  Native 1.134" : m_Max = 42
                    Case "WARBAND:  1257 AD 0.95pre10" : m_Max = 42
                    Case "WARBAND:  Brytenwalda 1.332" : m_Max = 42
                    Case "WARBAND:  Custom Commander 1.326" : m_Max = 42
                    Case "WARBAND:  Diplomacy 3.3.2" : m_Max = 42
                    Case "WARBAND:  Floris Mod Pack 2.30" : m_Max = 42
                    Case "WARBAND:  Floris Mod Pack 2.40" : m_Max = 42
                    Case "WARBAND:  Prophesy of Pendor 3.204" : m_Max = 42
                    Case "WARBAND:  Prophesy of Pendor 3.205" : m_Max = 42
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : m_Max = 42
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : m_Max = 42
                    Case "M&B:  Native 1.011  (default)" : m_Max = 56
                End Select
                Return m_Max
            End Get
        End Property

        ''' <summary>
        ''' The school and watch-tower settings are declared only as strings, with no per-profile
        ''' integer property declared next to them.
        ''' </summary>
        Public SchoolRelationGained As String
        Public SchoolRelationGainInterval As String

        ''' <summary>
        ''' The looting time and its divider are kept as two separate strings, and nothing here ties
        ''' their values together.
        ''' </summary>
        Public WatchTowerAdditionalLootingTime As String
        Public WatchTowerAdditionalLootingTimeDivider As String
        Public WatchTowerSpottingDistance As String

    End Structure

#End Region

#End Region

End Class
End Namespace
