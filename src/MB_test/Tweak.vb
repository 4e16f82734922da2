' Groups the program's tweak settings as public fields of Tweak and defines the faction-color
' settings, whose read-only properties act as lookup tables keyed on the text in frmMain.modType.
' Each getter runs a Select Case over that shared value on every read and caches nothing. The
' results therefore follow whatever mod type is current at the moment of the call. The string,
' flag and counter fields of the structure are plain storage with no logic attached, set and read
' directly by callers.
Option Strict On

Namespace MB_test
Partial Public Class Tweak

    ''' <summary>
    ''' One public field per settings group; each starts at its type's default value until something
    ''' assigns it.
    ''' </summary>
    Public ModNotes As _ModNotes
    Public TournamentBets As _TournamentBets
    Public ArenaMeleeRewards As _ArenaMeleeRewards
    Public CattleMoveType As _CattleMoveType
    Public CattleMoveSpeed As _CattleMoveSpeed
    Public TournamentRenown As _TournamentRenown
    Public VillageImprovementBuildTimes As _VillageImprovementBuildTimes
    Public PartySize As _PartySize
    Public PartyMorale As _PartyMorale
    Public QuestRepeatTimersVillage As _QuestRepeatTimersVillage
    Public QuestsMayor As _QuestsMayor
    Public QuestsLady As _QuestsLady
    Public QuestsLord As _QuestsLord
    Public FoodConsumption As _FoodConsumption
    Public EnemyLordEscapeCaptureRates As _EnemyLordEscapeCaptureRates
    Public BanditPartySizes As _BanditPartySizes
    Public TroopRecruitment As _TroopRecruitment
    Public Prisoners As _Prisoners
    ''' <summary>
    ''' _FactionColors is a Structure, so this field holds the value itself rather than a reference.
    ''' Copying it into a local variable and editing the copy leaves Tweak.FactionColors unchanged,
    ''' so edits that must persist have to go through this field directly.
    ''' </summary>
    Public FactionColors As _FactionColors
    Public Ammo As _Ammo
    Public TroopWages As _TroopWages
    Public ReputationVillage As _ReputationVillage
    Public ReputationTown As _ReputationTown
    Public ReputationLady As _ReputationLady
    Public ReputationLord As _ReputationLord
    Public TaxInefficiency As _TaxInefficiency
    Public FiefIncome As _FiefIncome
    Public AssigningFiefs As _AssigningFiefs
    Public Misc As _Misc
    Public RightToRule As _RightToRule
    Public Sieges As _Sieges
    Public BattleMapSize As _BattleMapSize
    Public HonorOther As _HonorOther
    Public HonorQuests As _HonorQuests
    Public Merchants As _Merchants
    Public Skills As _Skills
    Public BanditInfestations As _BanditInfestations
    Public ImprovementEffects As _ImprovementEffects
    Public RecruitPrisoners As _RecruitPrisoners
    Public AILords As _AILords
    Public Reinforcements As _Reinforcements
    Public ProsperityVillage As _ProsperityVillage
    Public ProsperityGeneral As _ProsperityGeneral
    Public HowFiefsAreAwarded As _HowFiefsAreAwarded
    Public TournamentFrequency As _TournamentFrequency
    Public EnterpriseDetails As _EnterpriseDetails
    Public EnterpriseStart As _EnterpriseStart
    Public EnterprisePrices As _EnterprisePrices
    Public CompanionManagement As _CompanionManagement

#Region "Faction Colors"
    Partial Public Structure _FactionColors
        ''' <summary>
        ''' Eleven color strings, one per party or faction. Each is Nothing until assigned, because
        ''' String members of a structure start as Nothing. Only four of them (player party, player
        ''' kingdom, Swadia and Vaegirs) have matching field and ID properties below.
        ''' </summary>
        Public PlayerPartyColor, PlayerKingdomColor, SwadiaColor, VaegirsColor, KhergitKhanateColor, NordsColor, RhodoksColor, SarranidSultanateColor, OutlawsColor, DesertersColor, ManhuntersColor As String
        ''' <summary>
        ''' Returns 5 for each of the thirteen listed mod types. There is no Case Else, so any other
        ''' modType falls out of the Select and the getter returns the Integer default of 0. A
        ''' nonzero result therefore means the current mod type matched one of the listed labels.
        ''' </summary>
        Public ReadOnly Property PlayerPartyColorField() As Integer
            Get
                ' Matching is on the whole label text, so the double spaces after the colon and
                ' before the parenthesis must be reproduced exactly when a mod type is added here
                ' or in the sibling properties.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns the player party ID string for the current mod type. For example, with modType
        ''' set to the Native 1.143 label the result is the string ending in 629. Custom Commander
        ''' yields the one ending in 630, and M&amp;B Native 1.011 the one ending in 628.
        ''' </summary>
        Public ReadOnly Property PlayerPartyID() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567629"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567629"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567629"
                    ' Brytenwalda and the three Prophesy of Pendor entries return an empty string
                    ' here, while PlayerPartyColorField still returns 5 for them. The two
                    ' properties thus disagree on these mods, so a caller that needs both has to
                    ' test each one on its own.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567630"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567629"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567629"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567629"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "432345564227567629"
                    Case "M&B:  Native 1.011  (default)"
                        Return "432345564227567628"
                    ' Unlike the Integer properties, an unlisted mod type does not get a type
                    ' default here. It gets whatever frmMain.dummyString holds at the time of the
                    ' call.
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Same table as PlayerPartyColorField: 5 for every listed mod, and 0 for any other because
        ''' there is no Case Else.
        ''' </summary>
        Public ReadOnly Property PlayerKingdomColorField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select
            End Get
        End Property
        ''' <summary>
        ''' For each mod with a non-empty ID, this string is one greater in its last digits than
        ''' PlayerPartyID for the same mod. For example, Native 1.143 goes from 629 to 630, and
        ''' M&amp;B Native 1.011 from 628 to 629. The four ID properties keep this one-step sequence
        ''' for every such mod, so a new mod's entries can be checked against it.
        ''' </summary>
        Public ReadOnly Property PlayerKingdomID() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567630"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567630"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567630"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567631"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567630"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567630"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567630"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "432345564227567630"
                    Case "M&B:  Native 1.011  (default)"
                        Return "432345564227567629"
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 5 for all thirteen listed mod types and 0 otherwise, identical to the other
        ''' color-field properties.
        ''' </summary>
        Public ReadOnly Property SwadiaColorField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Continues the sequence one above PlayerKingdomID for the same mod. Native 1.143 gives
        ''' the string ending in 631 and Custom Commander the one ending in 632. Brytenwalda and the
        ''' three Prophesy of Pendor labels again return an empty string.
        ''' </summary>
        Public ReadOnly Property SwadiaID() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567631"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567631"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567631"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567632"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567631"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567631"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567631"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "432345564227567631"
                    Case "M&B:  Native 1.011  (default)"
                        Return "432345564227567630"
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Same fixed table as the other color-field properties: 5 for each listed label, and 0
        ''' when modType matches none of them.
        ''' </summary>
        Public ReadOnly Property VaegirsColorField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5
                    Case "WARBAND:  Native 1.134"
                        Return 5
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 5
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 5
                    Case "M&B:  Native 1.011  (default)"
                        Return 5
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Last step of the ID sequence. It ends in 632 for Native 1.143, 633 for Custom Commander
        ''' and 631 for M&amp;B Native 1.011. Unlisted mod types again fall back to
        ''' frmMain.dummyString.
        ''' </summary>
        Public ReadOnly Property VaegirsID() As String
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return "432345564227567632"
                    Case "WARBAND:  Native 1.134"
                        Return "432345564227567632"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return "432345564227567632"
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return ""
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "432345564227567633"
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "432345564227567632"
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return "432345564227567632"
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "432345564227567632"
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return ""
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return ""
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return "432345564227567632"
                    Case "M&B:  Native 1.011  (default)"
                        Return "432345564227567631"
                    Case Else
                        Return frmMain.dummyString
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Plain Boolean state with no logic attached in this structure; both start False until
        ''' something assigns them.
        ''' </summary>
        Public FactionColorSaveCompatEnabled, okToEnableFactionColorSaveCompat As Boolean
        ''' <summary>
        ''' Starts as Nothing rather than an empty string. Reading its Length before the first
        ''' assignment therefore throws, though &amp; concatenation treats Nothing as empty.
        ''' </summary>
        Public ColorChangeString As String
        ''' <summary>
        ''' Starts at 0 along with the rest of the structure and is never changed by any code in
        ''' this structure.
        ''' </summary>
        Public FactionColorStatementCount As Integer
    End Structure
#End Region

End Class
End Namespace
