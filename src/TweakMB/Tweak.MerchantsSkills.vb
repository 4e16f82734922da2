' Maps the game variant currently chosen in frmMain.modType to fixed integer values, one read-only
' property per value, and declares the string slots that hold skill data. Every property re-reads
' modType on each access and runs a Select Case over the same seventeen variant labels, so nothing
' is cached and switching the variant changes every result at once. Horse and weapons values come
' in triples where, for each listed variant, the Min value is Max minus 1 and the Threshold value
' is Max minus 5. A label that matches no Case falls off the end of the getter, which in Visual
' Basic returns 0.
Namespace TweakMB
Partial Public Class Tweak
#Region "Structures"
#Region "Factions"
#Region "_Merchants"
    Partial Public Structure _Merchants
        ''' <summary>
        ''' Upper value of the horse triple: Native 1.143 and the Brytenwalda 1.335 and 1.36 labels
        ''' give 55, WF&amp;S 1.143 gives 70, the M&amp;B label gives 41, and the remaining Warband
        ''' labels and WF&amp;S 1.138 - 1.139 give 56.
        ''' </summary>
        Public ReadOnly Property HorseMaxField() As Integer
            Get
                ' The match is on the whole label text, including the doubled spaces after the
                ' colon and before "(default)", so a label written with different spacing reaches
                ' no Case and yields 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 55
                    Case "WARBAND:  Native 1.134" : Return 56
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 56
                    Case "WARBAND:  Brytenwalda 1.332" : Return 56
                    Case "WARBAND:  Brytenwalda 1.335" : Return 55
                    Case "WARBAND:  Brytenwalda 1.36" : Return 55
                    Case "WARBAND:  Custom Commander 1.326" : Return 56
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 56
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 56
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 56
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 56
                    ' WF&S 1.143 is the only label reaching 70 here, while WF&S 1.138 - 1.139
                    ' keeps the Warband value 56, so the two WF&S labels are not interchangeable.
                    Case "WF&S:  Native 1.143  (default)" : Return 70
                    Case "WF&S:  Native 1.138 - 1.139" : Return 56
                    ' The M&B label is the lowest entry in each triple; here 41, giving 40 for
                    ' HorseMinField and 36 for HorseThresholdField.
                    Case "M&B:  Native 1.011  (default)" : Return 41
                End Select
            End Get
        End Property
        ''' <summary>
        ''' One below HorseMaxField for each listed label, e.g. 55 becomes 54 for Native 1.143; an
        ''' unmatched label returns 0 from both properties, so the gap of one exists only for listed
        ''' labels.
        ''' </summary>
        Public ReadOnly Property HorseMinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 54
                    Case "WARBAND:  Native 1.134" : Return 55
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 55
                    Case "WARBAND:  Brytenwalda 1.332" : Return 55
                    Case "WARBAND:  Brytenwalda 1.335" : Return 54
                    Case "WARBAND:  Brytenwalda 1.36" : Return 54
                    Case "WARBAND:  Custom Commander 1.326" : Return 55
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 55
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 55
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 55
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 55
                    Case "WF&S:  Native 1.143  (default)" : Return 69
                    Case "WF&S:  Native 1.138 - 1.139" : Return 55
                    Case "M&B:  Native 1.011  (default)" : Return 40
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Five below HorseMaxField for each listed label: 55 - 5 = 50 for Native 1.143, 70 - 5 =
        ''' 65 for WF&amp;S 1.143, 41 - 5 = 36 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property HorseThresholdField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 50
                    Case "WARBAND:  Native 1.134" : Return 51
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 51
                    Case "WARBAND:  Brytenwalda 1.332" : Return 51
                    Case "WARBAND:  Brytenwalda 1.335" : Return 50
                    Case "WARBAND:  Brytenwalda 1.36" : Return 50
                    Case "WARBAND:  Custom Commander 1.326" : Return 51
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 51
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 51
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 51
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 51
                    Case "WF&S:  Native 1.143  (default)" : Return 65
                    Case "WF&S:  Native 1.138 - 1.139" : Return 51
                    Case "M&B:  Native 1.011  (default)" : Return 36
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Upper value of the weapons triple. Unlike the horse values, the Brytenwalda 1.335 and
        ''' 1.36 labels sit above the common Warband number here (115 against 104), while Native
        ''' 1.143 is one lower at 103, so labels that share a value in one property do not
        ''' necessarily share it in another.
        ''' </summary>
        Public ReadOnly Property WeaponsMaxField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 103
                    Case "WARBAND:  Native 1.134" : Return 104
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 104
                    Case "WARBAND:  Brytenwalda 1.332" : Return 104
                    Case "WARBAND:  Brytenwalda 1.335" : Return 115
                    Case "WARBAND:  Brytenwalda 1.36" : Return 115
                    Case "WARBAND:  Custom Commander 1.326" : Return 104
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 104
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 104
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 104
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 104
                    ' WF&S 1.143 returns 230, more than double any other label, whereas WF&S 1.138
                    ' - 1.139 matches the common Warband value 104.
                    Case "WF&S:  Native 1.143  (default)" : Return 230
                    Case "WF&S:  Native 1.138 - 1.139" : Return 104
                    Case "M&B:  Native 1.011  (default)" : Return 81
                End Select
            End Get
        End Property
        ''' <summary>
        ''' WeaponsMaxField minus 1 for each listed label, e.g. 115 becomes 114 for both Brytenwalda
        ''' 1.335 and 1.36.
        ''' </summary>
        Public ReadOnly Property WeaponsMinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 102
                    Case "WARBAND:  Native 1.134" : Return 103
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 103
                    Case "WARBAND:  Brytenwalda 1.332" : Return 103
                    Case "WARBAND:  Brytenwalda 1.335" : Return 114
                    Case "WARBAND:  Brytenwalda 1.36" : Return 114
                    Case "WARBAND:  Custom Commander 1.326" : Return 103
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 103
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 103
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 103
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 103
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 103
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 103
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 103
                    Case "WF&S:  Native 1.143  (default)" : Return 229
                    Case "WF&S:  Native 1.138 - 1.139" : Return 103
                    Case "M&B:  Native 1.011  (default)" : Return 80
                End Select
            End Get
        End Property
        ''' <summary>
        ''' WeaponsMaxField minus 5 for each listed label: 104 - 5 = 99 for most Warband labels, 230
        ''' - 5 = 225 for WF&amp;S 1.143, 81 - 5 = 76 for M&amp;B. Changing one value of a triple
        ''' without the other two breaks this spacing.
        ''' </summary>
        Public ReadOnly Property WeaponsThresholdField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 98
                    Case "WARBAND:  Native 1.134" : Return 99
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 99
                    Case "WARBAND:  Brytenwalda 1.332" : Return 99
                    Case "WARBAND:  Brytenwalda 1.335" : Return 110
                    Case "WARBAND:  Brytenwalda 1.36" : Return 110
                    Case "WARBAND:  Custom Commander 1.326" : Return 99
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 99
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 99
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 99
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 99
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 99
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 99
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 99
                    Case "WF&S:  Native 1.143  (default)" : Return 225
                    Case "WF&S:  Native 1.138 - 1.139" : Return 99
                    Case "M&B:  Native 1.011  (default)" : Return 76
                End Select
            End Get
        End Property
    End Structure
#End Region
#End Region
#Region "_Skills"
    Partial Public Structure _Skills
        ''' <summary>
        ''' Returns 4 for each of the seventeen listed labels, so the result differs only for an
        ''' unmatched label, which gives 0.
        ''' </summary>
        Public ReadOnly Property AthleticsField() As Integer
            Get
                ' modType is read from frmMain on every access, the same source the merchant
                ' properties use, so each lookup reflects the variant selected at the moment of
                ' the call.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Brytenwalda 1.335" : Return 4
                    Case "WARBAND:  Brytenwalda 1.36" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 4
                    Case "WF&S:  Native 1.143  (default)" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139" : Return 4
                    Case "M&B:  Native 1.011  (default)" : Return 4
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Twenty-four skill slots follow, one per skill, each paired with a BaseStat slot of the
        ''' same prefix further down; Dim inside a Structure makes these fields Public, and as
        ''' Strings they hold Nothing until assigned.
        ''' </summary>
        Dim Athletics As String
        Dim Engineer As String
        Dim FirstAid As String
        Dim HorseArchery As String
        Dim InventoryManagement As String
        Dim Ironflesh As String
        Dim Leadership As String
        Dim Looting As String
        Dim Pathfinding As String
        Dim Persuasion As String
        Dim PowerDraw As String
        Dim PowerStrike As String
        Dim PowerThrow As String
        Dim PrisonerManagement As String
        Dim Riding As String
        Dim Shield As String
        Dim Spotting As String
        Dim Surgery As String
        Dim Tactics As String
        Dim Tracking As String
        Dim Trade As String
        Dim Trainer As String
        Dim WeaponMaster As String
        Dim WoundTreatment As String
        ''' <summary>
        ''' The BaseStat slots repeat the same twenty-four skills in the same alphabetical
        ''' declaration order as the slots above, so the skill at a given position in one list
        ''' matches the skill at that position in the other.
        ''' </summary>
        Dim AthleticsBaseStat As String
        Dim EngineerBaseStat As String
        Dim FirstAidBaseStat As String
        Dim HorseArcheryBaseStat As String
        Dim InventoryManagementBaseStat As String
        Dim IronfleshBaseStat As String
        Dim LeadershipBaseStat As String
        Dim LootingBaseStat As String
        Dim PathfindingBaseStat As String
        Dim PersuasionBaseStat As String
        Dim PowerDrawBaseStat As String
        Dim PowerStrikeBaseStat As String
        Dim PowerThrowBaseStat As String
        Dim PrisonerManagementBaseStat As String
        Dim RidingBaseStat As String
        Dim ShieldBaseStat As String
        Dim SpottingBaseStat As String
        Dim SurgeryBaseStat As String
        Dim TacticsBaseStat As String
        Dim TrackingBaseStat As String
        Dim TradeBaseStat As String
        Dim TrainerBaseStat As String
        Dim WeaponMasterBaseStat As String
        Dim WoundTreatmentBaseStat As String
    End Structure
#End Region
#End Region
End Class
End Namespace
