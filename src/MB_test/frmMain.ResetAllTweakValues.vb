' Sets the tweak groups it lists back to a starting state by assigning the string literal "0" to
' each listed member and False to the four members written as Booleans. All of the work is in one
' Sub on frmMain, which visits the groups under Tweaks one With block at a time, from tournament
' bets through to companion management. No assignment reads another value and every value written
' is a constant, so the order of the blocks does not change the result and repeated calls write
' the same values. The method writes no member that it does not name.
Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Set Defaults"


#End Region

#Region "Other Functions"


    ''' <summary>
    ''' Takes no arguments and returns nothing, and has no branches, loops or error handling. If any
    ''' write throws, for example because Tweaks or one of its groups is Nothing, the reset stops
    ''' partway: groups before that point are already reset and later ones keep their old values.
    ''' </summary>
    Sub ResetAllTweakValues()
        ' A With statement evaluates its group expression once, and each dot-prefixed assignment
        ' inside writes to that result. The five bets each have Fieldname, Amount, Display and
        ' MinimumNeeded, so this block makes twenty writes.
        With Tweaks.TournamentBets
            ' The value written is the text "0", not an empty string or Nothing. Converting it to
            ' a number gives 0, but a test for an empty string will not treat it as blank.
            .Bet1Fieldname = "0"
            .Bet1Amount = "0"
            .Bet1Display = "0"
            .Bet1MinimumNeeded = "0"
            .Bet2Fieldname = "0"
            .Bet2Amount = "0"
            .Bet2Display = "0"
            .Bet2MinimumNeeded = "0"
            .Bet3Fieldname = "0"
            .Bet3Amount = "0"
            .Bet3Display = "0"
            .Bet3MinimumNeeded = "0"
            .Bet4Fieldname = "0"
            .Bet4Amount = "0"
            .Bet4Display = "0"
            .Bet4MinimumNeeded = "0"
            .Bet5Fieldname = "0"
            .Bet5Amount = "0"
            .Bet5Display = "0"
            .Bet5MinimumNeeded = "0"
        End With
        ' Rounds one to four each get seven members: Reward with its AfterWin, Intro and Intro2
        ' display members, and ToDefeat with its Intro and Intro2 members.
        With Tweaks.ArenaMeleeRewards
            .Round1Reward = "0"
            .Round1RewardDisplayAfterWin = "0"
            .Round1RewardDisplayIntro = "0"
            .Round1RewardDisplayIntro2 = "0"
            .Round1ToDefeat = "0"
            .Round1ToDefeatIntro = "0"
            .Round1ToDefeatIntro2 = "0"
            .Round2Reward = "0"
            .Round2RewardDisplayAfterWin = "0"
            .Round2RewardDisplayIntro = "0"
            .Round2RewardDisplayIntro2 = "0"
            .Round2ToDefeat = "0"
            .Round2ToDefeatIntro = "0"
            .Round2ToDefeatIntro2 = "0"
            .Round3Reward = "0"
            .Round3RewardDisplayAfterWin = "0"
            .Round3RewardDisplayIntro = "0"
            .Round3RewardDisplayIntro2 = "0"
            .Round3ToDefeat = "0"
            .Round3ToDefeatIntro = "0"
            .Round3ToDefeatIntro2 = "0"
            .Round4Reward = "0"
            .Round4RewardDisplayAfterWin = "0"
            .Round4RewardDisplayIntro = "0"
            .Round4RewardDisplayIntro2 = "0"
            .Round4ToDefeat = "0"
            .Round4ToDefeatIntro = "0"
            .Round4ToDefeatIntro2 = "0"
            ' Round five gets only its four reward members. This block writes no ToDefeat member
            ' for the fifth round.
            .Round5Reward = "0"
            .Round5RewardDisplayAfterWin = "0"
            .Round5RewardDisplayIntro = "0"
            .Round5RewardDisplayIntro2 = "0"
        End With
        ' Cattle movement is split across two groups: the move type here, and the speed with its
        ' two skill members in the next block.
        With Tweaks.CattleMoveType
            .MoveType = "0"
        End With
        With Tweaks.CattleMoveSpeed
            .MoveSpeed = "0"
            .RidingSkill = "0"
            .PathFindingSkill = "0"
        End With
        ' Morale keeps separate leadership members for the ordinary case and the king case. Both
        ' are reset along with the heroes member, so neither keeps an old value.
        With Tweaks.PartyMorale
            .MoraleNegatedByHeroes = "0"
            .MoraleFromLeadership = "0"
            .MoraleFromLeadershipKing = "0"
        End With
        With Tweaks.TournamentRenown
            .RenownForWin = "0"
            .RelationGainedWithTown = "0"
            .XPGained = "0"
        End With
        ' Divider-named members get the same "0" as every other text member. Nothing in this
        ' method gives any member a non-zero default.
        With Tweaks.VillageImprovementBuildTimes
            .Divider = "0"
            .DaysToAdd = "0"
            .EngiNumToSubtractFrom = "0"
            .EngiNumDivider = "0"
        End With
        With Tweaks.PartySize
            .BasePartySize = "0"
            .BonusForLeadership = "0"
            .RenownForMoreTroops = "0"
            .PayTroopsTimer = "0"
        End With
        ' This group mixes five text timers with the AddMeetToMenuAdded Boolean, which is the only
        ' non-text member here. The text and its flag are reset in the same block, to "0" and to
        ' False.
        With Tweaks.QuestRepeatTimersVillage
            .GrainDelivery = "0"
            .CattleDelivery = "0"
            .TrainVillagers = "0"
            .EldersRepeat = "0"
            .AddMeetToMenu = "0"
            .AddMeetToMenuAdded = False
        End With
        ' The mayor group has its own AddMeetToMenu text and AddMeetToMenuAdded flag, separate
        ' from the village group's pair, after seven quest entries. Each pair is reset only in its
        ' own block.
        With Tweaks.QuestsMayor
            .DeliverWineToTown = "0"
            .TroublesomeBandits = "0"
            .KidnappedGirl = "0"
            .MoveCattle = "0"
            .PersuadePeace = "0"
            .DealWithLooters = "0"
            .DealWithNightBandits = "0"
            .AddMeetToMenu = "0"
            .AddMeetToMenuAdded = False
        End With
        ' The lady and lord quest groups hold only text members: three for the lady and eighteen
        ' for the lord.
        With Tweaks.QuestsLady
            .DeliverMessageToPrisonerLord = "0"
            .DuelForLady = "0"
            .RescueLord = "0"
        End With
        With Tweaks.QuestsLord
            .BringBackSerfs = "0"
            .CaptureEnemyLord = "0"
            .CapturePrisoners = "0"
            .CollectDebt = "0"
            .CollectTaxes = "0"
            .DealWithBanditsAtVillage = "0"
            .DeliverMessage = "0"
            .DeliverMessageEnemyLord = "0"
            .EscortLady = "0"
            .FollowSpy = "0"
            .HuntDownFugitive = "0"
            .IncriminateCommander = "0"
            .KillMerchant = "0"
            .LendCompanion = "0"
            .LendSurgeon = "0"
            .MeetSpy = "0"
            .RaidCaravan = "0"
            .TrainTroops = "0"
        End With
        With Tweaks.FoodConsumption
            .EatingInterval = "0"
            .TroopsFed = "0"
        End With
        ' Escape chances are split by where the captured lord is: after battle, in a party, or in
        ' a town with or without a tower. A check interval makes five members in all.
        With Tweaks.EnemyLordEscapeCaptureRates
            .EscapeChanceAfterBattle = "0"
            .CheckInterval = "0"
            .EscapeChanceInParty = "0"
            .EscapeChanceInTownNoTower = "0"
            .EscapeChanceInTownWithTower = "0"
        End With
        ' Sizes come in Min and Max pairs for eight bandit kinds. After the reset both ends of
        ' each pair are "0", so minimum and maximum are equal.
        With Tweaks.BanditPartySizes
            .LootersMin = "0"
            .LootersMax = "0"
            .ManhuntersMin = "0"
            .ManhuntersMax = "0"
            .SteppeBanditsMin = "0"
            .SteppeBanditsMax = "0"
            .ForestBanditsMin = "0"
            .ForestBanditsMax = "0"
            .MountainBanditsMin = "0"
            .MountainBanditsMax = "0"
            .SeaRaidersBanditsMin = "0"
            .SeaRaidersBanditsMax = "0"
            .TundraBanditsMin = "0"
            .TundraBanditsMax = "0"
            .DesertBanditsMin = "0"
            .DesertBanditsMax = "0"

            ' The blank line separates the size pairs from the seven per-kind Parties members and
            ' SpawnTime. All of them belong to the same With block.
            .DesertBanditsParties = "0"
            .ForestBanditsParties = "0"
            .LootersParties = "0"
            .MountainBanditsParties = "0"
            .SeaRaidersParties = "0"
            .SteppeBanditsParties = "0"
            .TundraBanditsParties = "0"
            .SpawnTime = "0"
        End With
        ' Recruitment has a relation threshold, two troop caps, a divider and an add term, and two
        ' tier-related members. All seven are set to text.
        With Tweaks.TroopRecruitment
            .MinRelationForLargeRecruitment = "0"
            .MaxTroopsSmallRecruitment = "0"
            .MinTroops = "0"
            .LargeRecruitmentDivider = "0"
            .LargeRecruitmentAdd = "0"
            .ChanceOfGettingHigherTier = "0"
            .RelationPerTier = "0"
        End With
        With Tweaks.Prisoners
            .PrisonerSellValue = "0"
            .PrisonersPerLeadership = "0"
            ' TavernKeepersBuyPrisoners is the one Boolean in the Prisoners group. It is cleared
            ' to False, while its neighbours get the literal.
            .TavernKeepersBuyPrisoners = False
            .PrisonerLordRansomChance = "0"
            .PrisonerLordRansomTimer = "0"
        End With
        ' Ammunition has one member per item name, twenty-nine in all, including the numbered
        ' practice and arena variants. Each is assigned separately, with no loop or collection.
        With Tweaks.Ammo
            .ArenaArrows = "0"
            .ArenaArrows2 = "0"
            .Arrows = "0"
            .BarbedArrows = "0"
            .BodkinArrows = "0"
            .Bolts = "0"
            .Darts = "0"
            .HeavyThrowingAxes = "0"
            .Jarids = "0"
            .Javelins = "0"
            .KhergitArrows = "0"
            .LightThrowingAxes = "0"
            .PracticeArrows = "0"
            .PracticeArrows2 = "0"
            .PracticeBolts = "0"
            .PracticeBolts2 = "0"
            .PracticeDaggers = "0"
            .PracticeDaggers2 = "0"
            .PracticeJavelins = "0"
            .SteelBolts = "0"
            .ThrowingAxes = "0"
            .ThrowingDaggers = "0"
            .ThrowingKnives = "0"
            .ThrowingSpears = "0"
            .TutorialArrows = "0"
            .TutorialBolts = "0"
            .TutorialDaggers = "0"
            .WarDarts = "0"
            .Cartridges = "0"
        End With
        With Tweaks.TroopWages
            .BaseWageDivider = "0"
            .CompanionMultiplier = "0"
            .GarrisonDivider = "0"
            .MercenaryDivider = "0"
            .MercenaryMultiplier = "0"
            .MountedDivider = "0"
            ' MountedMuliplier is written exactly as the member is named. Any rename of that
            ' member must be matched here.
            .MountedMuliplier = "0"
            .ReductionPerLeadership = "0"
        End With
        ' Reputation is split into village, town, lady and lord groups. Members are keyed by quest
        ' and outcome, such as Accept, Success, Failed or Reject.
        With Tweaks.ReputationVillage
            .DeliverCattleAccept = "0"
            .DeliverCattleSuccess = "0"
            .DeliverGrainAccept = "0"
            .DeliverGrainSuccess = "0"
            .TrainPeasantsAccept = "0"
        End With
        With Tweaks.ReputationTown
            .BringPeaceAcceptMoney = "0"
            .BringPeaceDeclineMoney = "0"
            .BuyDrinks = "0"
            .DeliverWineSuccess = "0"
            .EscortCaravanSuccess = "0"
            .KidnappedGirlSuccess = "0"
            .LootersSuccess = "0"
            .MoveCattleSuccess = "0"
            .NightBanditsSuccess = "0"
            .TroublesomeBanditsSuccess = "0"
        End With
        With Tweaks.ReputationLady
            .DuelAccept = "0"
            .DuelFailed = "0"
            .DuelReject = "0"
            .DuelSuccess = "0"
            .EscortLadySuccess = "0"
            .RescueLordSuccess = "0"
        End With
        ' With fifty-six members, the lord reputation group is the largest block in the method. It
        ' covers quest outcomes, battle choices, and capture or rescue results.
        With Tweaks.ReputationLord
            .DealWithBanditsAccept = "0"
            .DealWithBanditsFailed = "0"
            .DealWithBanditsSuccess = "0"
            .FollowSpyAccept = "0"
            .FollowSpyCaptureBoth = "0"
            .FollowSpyCaptureFacilitator = "0"
            .FollowSpyCaptureNeither = "0"
            .FollowSpyCaptureSpy = "0"
            .IncriminateCommanderAccept = "0"
            .IncriminateCommanderFailed = "0"
            .IncriminateCommanderReject = "0"
            .IncriminateCommanderSuccess = "0"
            .MeetSpyAccept = "0"
            .MeetSpySuccess = "0"
            .RaidCaravanAccept = "0"
            .RaidCaravanFailed = "0"
            .RaidCaravanSuccess = "0"
            .SerfsFailed = "0"
            .SerfsLetGo = "0"
            .SerfsSuccess = "0"
            .AskForPardonAccept = "0"
            .AskForPardonReject = "0"
            .CaptureLordAccept = "0"
            .CaptureLordSuccess = "0"
            .CollectDebtAccept = "0"
            .CollectDebtSuccess = "0"
            .CollectTaxesAccept = "0"
            .CollectTaxesFailed = "0"
            .CollectTaxesSuccess = "0"
            .DeliverMessageAccept = "0"
            .DeliverMessageEnemySuccess = "0"
            .DeliverMessageFriendSuccess = "0"
            .DeliverMessageReject = "0"
            .KillFugitiveAccept = "0"
            .KillFugitiveFailed = "0"
            .KillFugitiveSuccessNoReward = "0"
            .KillFugitiveSuccessReward = "0"
            .KillMerchantLetGo = "0"
            .KillMerchantSuccess = "0"
            .TrainTroopsAccept = "0"
            .TrainTroopsSuccess = "0"
            .BattleAttackFriend = "0"
            .BattleAvoid = "0"
            .BattleCallOffAttack = "0"
            .BattleSurrenderOrDie = "0"
            .BringCattleAccept = "0"
            .BringCattleSuccess = "0"
            .CaptureLordFree = "0"
            .CaptureLordPrisoner = "0"
            .JoinClaimant = "0"
            .LendCompanion = "0"
            .ReportForCampaign = "0"
            .RescueLordFree = "0"
            .RescueLordPrisoner = "0"
            .ScoutAccept = "0"
            .ScoutSuccess = "0"
        End With
        ' Tax inefficiency has three tiers, Good, Average and Poor. Each tier has a
        ' CentersRequired and a PercentInefficiency member, and a MaxInefficiency cap makes seven
        ' writes.
        With Tweaks.TaxInefficiency
            .CentersRequiredAverage = "0"
            .CentersRequiredGood = "0"
            .CentersRequiredPoor = "0"
            .MaxInefficiency = "0"
            .PercentInefficiencyAverage = "0"
            .PercentInefficiencyGood = "0"
            .PercentInefficiencyPoor = "0"
        End With
        ' The three base incomes share the single Divider member that follows them.
        With Tweaks.FiefIncome
            .BaseIncomeTown = "0"
            .BaseIncomeVillage = "0"
            .BaseIncomeCastle = "0"
            .Divider = "0"
        End With
        ' MinChange and MaxChange both become "0", so the pair's bounds are equal after the reset.
        With Tweaks.AssigningFiefs
            .RelationGained = "0"
            .MinChange = "0"
            .MaxChange = "0"
        End With
        With Tweaks.Misc
            ' DisableStatLossFlag is set to the text "0", not to False. The CompanionManagement
            ' switches are reset the same way, unlike the four Boolean members elsewhere in this
            ' method.
            .DisableStatLossFlag = "0"
            .HoursToReadBook = "0"
            .MercenariesAvailableMin = "0"
            .MercenariesAvailableMax = "0"
            .MercenaryContractLengthInitial = "0"
            .MercenaryContractLengthRenew = "0"
            .RunAwayTimer = "0"
        End With
        With Tweaks.RightToRule
            .CompanionReturnsSpreadWord = "0"
            .CompanionReturnsWithLetter = "0"
            .MakePeace = "0"
            .RecruitLord = "0"
            .ResolveDisputeAborted = "0"
            ' GetMarried ends the RightToRule group. Like MakePeace above it, it is a member of
            ' this group only.
            .GetMarried = "0"
        End With
        With Tweaks.Sieges
            .LadderDivider = "0"
            ' LadderDividerText and SiegeTowerMultiplierText sit next to the members they are
            ' named after. Both get the same literal, so after this call each value and its Text
            ' member hold identical strings.
            .LadderDividerText = "0"
            .SiegeTowerMultiplier = "0"
            .SiegeTowerMultiplierText = "0"
            .SiegeTowerSpeedMultiplier = "0"
        End With
        ' Map size has one member for each of four terrains, Steppe, Plain, Snow and Desert, plus
        ' a Forest variant of each, eight in all.
        With Tweaks.BattleMapSize
            .Steppe = "0"
            .Plain = "0"
            .Snow = "0"
            .Desert = "0"
            .SteppeForest = "0"
            .PlainForest = "0"
            .SnowForest = "0"
            .DesertForest = "0"
        End With
        ' A MakePeace member appears in RightToRule, HonorOther and HonorQuests. These are three
        ' distinct members of different groups, and each is reset in its own block.
        With Tweaks.HonorOther
            .AbandonCauseOfPretender = "0"
            .AllowDefeatedLordFree = "0"
            .AllowPrisonerLordFree = "0"
            .AttackNoProvocation = "0"
            .BreakTruce = "0"
            .ConfirmRansomDemand = "0"
            .DeclareWar = "0"
            .IgnoreProvocation = "0"
            .MakePeace = "0"
            .RejectRansom = "0"
            .SelectNobleBackground = "0"
        End With
        With Tweaks.HonorQuests
            .CauseProvocation = "0"
            .DefeatBandits1 = "0"
            .DefeatBandits2 = "0"
            .DuelFailed = "0"
            .DuelSuccessNoReward = "0"
            .DuelSuccessReward = "0"
            .HuntDownFugitive = "0"
            .IncriminateRefuseSacrifice1 = "0"
            .IncriminateRefuseSacrifice2 = "0"
            .IncriminateReject = "0"
            .IncriminateSuccess = "0"
            .IntrigueAcceptBlame = "0"
            .IntrigueDeflectBlame = "0"
            .JoinFaction = "0"
            .MakePeace = "0"
        End With
        ' There are four merchant categories, Armor, Goods, Horse and Weapons, each with Max, Min
        ' and Threshold. After these twelve writes every category has an equal minimum and
        ' maximum.
        With Tweaks.Merchants
            .ArmorMax = "0"
            .ArmorMin = "0"
            .ArmorThreshold = "0"
            .GoodsMax = "0"
            .GoodsMin = "0"
            .GoodsThreshold = "0"
            .HorseMax = "0"
            .HorseMin = "0"
            .HorseThreshold = "0"
            .WeaponsMax = "0"
            .WeaponsMin = "0"
            .WeaponsThreshold = "0"
        End With
        ' Skills has one member per skill name, twenty-three in all, listed in alphabetical order.
        With Tweaks.Skills
            .Athletics = "0"
            .FirstAid = "0"
            .HorseArchery = "0"
            .InventoryManagement = "0"
            .Ironflesh = "0"
            .Leadership = "0"
            .Looting = "0"
            .Pathfinding = "0"
            .Persuasion = "0"
            .PowerDraw = "0"
            .PowerStrike = "0"
            .PowerThrow = "0"
            .PrisonerManagement = "0"
            .Riding = "0"
            .Shield = "0"
            .Spotting = "0"
            .Surgery = "0"
            .Tactics = "0"
            .Tracking = "0"
            .Trade = "0"
            .Trainer = "0"
            .WeaponMaster = "0"
            .WoundTreatment = "0"
        End With
        ' FarmersMax is written before FarmersMin, the reverse of the Min-then-Max order used for
        ' bandit sizes. The order has no effect, since both get the same literal.
        With Tweaks.BanditInfestations
            .BanditsMultiplier = "0"
            .BanditsDivider = "0"
            .ChanceForInfestation = "0"
            .FarmersMax = "0"
            .FarmersMin = "0"
        End With
        With Tweaks.ImprovementEffects
            .MillInitialProsperityIncrease = "0"
            .MillPermanentProsperityIncrease = "0"
            .SchoolRelationGained = "0"
            .SchoolRelationGainInterval = "0"
            .WatchTowerAdditionalLootingTime = "0"
            .WatchTowerAdditionalLootingTimeDivider = "0"
            .WatchTowerSpottingDistance = "0"
        End With
        With Tweaks.RecruitPrisoners
            .Modifier = "0"
            .MoraleLost = "0"
            .RecruitInterval = "0"
        End With
        ' AI lord party size combines a base, three bonuses, a divider, a level modifier, and
        ' per-troop and per-leadership rates. All eight are reset.
        With Tweaks.AILords
            .BasePartySize = "0"
            .BonusSizeForLeader = "0"
            .BonusSizeForMarshall = "0"
            .BonusSizeForEachCastle = "0"
            .Divider = "0"
            .LevelModifier = "0"
            .RenownPerTroop = "0"
            .SizePerLeadership = "0"
        End With
        ' Four battle kinds are covered: siege, standard battle, village raid and siege belfry.
        ' Each has a threshold and a wave count for both attackers and defenders, sixteen writes
        ' in all.
        With Tweaks.Reinforcements
            .SiegeThresholdAttackers = "0"
            .SiegeThresholdDefenders = "0"
            .SiegeWavesAttackers = "0"
            .SiegeWavesDefenders = "0"
            .StandardBattleThresholdAttackers = "0"
            .StandardBattleThresholdDefenders = "0"
            .StandardBattleWavesAttackers = "0"
            .StandardBattleWavesDefenders = "0"
            .VillageRaidThresholdAttackers = "0"
            .VillageRaidThresholdDefenders = "0"
            .VillageRaidWavesAttackers = "0"
            .VillageRaidWavesDefenders = "0"
            .SiegeBelfryThresholdAttackers = "0"
            .SiegeBelfryThresholdDefenders = "0"
            .SiegeBelfryWavesAttackers = "0"
            .SiegeBelfryWavesDefenders = "0"
        End With
        ' Village prosperity is a separate group from the general prosperity block that follows.
        ' It covers quest completions, farmer gain, gold terms and loss events.
        With Tweaks.ProsperityVillage
            .CompleteDeliverCattle = "0"
            .CompleteDeliverGrain = "0"
            .FarmerGain = "0"
            .FarmerGainChance = "0"
            .GoldPerIncrease = "0"
            .InfestedWithBandits = "0"
            .Looted = "0"
            .MinimumGold = "0"
        End With
        With Tweaks.ProsperityGeneral
            .CaravanCheck1 = "0"
            .CaravanCheck2 = "0"
            .ConqueredPlayerInvolved = "0"
            .ConqueredPlayerNotInvolved = "0"
            .LossUnderSiege = "0"
            .LossUnderSiegeChance = "0"
        End With
        ' Fief awarding is organised as Step1 to Step4, each with a Controversy member plus
        ' relation or renown terms. Steps two and three both split renown per center point into a
        ' multiplier and a divider.
        With Tweaks.HowFiefsAreAwarded
            .Step1Controversy = "0"
            .Step1RelationAssignedToSelf = "0"
            .Step2Controversy = "0"
            .Step2RenownPerCenterPointMultiplier = "0"
            .Step2RenownPerCenterPointDivider = "0"
            .Step3Controversy = "0"
            .Step3MinimumRelationship = "0"
            .Step3RenownPerCenterPointMultiplier = "0"
            .Step3RenownPerCenterPointDivider = "0"
            .Step4Controversy = "0"
            .Step4MinimumRelationship = "0"
            .NotAwardedCompensation = "0"
            .ScoreTown = "0"
            .ScoreVillageCastle = "0"
        End With
        ' MinDays and MaxDays both become "0", so the two bounds are equal after the reset.
        With Tweaks.TournamentFrequency
            .ChanceOfGettingTournament = "0"
            .MaxDays = "0"
            .MinDays = "0"
            .ThresholdForAddingTournament = "0"
        End With
        ' Nine enterprise kinds each have InitialCost, Overhead, Input and Output. The lines are
        ' grouped by field rather than by enterprise, so a new kind needs one line in each of the
        ' four runs.
        With Tweaks.EnterpriseDetails
            .BakeryInitialCost = "0"
            .BreweryInitialCost = "0"
            .TanneryInitialCost = "0"
            .WinePressInitialCost = "0"
            .OilPressInitialCost = "0"
            .IronworksInitialCost = "0"
            .WeaveryVelvetInitialCost = "0"
            .WeaveryWoolInitialCost = "0"
            .WeaveryLinenInitialCost = "0"
            .BakeryOverhead = "0"
            .BreweryOverhead = "0"
            .TanneryOverhead = "0"
            .WinePressOverhead = "0"
            .OilPressOverhead = "0"
            .IronworksOverhead = "0"
            .WeaveryVelvetOverhead = "0"
            .WeaveryWoolOverhead = "0"
            .WeaveryLinenOverhead = "0"
            .BakeryInput = "0"
            .BreweryInput = "0"
            .TanneryInput = "0"
            .WinePressInput = "0"
            .OilPressInput = "0"
            .IronworksInput = "0"
            .WeaveryVelvetInput = "0"
            .WeaveryWoolInput = "0"
            .WeaveryLinenInput = "0"
            .BakeryOutput = "0"
            .BreweryOutput = "0"
            .TanneryOutput = "0"
            .WinePressOutput = "0"
            .OilPressOutput = "0"
            .IronworksOutput = "0"
            .WeaveryVelvetOutput = "0"
            .WeaveryWoolOutput = "0"
            .WeaveryLinenOutput = "0"
            ' SaveCompatAdded is cleared to False, and SaveCompatStatementCount is set to "0" in
            ' the same block. The flag and the count beside it are always reset together.
            .SaveCompatAdded = False
            .SaveCompatStatementCount = "0"
        End With
        With Tweaks.EnterpriseStart
            .RelationshipFaction = "0"
            .RelationshipLord = "0"
            .RelationshipTown = "0"
            .TimeToStart = "0"
        End With
        With Tweaks.EnterprisePrices
            .OutputX = "0"
            .InputX = "0"
            .Input2X = "0"
        End With
        ' The companion switches are the last group written. Once they are set, the Sub returns
        ' with no further step.
        With Tweaks.CompanionManagement
            .DisableCompanionInteraction = "0"
            .DisableMoralityComplaints = "0"
            .DisablePersonalityComplaints = "0"
            .DisablePostBattleComplaints = "0"
            .PreventCompanionsFromLeaving = "0"
            .WeHangDeserters = "0"
        End With
    End Sub

#End Region

End Class
End Namespace
