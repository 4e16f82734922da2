Imports System.IO
Imports System.Data.OleDb

Namespace MB_test
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Form Controls"
    ''' <summary>
    ''' Container that Dispose empties. Anything added to it is disposed together with the form, and
    ''' it stays Nothing if nothing was ever added.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Public panSettings As ucSettings
    Private panCattle As ucCattle
    Private panArena As ucArena
    Private panPartySize As ucPartySize
    Private panVillageImprovements As ucVillageImprovements
    Private panQuestsVillage As ucQuestsVillage
    Private panFoodConsumption As ucFoodConsumption
    Private panEnemyLordEscapeCaptureRates As ucEnemyLordEscapeCaptureRates
    Private panQuestsMayor As ucQuestsMayor
    Private panPartySizeBandits As ucPartySizeBandits
    Private panTroopRecruitment As ucTroopRecruitment
    Private panPrisoners As ucPrisoners
    Private panFactionColors As ucFactionColors
    Private panAmmo As ucAmmo
    Private panTroopWages As ucTroopWages
    Private panReputationVillage As ucReputationVillage
    Private panReputationTown As ucReputationTown
    Private panReputationLady As ucReputationLady
    Private panReputationLord1 As ucReputationLord
    Private panReputationLord2 As ucReputationLord2
    Private panReputationLord3 As ucReputationLord3
    Private panTaxInefficiency As ucTaxInefficiency
    Private panFiefIncome As ucFiefIncome
    Private panAssigningFiefs As ucAssigningFiefs
    Private panMisc As ucMisc
    Private panQuestsLady As ucQuestsLady
    Private panQuestsLord As ucQuestsLord
    Private panRightToRule As ucRightToRule
    Private panSieges As ucSieges
    Private panBattleMapSize As ucBattleMapSize
    Private panHonorQuests As ucHonorQuests
    Private panHonorOther As ucHonorOther
    Private panMerchants As ucMerchants
    Private panBattlesContinue As ucBattlesContinue
    Private panSkills As ucSkills
    Private panBanditInfestations As ucBanditInfestations
    Private panImprovementEffects As ucImprovementEffects
    Private panRecruitPrisoners As ucRecruitPrisoners
    Private panAILords As ucAILords
    Private panReinforcements As ucReinforcements
    Private panProsperityVillage As ucProsperityVillage
    Private panProsperityGeneral As ucProsperityGeneral
    Private panHowFiefsAreAwarded As ucHowFiefsAreAwarded
    Private panTournamentFrequency As ucTournamentFrequency
    Private panEnterpriseStart As ucEnterpriseStart
    Private panEnterpriseDetail As ucEnterpriseDetail
    Private panEnterprisePrices As ucEnterprisePrices
    Private panChooseQuestFromMenu As ucChooseQuestFromMenu
    Private panCompanionManagement As ucCompanionManagement
    Private panBlank As ucBlank

    Private panGettingStarted As ucGettingStarted
    Public panLog As ucLog

    Private defaultPanelPoint As Point
    Private defaultPanelSize As Size
#End Region

#Region " Variables"
    'public for debugging ucTest
    Public modulePath As String  'stores folder name where we have the .txt files
    ''' <summary>
    ''' modulePath, moduleName and modType start out as Nothing, not an empty string, until a module
    ''' load assigns them.
    ''' </summary>
    Public moduleName As String  'stores name of module we're editing
    Public modType As String     'stores module type: vanilla, warband, wfas
    Public modTypeTemp As String     'holds last module typewhen we do a load setup, to be able to test and rollback failed loads
    ''' <summary>
    ''' Module state flags start out False, as VB Boolean fields do, until code sets them. A fresh
    ''' form therefore reads as nothing loaded and no backup made.
    ''' </summary>
    Public moduleLoaded As Boolean
    Public backupSuccessful As Boolean
    Public continueSave As Boolean

    'flag to set sub modules when we change module types
    Public warbandModule As Boolean
    ''' <summary>
    ''' Starts out False like warbandModule, so a fresh form has neither sub module flag raised.
    ''' </summary>
    Public wfasModule As Boolean
    Public okToChangePlayerKingdomColor As Boolean
    Public dummyString As String


    '****************     NOTE   ***************
    'if we exceed the column width the program will fail to load without any error message and will hide on you
    'if we are trying to do any load/save/everything and Lang files might have changed -- especially vanilla, close module, reopen module
    Private maxFields As Integer      'used throughout program to add fields to Tweak file.  Careful if change Tweak file format!!!
    Private EFCs As EFC    'use to go through the LineIDs to find the right lineID to add EFCs to (spoiler type).
    Private LineIDs As LineID  'basically the "indexer" file, stores selected entries in the user coontrol disply forms, used to do all the load and save functions
    Private LineIDsVanilla As LineID  'these are the lineids to set as defaults.
    Private LineIDsWarband As LineID  'these are the lineids to set as defaults.
#End Region

    'these will be a temp for now to test the ammo class in the 2 grid controls
    Private panItemTest As ucItemTest
    Private panReloadTest As ucReloadTest
    Private ammoTable As DataTable
    Private reloadTable As DataTable

    'put this flag up to make sure we don't try to save before everything is loaded.  .vb module file won't load correctly if try to save while they're loading.
    Public loadSuccessful As Boolean

    Public doGridValidation As Boolean

    ''' <summary>
    ''' Marked non-user code so the debugger steps over this method under Just My Code. Breakpoints
    ''' set here can be skipped.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are only touched when disposing is True. On the finalizer path
            ' (False) they may already be collected, so only the base class runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal sits in the Finally so the form still releases its own handle and
            ' child controls even if disposing the components container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
