' Holds the settings catalogue for every tweak as one public field per tweak category, each typed
' by its own nested structure. `_ModNotes` maps a mod-type label to a user-facing compatibility
' note through a string `Select Case`. `_TournamentBets` pairs string fields for up to five bets
' with read-only properties. Those properties look up `frmMain.modType` and return a fixed integer
' field position for the first bet's name, amount and display text. Nothing here caches the
' selected mod type, so every lookup follows whatever `frmMain.modType` holds at the moment it is
' read.
Namespace TweakMB
Partial Public Class Tweak

    ''' <summary>
    ''' Declared as the `_ModNotes` structure, so reading a note needs no setup: the indexer
    ''' computes its text from the key alone and uses no field values.
    ''' </summary>
    Public ModNotes As _ModNotes
    ''' <summary>
    ''' `_TournamentBets` is a structure, so `Tweak.TournamentBets.Bet1Amount = x` changes this
    ''' instance in place. Copying the field to a local and editing the copy leaves the `Tweak`
    ''' unchanged.
    ''' </summary>
    Public TournamentBets As _TournamentBets
    ''' <summary>
    ''' Each of the remaining fields is declared the same way as the two above, with one structure
    ''' per tweak category, and each starts at its structure's default value until something assigns
    ''' it.
    ''' </summary>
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
    Public ImprovementBuildingsWFS As _ImprovementBuildingsWFS

#Region "Mod Notes"

    ''' <summary>
    ''' Carries no data of its own. The text comes entirely from the key passed to the indexer, so
    ''' two instances always give the same answer for the same key.
    ''' </summary>
    Public Structure _ModNotes
        ''' <summary>
        ''' Being the default property lets callers index the field directly, as in
        ''' `ModNotes(label)`, instead of writing `ModNotes.Notes(label)`.
        ''' </summary>
        Default Public ReadOnly Property Notes(ByVal modType As String) As String
            Get
                ' Matches on the exact label text, including the double space after the colon. A
                ' label with any other spacing or suffix falls to `Case Else`; for example,
                ' "WARBAND:  Native 1.143  (default)" is not one of the keys listed here.
                Select Case modType
                    ' The two native-game labels at the top of the list return the same one-line
                    ' note.
                    Case "WARBAND:  Native 1.143"
                        Return "All tweaks should be working with Warband Native!"
                    Case "WARBAND:  Native 1.134"
                        Return "All tweaks should be working with Warband Native!"
                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' Each paragraph is joined with `vbNewLine & vbNewLine`, so the returned
                        ' text shows a blank line between paragraphs when placed in a multi-line
                        ' text box.
                        Return "1257 AD makes numerous changes to the original Native code. As a result, there are several tweaks that will not work with this mod (see below). " & vbNewLine & vbNewLine & _
                               "Note: The building time for improvements will be about half of what TweakMB displays in the table of estimated build times." & vbNewLine & vbNewLine & _
                               "The following tweaks are intentionally disabled in this tweak database: " & vbNewLine & vbNewLine & _
                               "1)  Add ""Meet with Elder/Guildmaster"" to menu (already built in to mod)" & vbNewLine & vbNewLine & _
                               "2)  Most troop wage tweaks (mod handles differently from Native)" & vbNewLine & vbNewLine & _
                               "3)  Bandit party limits (too many new parties in mod)" & vbNewLine & vbNewLine & _
                               "4)  ""We hang deserters in this company"" (already built in to mod)" & vbNewLine & vbNewLine & _
                               "5)  Enemy run-away time (not sure which one the mod uses)" & vbNewLine & vbNewLine & _
                               "6)  Player's Kingdom color (mod handles differently from Native)"
                    ' The first of three labels for the same mod family. This one lacks the
                    ' reinforcement-wave paragraph that the next two labels include; the other
                    ' paragraphs are the same.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return "Brytenwalda makes numerous changes to the original Native code. As a result, there are several tweaks that will not work with this mod (see below). " & vbNewLine & vbNewLine & _
                               "The following tweaks are intentionally disabled in this tweak database: " & vbNewLine & vbNewLine & _
                               "1)  Add ""Meet with Elder/Guildmaster"" to menu (already built in to mod)" & vbNewLine & vbNewLine & _
                               "2)  Party size/morale (mod handles differently from Native)" & vbNewLine & vbNewLine & _
                               "3)  Bandit party limits (too many new parties in mod)"
                    ' This text and the next case's text are identical. Editing one without the
                    ' other makes the notes for the two labels diverge.
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return "Brytenwalda makes numerous changes to the original Native code. As a result, there are several tweaks that will not work with this mod (see below). " & vbNewLine & vbNewLine & _
                               "Reinforcement waves - The value for standard battle attacker waves is the same value that will be used for defenders, as well as for village raids. The standard battle waves require a new game to go into effect." & vbNewLine & vbNewLine & _
                               "The following tweaks are intentionally disabled in this tweak database: " & vbNewLine & vbNewLine & _
                               "1)  Add ""Meet with Elder/Guildmaster"" to menu (already built in to mod)" & vbNewLine & vbNewLine & _
                               "2)  Party size/morale (mod handles differently from Native)" & vbNewLine & vbNewLine & _
                               "3)  Bandit party limits (too many new parties in mod)"
                    ' Same text as the case above; keep the two in step when changing either.
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return "Brytenwalda makes numerous changes to the original Native code. As a result, there are several tweaks that will not work with this mod (see below). " & vbNewLine & vbNewLine & _
                               "Reinforcement waves - The value for standard battle attacker waves is the same value that will be used for defenders, as well as for village raids. The standard battle waves require a new game to go into effect." & vbNewLine & vbNewLine & _
                               "The following tweaks are intentionally disabled in this tweak database: " & vbNewLine & vbNewLine & _
                               "1)  Add ""Meet with Elder/Guildmaster"" to menu (already built in to mod)" & vbNewLine & vbNewLine & _
                               "2)  Party size/morale (mod handles differently from Native)" & vbNewLine & vbNewLine & _
                               "3)  Bandit party limits (too many new parties in mod)"
                    ' Lists three disabled tweaks and has no lead paragraph, unlike the larger-mod
                    ' notes above.
                    Case "WARBAND:  Custom Commander 1.326"
                        Return "The following tweaks are intentionally disabled in this tweak database: " & vbNewLine & vbNewLine & _
                               "1)  Add ""Meet with Elder/Guildmaster"" to menu (already built in to mod)" & vbNewLine & vbNewLine & _
                               "2)  Reinforcement waves/thresholds (mod has built in options for handling this)" & vbNewLine & vbNewLine & _
                               "3)  ""We hang deserters in this company"" (already built in to mod)"
                    ' The shortest disabled list: a single menu tweak.
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return "The following tweaks are intentionally disabled in this tweak database: " & vbNewLine & vbNewLine & _
                               "1)  Add ""Meet with Elder/Guildmaster"" to menu (already built in to mod)"
                    ' This label and the next share their first paragraphs. The second label adds
                    ' a fourth disabled item about merchant thresholds and gold.
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        ' The note describes a worked rule for the user: a displayed value of 5
                        ' would add 5 × 4 = 20 to current morale in that mod.
                        Return "This tweak database will work with both Floris Expanded and Basic." & vbNewLine & vbNewLine & _
                               "Note: The ""morale loss for each hero"" actually increases your morale in this mod. The value you see displayed is multiplied by 4 and added to your current morale." & vbNewLine & vbNewLine & _
                               "The following tweaks are intentionally disabled in this tweak database: " & vbNewLine & vbNewLine & _
                               "1)  Add ""Meet with Elder/Guildmaster"" to menu (already built in to mod)" & vbNewLine & vbNewLine & _
                               "2)  Reinforcement waves/thresholds (mod has built in options for handling this)" & vbNewLine & vbNewLine & _
                               "3)  ""We hang deserters in this company"" (already built in to mod)"
                    ' Differs from the previous case only by the extra fourth entry at the end of
                    ' the list.
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return "This tweak database will work with both Floris Expanded and Basic." & vbNewLine & vbNewLine & _
                               "Note: The ""morale loss for each hero"" actually increases your morale in this mod. The value you see displayed is multiplied by 4 and added to your current morale." & vbNewLine & vbNewLine & _
                               "The following tweaks are intentionally disabled in this tweak database: " & vbNewLine & vbNewLine & _
                               "1)  Add ""Meet with Elder/Guildmaster"" to menu (already built in to mod)" & vbNewLine & vbNewLine & _
                               "2)  Reinforcement waves/thresholds (mod has built in options for handling this)" & vbNewLine & vbNewLine & _
                               "3)  ""We hang deserters in this company"" (already built in to mod)" & vbNewLine & vbNewLine & _
                               "4)  Merchant thresholds/gold (mod handles differently in this version)"
                    ' The first of four labels whose returned text is identical, character for
                    ' character. A wording change must be repeated in all four cases to keep them
                    ' consistent.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return "Prophecy of Pendor is a very large mod that changes many parts of the standard game. Some of the tweak descriptions in TweakMB may not match exactly what is actually in the mod, but the tweaks themselves should still work. Please see the other notes below:" & vbNewLine & vbNewLine & _
                               "Fief income - Prosperity can go over 100 in this mod. The income values TweakMB shows in the Fief Income table are only about 1/5th of what you will actually receive in game, assuming you set the prosperity level correctly." & vbNewLine & vbNewLine & _
                               "Disable companion interaction - Several references to this tweak have been removed in this mod, so it may not work fully as expected" & vbNewLine & vbNewLine & _
                               "The following tweaks are intentionally disabled in this tweak database: " & vbNewLine & vbNewLine & _
                               "1)  Add ""Meet with Elder"" to menu (already built in to mod)" & vbNewLine & vbNewLine & _
                               "2)  ""We hang deserters in this company"" (not able to locate)" & vbNewLine & vbNewLine & _
                               "3)  Bandit parties/spawn time (easy enough to tweak, but a whole new form would have to be designed to accomodate the new parties)" & vbNewLine & vbNewLine & _
                               "4)  Several prosperity tweaks (not able to locate)" & vbNewLine & vbNewLine & _
                               "5)  Enemy run-away time (not sure which one the mod uses)"
                    ' Same text as the case above.
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return "Prophecy of Pendor is a very large mod that changes many parts of the standard game. Some of the tweak descriptions in TweakMB may not match exactly what is actually in the mod, but the tweaks themselves should still work. Please see the other notes below:" & vbNewLine & vbNewLine & _
                               "Fief income - Prosperity can go over 100 in this mod. The income values TweakMB shows in the Fief Income table are only about 1/5th of what you will actually receive in game, assuming you set the prosperity level correctly." & vbNewLine & vbNewLine & _
                               "Disable companion interaction - Several references to this tweak have been removed in this mod, so it may not work fully as expected" & vbNewLine & vbNewLine & _
                               "The following tweaks are intentionally disabled in this tweak database: " & vbNewLine & vbNewLine & _
                               "1)  Add ""Meet with Elder"" to menu (already built in to mod)" & vbNewLine & vbNewLine & _
                               "2)  ""We hang deserters in this company"" (not able to locate)" & vbNewLine & vbNewLine & _
                               "3)  Bandit parties/spawn time (easy enough to tweak, but a whole new form would have to be designed to accomodate the new parties)" & vbNewLine & vbNewLine & _
                               "4)  Several prosperity tweaks (not able to locate)" & vbNewLine & vbNewLine & _
                               "5)  Enemy run-away time (not sure which one the mod uses)"
                    ' Same text again. The label itself names a version range, and that whole
                    ' range string is the key.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return "Prophecy of Pendor is a very large mod that changes many parts of the standard game. Some of the tweak descriptions in TweakMB may not match exactly what is actually in the mod, but the tweaks themselves should still work. Please see the other notes below:" & vbNewLine & vbNewLine & _
                               "Fief income - Prosperity can go over 100 in this mod. The income values TweakMB shows in the Fief Income table are only about 1/5th of what you will actually receive in game, assuming you set the prosperity level correctly." & vbNewLine & vbNewLine & _
                               "Disable companion interaction - Several references to this tweak have been removed in this mod, so it may not work fully as expected" & vbNewLine & vbNewLine & _
                               "The following tweaks are intentionally disabled in this tweak database: " & vbNewLine & vbNewLine & _
                               "1)  Add ""Meet with Elder"" to menu (already built in to mod)" & vbNewLine & vbNewLine & _
                               "2)  ""We hang deserters in this company"" (not able to locate)" & vbNewLine & vbNewLine & _
                               "3)  Bandit parties/spawn time (easy enough to tweak, but a whole new form would have to be designed to accomodate the new parties)" & vbNewLine & vbNewLine & _
                               "4)  Several prosperity tweaks (not able to locate)" & vbNewLine & vbNewLine & _
                               "5)  Enemy run-away time (not sure which one the mod uses)"
                    ' Last of the four identical notes for this mod family.
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return "Prophecy of Pendor is a very large mod that changes many parts of the standard game. Some of the tweak descriptions in TweakMB may not match exactly what is actually in the mod, but the tweaks themselves should still work. Please see the other notes below:" & vbNewLine & vbNewLine & _
                               "Fief income - Prosperity can go over 100 in this mod. The income values TweakMB shows in the Fief Income table are only about 1/5th of what you will actually receive in game, assuming you set the prosperity level correctly." & vbNewLine & vbNewLine & _
                               "Disable companion interaction - Several references to this tweak have been removed in this mod, so it may not work fully as expected" & vbNewLine & vbNewLine & _
                               "The following tweaks are intentionally disabled in this tweak database: " & vbNewLine & vbNewLine & _
                               "1)  Add ""Meet with Elder"" to menu (already built in to mod)" & vbNewLine & vbNewLine & _
                               "2)  ""We hang deserters in this company"" (not able to locate)" & vbNewLine & vbNewLine & _
                               "3)  Bandit parties/spawn time (easy enough to tweak, but a whole new form would have to be designed to accomodate the new parties)" & vbNewLine & vbNewLine & _
                               "4)  Several prosperity tweaks (not able to locate)" & vbNewLine & vbNewLine & _
                               "5)  Enemy run-away time (not sure which one the mod uses)"
                    ' The labels with this second prefix have their own notes, separate from the
                    ' first prefix's native entry.
                    Case "WF&S:  Native 1.143"
                        Return "Most of the WF&S tweaks should be working with 1.143, although there may still be a few that are disabled."
                    ' Names the few tweaks reported as working for this older range; everything
                    ' else is described as disabled.
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return "The vast majority of WF&S tweaks will be disabled until the module system is released. However, a small handful of tweaks are currently working, including battle continuation, disable companion complaints/leaving, party size/morale, tavern keepers buy prisoners, and faction colors."
                    ' The third prefix's label gets a note saying the tweaks tied to the other
                    ' game line are disabled.
                    Case "M&B:  Native 1.011"
                        Return "Most tweaks should be working with M&B Native. Some Warband-only tweaks will be disabled (ie, enterprise tweaks, fief income tweaks, etc)."
                    ' Any label not listed above, including an empty string or `Nothing`, gets
                    ' this placeholder instead of an error, so callers can always show the result
                    ' directly.
                    Case Else : Return "(no notes for this tweak database)"
                End Select
            End Get
        End Property
        ''' <summary>
        ''' VB rejects a structure that has no instance field or event, and a property alone does
        ''' not count. This unused Boolean satisfies that rule so `_ModNotes` can be declared as a
        ''' structure.
        ''' </summary>
        Private filler As Boolean       '_required by VB when a structure that is empty (contains only subs or functions) is used with the module aspect of this program_
    End Structure

#End Region

#Region "Multiple Fields"

    Partial Public Structure _TournamentBets
        ''' <summary>
        ''' Like every `String` field of the structure, it is `Nothing` until assigned.
        ''' </summary>
        Public Bet1Fieldname As String      '_the name of the first fieldname that should be changed if this is a multiple field tweak_
        ''' <summary>
        ''' Gives the position of the bet-1 field name within a tweak record. Every listed label
        ''' currently returns the same value, 1.
        ''' </summary>
        Public ReadOnly Property Bet1FieldnameField() As Integer
            Get
                ' Reads `frmMain.modType` on every call, so the result changes as soon as that
                ' value changes.
                Select Case frmMain.modType
                    ' These keys carry the "  (default)" suffix on the default labels, so the
                    ' strings must match `frmMain.modType` exactly for a case to hit.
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
                    ' A label outside this list matches no case, so the getter ends without a
                    ' `Return` and yields the `Integer` default of 0. Callers receive 0 rather
                    ' than an error.
                    Case "M&B:  Native 1.011  (default)" : Return 1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Example format: the text "5|20" would mean the old value 5 is replaced by 20. Splitting
        ''' on "|" gives the old value at index 0 and the new one at index 1.
        ''' </summary>
        Public Bet1Amount As String      '_a "|" separated list with the old value followed by the new value_
        ''' <summary>
        ''' Position of the bet-1 amount within the record. It is 10 for every listed label and 0
        ''' for an unlisted one, as with the field-name lookup above.
        ''' </summary>
        Public ReadOnly Property Bet1AmountField() As Integer
            Get
                ' Uses the same label keys as the other lookups. Adding a new mod type means
                ' adding a case to each of these three properties, or that type silently gets 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 10
                    Case "WARBAND:  Native 1.134" : Return 10
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 10
                    Case "WARBAND:  Brytenwalda 1.332" : Return 10
                    Case "WARBAND:  Brytenwalda 1.335" : Return 10
                    Case "WARBAND:  Brytenwalda 1.36" : Return 10
                    Case "WARBAND:  Custom Commander 1.326" : Return 10
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 10
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 10
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 10
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 10
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 10
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 10
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 10
                    Case "WF&S:  Native 1.143  (default)" : Return 10
                    Case "WF&S:  Native 1.138 - 1.139" : Return 10
                    Case "M&B:  Native 1.011  (default)" : Return 10
                End Select
            End Get
        End Property
        Public Bet1Display As String        '_the portion of the display string that needs to be modifed, such as "combination|50"_
        ''' <summary>
        ''' Position of the bet-1 display text, 11 for every listed label. An unmatched label again
        ''' yields 0, which collides with no real position returned here since the listed values are
        ''' 1, 10 and 11.
        ''' </summary>
        Public ReadOnly Property Bet1DisplayField() As Integer
            Get
                ' The selection logic is the same as the two properties above; only the returned
                ' number differs.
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
        ''' Stays `Nothing` when the bet has no minimum, because structure string fields are not
        ''' initialised to an empty string.
        ''' </summary>
        Public Bet1MinimumNeeded As String      '_if this field is used, there may be a minimum value (gold, units, follwers, etc) the player needs to acquire before entering the bet_

        ''' <summary>
        ''' Bets 2 to 5 repeat bet 1's four-field shape, but this declaration gives them no position
        ''' properties. Only bet 1 has its record positions computed here.
        ''' </summary>
        Public Bet2Fieldname As String
        Public Bet2Amount As String
        Public Bet2Display As String
        Public Bet2MinimumNeeded As String

        ''' <summary>
        ''' Third bet, with the same four strings: field name, "old|new" amount, display fragment
        ''' and optional minimum.
        ''' </summary>
        Public Bet3Fieldname As String
        Public Bet3Amount As String
        Public Bet3Display As String
        Public Bet3MinimumNeeded As String

        ''' <summary>
        ''' Fourth bet, same layout as the others.
        ''' </summary>
        Public Bet4Fieldname As String
        Public Bet4Amount As String
        Public Bet4Display As String
        Public Bet4MinimumNeeded As String

        ''' <summary>
        ''' Fifth and last bet slot, so the structure holds at most five bets unless another partial
        ''' declaration adds more members.
        ''' </summary>
        Public Bet5Fieldname As String
        Public Bet5Amount As String
        Public Bet5Display As String
        Public Bet5MinimumNeeded As String
    End Structure

#End Region

End Class
End Namespace
