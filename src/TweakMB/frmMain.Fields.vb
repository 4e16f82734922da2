' Holds the main form's shared state: one page instance for each settings user control, created as
' the form is constructed, plus public flags and names that other code reads and sets while a
' module is loaded and saved. The constructor builds the designer layout, and Dispose releases the
' designer's component container before the base form tears down.
Option Explicit On
Option Strict On
Option Infer Off

Namespace TweakMB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer components register with this container, and Dispose releases them through it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Public Const CURRENT_TWEAKMB_VERSION As String = "5.03"

    ''' <summary>
    ''' Field initializers run before the constructor body, so every page already exists when
    ''' InitializeComponent runs. They are Public so other code can reach each page's controls
    ''' through the form.
    ''' </summary>
    Public panSettings As New ucSettings
    Public panCattle As New ucCattle
    Public panArena As New ucArena
    Public panPartySize As New ucPartySize
    Public panVillageImprovements As New ucVillageImprovements
    Public panQuestsVillage As New ucQuestsVillage
    Public panFoodConsumption As New ucFoodConsumption
    Public panEnemyLordEscapeCaptureRates As New ucEnemyLordEscapeCaptureRates
    Public panQuestsMayor As New ucQuestsMayor
    Public panPartySizeBandits As New ucPartySizeBandits
    Public panTroopRecruitment As New ucTroopRecruitment
    Public panPrisoners As New ucPrisoners
    Public panFactionColors As New ucFactionColors
    Public panAmmo As New ucAmmo
    Public panTroopWages As New ucTroopWages
    Public panReputationVillage As New ucReputationVillage
    Public panReputationTown As New ucReputationTown
    Public panReputationLady As New ucReputationLady
    Public panReputationLord1 As New ucReputationLord
    Public panReputationLord2 As New ucReputationLord2
    Public panReputationLord3 As New ucReputationLord3
    Public panTaxInefficiency As New ucTaxInefficiency
    Public panFiefIncome As New ucFiefIncome
    Public panAssigningFiefs As New ucAssigningFiefs
    Public panMisc As New ucMisc
    Public panQuestsLady As New ucQuestsLady
    Public panQuestsLord As New ucQuestsLord
    Public panRightToRule As New ucRightToRule
    Public panSieges As New ucSieges
    Public panBattleMapSize As New ucBattleMapSize
    Public panHonorQuests As New ucHonorQuests
    Public panHonorOther As New ucHonorOther
    Public panMerchants As New ucMerchants
    Public panBattlesContinue As New ucBattlesContinue
    Public panSkills As New ucSkills
    Public panBanditInfestations As New ucBanditInfestations
    Public panImprovementEffects As New ucImprovementEffects
    Public panRecruitPrisoners As New ucRecruitPrisoners
    Public panAILords As New ucAILords
    Public panReinforcements As New ucReinforcements
    Public panProsperityVillage As New ucProsperityVillage
    Public panProsperityGeneral As New ucProsperityGeneral
    Public panHowFiefsAreAwarded As New ucHowFiefsAreAwarded
    Public panTournamentFrequency As New ucTournamentFrequency
    Public panEnterpriseStart As New ucEnterpriseStart
    Public panEnterpriseDetail As New ucEnterpriseDetail
    Public panEnterprisePrices As New ucEnterprisePrices
    Public panChooseQuestFromMenu As New ucChooseQuestFromMenu
    Public panCompanionManagement As New ucCompanionManagement
    Public panBanditMaxParties As New ucBanditMaxParties
    Public panBattleMisc As New ucBattleMisc
    Public panResting As New ucResting
    Public panBlank As New ucBlank
    Public panGettingStarted As New ucGettingStarted
    Public panLog As New ucLog


    ''' <summary>
    ''' Both start as (0,0) and empty until code assigns them.
    ''' </summary>
    Private defaultPanelPoint As New Point
    Private defaultPanelSize As New Size

    Public moduleName As String
    Public modType As String
    Public modTypeTemp As String
    ''' <summary>
    ''' These flags start False, so nothing counts as loaded, backed up or ready to save until code
    ''' sets them.
    ''' </summary>
    Public moduleLoaded As Boolean = False
    Public backupSuccessful As Boolean = False
    Public continueSave As Boolean = False
    Public warbandModule As Boolean = False
    Public wfasModule As Boolean = False
    ''' <summary>
    ''' Unlike the flags above, this one starts True and allows kingdom color changes until cleared.
    ''' </summary>
    Public okToChangePlayerKingdomColor As Boolean = True
    Public dummyString As String = "~|{}:<>~|{}:<>~|{}:<>"

    Private maxFields As Integer = 9999999

    Private EFCs As New EFC
    Public Tweaks As New Tweak
    ''' <summary>
    ''' Three separate instances are created, so each holds its own state rather than sharing one.
    ''' </summary>
    Private LineIDs As New LineID
    Private LineIDsVanilla As New LineID
    Private LineIDsWarband As New LineID

    Public panItemTest As New ucItemTest

    Public panReloadTest As New ucReloadTest

    Public panImprovementsBuildingsWFS As New ucImprovementsBuildingsWFS

    ''' <summary>
    ''' Starts False and is set only by code that assigns it.
    ''' </summary>
    Public loadSuccessful As Boolean = False

    Public doGridValidation As Boolean = False

    ''' <summary>
    ''' Builds the layout after all field initializers have created the pages above.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally ensures the base form's Dispose still runs even if releasing the components
        ' throws.
        Try
            ' When disposing is False, the call comes from finalization, where other managed
            ' objects must not be touched, so only the base cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class


End Namespace
