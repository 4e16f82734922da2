Namespace TweakMB
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Variables"
    'Create a new panel for each "tweak panel"

    'This variable is used as the container for the correct instance of Tweak.xml, based on the Warband/WFAS version the user is tweaking.
    'These are the variables the correct Line ID information will follow; used for the creation of simple_triggers.txt

#End Region

#Region "Functions"

    'This subroutine is used to find return values on the form based on the inputted value, used for the IFP tournament chance calculation.
    Sub FindValue(ByVal valueToFind As Integer)

        'Declare variables
        Dim mynumber As Double
        'FromValue is the value that the loop will begin using to find the inputted value
        Dim FromValue As Double = 20
        Dim ToValue As Double = 20

        'Loop through the numbers to find the inputted value
        Do

            ' Rnd gives a value in [0, 1), so each draw is a whole number from 0 to 1000. A
            ' ToValue of 0 makes the Double ratio infinite or NaN, which never passes the test, so
            ' the loop just draws again.
            FromValue = Math.Round(CDbl(Rnd()) * 1000, 0)
            ToValue = Math.Round(CDbl(Rnd()) * 1000, 0)

            ' The search accepts a pair whose ratio (FromValue - 1) / ToValue lies within 0.01 of
            ' 1 - valueToFind / 100. For valueToFind 25 the target is 0.75, which FromValue 76 and
            ' ToValue 100 meet exactly.
            mynumber = (FromValue - 1) / (ToValue)
            ' ToValue is raised only after the ratio is taken, so on exit it is one more than the
            ' divisor that met the test.
            ToValue = ToValue + 1

        Loop Until mynumber + 0.01 > 1 - (valueToFind / 100) And mynumber - 0.01 < 1 - (valueToFind / 100)

    End Sub

    Private Sub btnSaveChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveChanges.Click

        'If a module has not been loaded, display an error and prevent file tweaks.
        If moduleLoaded Then

            'First, determine if the user really wants to save changes (as this process is irreversible without backups).
            If MsgBox("Are you sure you want to save these changes?" & vbCrLf & vbCrLf & "Backups of your current files will automatically be saved in the ""TweakMB backups"" subfolder of the current module.", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                'Reset and show the progress screen to monitor the process of saving changes.
                LoadingProgress.ResetProgress()
                LoadingProgress.Show()
                LoadingProgress.UpdateProgress("Backing up current module files...")

                'Backup the files that will be tweaked   
                BackupFiles(True)

                ' Nothing is saved when the backup failed and the user chose not to go on without it.
                If continueSave Then
                    'Save changes from all tweak sections into the correct TemporaryValues.xml file; the temporary values will be used through various methods during the file tweaking process.
                    MasterSaveChanges()

                    'Tweak rewritable files.
                    MasterDatabase(True)
                End If
            End If
        Else

            'Set the Tree Menu to have the first node (the Home page) selected and throw the error. 
            treeMenu.SelectedNode = treeMenu.Nodes(0)
            ' Selecting node 0 before the message sends the user back to the Home page.
            MsgBox("No module has been loaded! Please click the ""Load Module"" button in the upper-right of this program and select the module you would like to tweak.", MsgBoxStyle.Critical)

        End If

    End Sub

    'Initialize the backupsSuccessful variable

    'This subroutine is responsible for backing up module files.
    Sub BackupFiles(ByVal okToBackupConversation As Boolean)
        ' as Boolean if okToBackupConversation is true, conversation.txt will be backed up, such as when the user is editing a file outside of the Conversation Callback window.

        'Only back up the module files if the modulePath is not equal to a blank string, which indicates that a module has indeed been selected
        If Not modulePath = "" Then

            'Try to create a new backup folder in the module folder based on the name of the file, and do not continue unless that was successful (process will end if an error is caught)
            Try
                'Create a string variable consisting of the file path to be searched
                Dim fileDate As String = Microsoft.VisualBasic.Format(Date.Now, "MM.dd.yy, HH.mm.ss")
                ' The folder name is the current time down to the second, with dots where slashes
                ' and colons would be, since Windows does not allow those in folder names. Two
                ' saves in the same second share one folder, and the overwrite flag on each Copy
                ' lets the later copy replace the earlier one.
                Dim filePath As String = modulePath & "\TweakMB backups\" & fileDate
                'Determine if the backup folder exists; if not, create it.
                If Not IO.Directory.Exists(filePath) Then

                    'If the directory doesn't exist, create a new one based on filePath.
                    IO.Directory.CreateDirectory(filePath)
                End If

                'Back up various files; if backup paths exist, override and replace.
                If System.IO.File.Exists(modulePath & "\menus.txt") Then
                    System.IO.File.Copy(modulePath & "\menus.txt", filePath & "\menus.txt", True)
                End If
                If System.IO.File.Exists(modulePath & "\troops.txt") Then
                    System.IO.File.Copy(modulePath & "\troops.txt", filePath & "\troops.txt", True)
                End If
                ' conversation.txt is copied only when the caller passes True.
                If okToBackupConversation Then
                    If System.IO.File.Exists(modulePath & "\conversation.txt") Then
                        System.IO.File.Copy(modulePath & "\conversation.txt", filePath & "\conversation.txt", True)
                    End If
                End If
                If System.IO.File.Exists(modulePath & "\scripts.txt") Then
                    System.IO.File.Copy(modulePath & "\scripts.txt", filePath & "\scripts.txt", True)
                End If
                If System.IO.File.Exists(modulePath & "\simple_triggers.txt") Then
                    System.IO.File.Copy(modulePath & "\simple_triggers.txt", filePath & "\simple_triggers.txt", True)
                End If
                If System.IO.File.Exists(modulePath & "\party_templates.txt") Then
                    System.IO.File.Copy(modulePath & "\party_templates.txt", filePath & "\party_templates.txt", True)
                End If
                If System.IO.File.Exists(modulePath & "\factions.txt") Then
                    System.IO.File.Copy(modulePath & "\factions.txt", filePath & "\factions.txt", True)
                End If
                If System.IO.File.Exists(modulePath & "\item_kinds1.txt") Then
                    System.IO.File.Copy(modulePath & "\item_kinds1.txt", filePath & "\item_kinds1.txt", True)
                End If
                If System.IO.File.Exists(modulePath & "\presentations.txt") Then
                    System.IO.File.Copy(modulePath & "\presentations.txt", filePath & "\presentations.txt", True)
                End If
                If System.IO.File.Exists(modulePath & "\scenes.txt") Then
                    System.IO.File.Copy(modulePath & "\scenes.txt", filePath & "\scenes.txt", True)
                End If
                If System.IO.File.Exists(modulePath & "\triggers.txt") Then
                    System.IO.File.Copy(modulePath & "\triggers.txt", filePath & "\triggers.txt", True)
                End If
                If System.IO.File.Exists(modulePath & "\skills.txt") Then
                    System.IO.File.Copy(modulePath & "\skills.txt", filePath & "\skills.txt", True)
                End If
                If System.IO.File.Exists(modulePath & "\mission_templates.txt") Then
                    System.IO.File.Copy(modulePath & "\mission_templates.txt", filePath & "\mission_templates.txt", True)
                End If

                'Set the backupSuccessful variable to be True
                backupSuccessful = True
                ' A complete backup sets continueSave without asking the user.
                continueSave = True
            Catch
                'Set the backupSuccessful variable to be false.
                backupSuccessful = False

                'Throw another warning, as the user may be unaware that they need to run TweakMB.exe under administrator privileges.
                If MsgBox("WARNING: Your system will not allow TweakMB to create the necessary backup files. If you are using Windows Vista or Windows 7, right-click on TweakMB.exe and ensure that ""Run as Administrator"" is enabled." & vbCrLf & vbCrLf & "If you continue, the current changes will be saved, but backups will NOT be created.  Are you sure you want to save changes?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    continueSave = True
                Else
                    continueSave = False
                End If
            End Try

        End If

    End Sub

#Region "Create New Files"

#Region "Create MENUS.txt"

    Public Sub CreateMENUS()
    End Sub

#End Region

#Region "CreateCONVERSATION"

    Public Sub CreateCONVERSATION()
    End Sub

#End Region

#Region "CreatePARTY_TEMPLATES"

    Public Sub CreatePARTY_TEMPLATES()
    End Sub

#End Region

#Region "CreateSCRIPTS"

    Public Sub CreateSCRIPTS()
    End Sub

#End Region

#Region "CreateSIMPLE_TRIGGERS"


    'Create a function that will find the specified value on the specified column given the sort columns and values, returning the value in the column for the row.
    Function FindValueOnGrid(ByRef curGrid As System.Windows.Forms.DataGridView, ByVal valueToFind As String, ByVal columnNameToSearchIn As String, ByVal columnNameWithValue As String) As Integer

        'Loop through all rows in the grid to find our value, then return the int32 value from the value column
        With curGrid
            For RowIndex As Integer = 0 To .Rows.Count - 1
                'If the value is found, assign it to the function and exit this "for loop"
                If .Item(columnNameToSearchIn, RowIndex).Value = valueToFind Then
                    ' The first matching row wins. With no match the function returns 0, the
                    ' Integer default, which cannot be told apart from a stored 0.
                    FindValueOnGrid = CInt(.Item(columnNameWithValue, RowIndex).Value)
                    Exit For
                End If
            Next
        End With

    End Function

    Public Sub CreateSIMPLE_TRIGGERS()

        'Declare the simple triggers string that will be written into simple_triggers.txt
        Dim simpleTriggersString As String

        'Begin creating a new string to hold the tweaked version of the simple_triggers string.
        Dim tempSimpleTriggersText As IO.StreamReader = IO.File.OpenText(modulePath & "\simple_triggers.txt")
        ' Tweaked text goes to simple_triggersTEMP.txt, and any existing file of that name is
        ' overwritten. simple_triggers.txt itself is only read here.
        Dim newSimpleTriggersText As New IO.StreamWriter(modulePath & "\simple_triggersTEMP.txt")
        Try

        'Read the first line of the text file
        simpleTriggersString = tempSimpleTriggersText.ReadLine

        'Save the top line of simple_triggers to the new string without changes
        newSimpleTriggersText.WriteLine(simpleTriggersString)

        ' An empty file gives Nothing on the first read, so the loop never runs. At the end of a
        ' file ReadLine gives Nothing, which matches no trigger and is not written before the
        ' loop stops.
        Do Until simpleTriggersString Is Nothing

            'Instead of checking to tweak the portion of the file based on which line it is, check which trigger the file currently contains, and place the information there as necessary.
            'This means that line numbers can change, but the simple_triggers will retain their check box values in the Tweak UI; Line ID will remain fixed so long as the triggers are not removed.

            'Read the next line of the file
            simpleTriggersString = tempSimpleTriggersText.ReadLine

            'Food Consumption
            If InStr(simpleTriggersString, LineIDsWarband.SimpleTriggers.Eating) > 0 Or InStr(simpleTriggersString, LineIDsVanilla.SimpleTriggers.Eating) > 0 Then
                ' A disabled control leaves its field as it is in the file. Interval fields are
                ' written as a truncated whole number followed by six zero decimals, so 12.6
                ' becomes "12.000000". The plain fields are rounded by Format instead of
                ' truncated.
                If panFoodConsumption.numFoodInterval.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.FoodConsumption.EatingIntervalField, Microsoft.VisualBasic.Format(Fix(panFoodConsumption.numFoodInterval.Value), "0") & ".000000")
                ' The troops-fed field is left untouched for WFAS modules.
                If Not wfasModule Then
                    If panFoodConsumption.numTroopsFed.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.FoodConsumption.TroopsFedField, Microsoft.VisualBasic.Format(panFoodConsumption.numTroopsFed.Value, "0"))
                End If


                'Enemy Lord Escape Capture Rates
            ElseIf InStr(simpleTriggersString, LineIDsWarband.SimpleTriggers.LordEscapeRates) > 0 Or InStr(simpleTriggersString, LineIDsVanilla.SimpleTriggers.LordEscapeRates) > 0 Then
                If panEnemyLordEscapeCaptureRates.numCheckInterval.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.EnemyLordEscapeCaptureRates.CheckIntervalField, Microsoft.VisualBasic.Format(Fix(panEnemyLordEscapeCaptureRates.numCheckInterval.Value), "0") & ".000000")
                If panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInPartyField, Microsoft.VisualBasic.Format(panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Value, "0"))
                If panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTowerField, Microsoft.VisualBasic.Format(panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Value, "0"))
                If panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTowerField, Microsoft.VisualBasic.Format(panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Value, "0"))

                'Bandit Party Capacities
            ElseIf InStr(simpleTriggersString, LineIDsWarband.SimpleTriggers.BanditSpawnTime) > 0 Or InStr(simpleTriggersString, LineIDsVanilla.SimpleTriggers.BanditSpawnTime) > 0 Then

                'This Tweak is implemented in the TemporaryValues files as the party_templates FileTweak

                'Party Size Settings
            ElseIf InStr(simpleTriggersString, LineIDsWarband.SimpleTriggers.PayTroops) > 0 Or InStr(simpleTriggersString, LineIDsVanilla.SimpleTriggers.PayTroops) > 0 Then
                If panPartySize.numPayTroopsTimer.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.PartySize.PayTroopsTimerField, Microsoft.VisualBasic.Format(Fix(panPartySize.numPayTroopsTimer.Value), "0") & ".000000")

                'Prisoners Settings
            ElseIf InStr(simpleTriggersString, LineIDsWarband.SimpleTriggers.LordRansomTimer) > 0 Or InStr(simpleTriggersString, LineIDsVanilla.SimpleTriggers.LordRansomTimer) > 0 Then
                If panPrisoners.numPrisonerLordRansomTimer.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.Prisoners.PrisonerLordRansomTimerField, Microsoft.VisualBasic.Format(Fix(panPrisoners.numPrisonerLordRansomTimer.Value), "0") & ".000000")

                'Fief Income
            ElseIf InStr(simpleTriggersString, LineIDsWarband.SimpleTriggers.FiefIncome) > 0 Then
                If panFiefIncome.numBaseIncomeVillage.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.FiefIncome.BaseIncomeVillageField, Microsoft.VisualBasic.Format(panFiefIncome.numBaseIncomeVillage.Value, "0"))
                If panFiefIncome.numBaseIncomeTown.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.FiefIncome.BaseIncomeTownField, Microsoft.VisualBasic.Format(panFiefIncome.numBaseIncomeTown.Value, "0"))
                If panFiefIncome.numBaseIncomeCastle.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.FiefIncome.BaseIncomeCastleField, Microsoft.VisualBasic.Format(panFiefIncome.numBaseIncomeCastle.Value, "0"))
                ' The field gets DividerForCalc divided by the percentage shown over 100, rounded
                ' to a whole number. At 100 it is DividerForCalc itself, at 200 half of it, and at
                ' 50 twice it.
                If panFiefIncome.numDivider.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.FiefIncome.DividerField, Microsoft.VisualBasic.Format(Tweaks.FiefIncome.DividerForCalc / ((panFiefIncome.numDivider.Value / 100)), "0"))

                'Misc.
            ElseIf InStr(simpleTriggersString, LineIDsWarband.SimpleTriggers.BookRead) > 0 Then
                ' The field stores 1000 divided by the hours shown, rounded; 10 hours writes 100
                ' and 8 hours writes 125.
                If panMisc.numHoursToReadBook.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.Misc.HoursToReadBookField, Microsoft.VisualBasic.Format(1000 / panMisc.numHoursToReadBook.Value, "0"))

                'Improvement Effects
            ElseIf InStr(simpleTriggersString, LineIDsWarband.SimpleTriggers.MillProsperity) > 0 Or InStr(simpleTriggersString, LineIDsVanilla.SimpleTriggers.MillProsperity) > 0 Then
                If panImprovementEffects.numMillInitialProsperityIncrease.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.ImprovementEffects.MillInitialProsperityIncreaseField, Microsoft.VisualBasic.Format(panImprovementEffects.numMillInitialProsperityIncrease.Value, "0"))
            ElseIf InStr(simpleTriggersString, LineIDsWarband.SimpleTriggers.SchoolRelation) > 0 Or InStr(simpleTriggersString, LineIDsVanilla.SimpleTriggers.SchoolRelation) > 0 Then
                If panImprovementEffects.numSchoolRelationGained.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.ImprovementEffects.SchoolRelationGainedField, Microsoft.VisualBasic.Format(panImprovementEffects.numSchoolRelationGained.Value, "0"))
                If panImprovementEffects.numSchoolRelationGainInterval.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.ImprovementEffects.SchoolRelationGainIntervalField, Microsoft.VisualBasic.Format(Fix(panImprovementEffects.numSchoolRelationGainInterval.Value), "0") & ".000000")

                'Prosperity Village
            ElseIf InStr(simpleTriggersString, LineIDsWarband.SimpleTriggers.FarmerProsperity) > 0 Or InStr(simpleTriggersString, LineIDsVanilla.SimpleTriggers.FarmerProsperity) > 0 Then
                If panProsperityVillage.numFarmerGainChance.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.ProsperityVillage.FarmerGainChanceField, Microsoft.VisualBasic.Format(panProsperityVillage.numFarmerGainChance.Value, "0"))
                If panProsperityVillage.numFarmerGain.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.ProsperityVillage.FarmerGainField, Microsoft.VisualBasic.Format(panProsperityVillage.numFarmerGain.Value, "0"))

                'Tournament Frequency
            ElseIf InStr(simpleTriggersString, LineIDsWarband.SimpleTriggers.TournamentFrequency) > 0 Or InStr(simpleTriggersString, LineIDsVanilla.SimpleTriggers.TournamentFrequency) > 0 Then
                If panTournamentFrequency.numChanceOfGettingTournament.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.TournamentFrequency.ChanceOfGettingTournamentField, Microsoft.VisualBasic.Format(panTournamentFrequency.numChanceOfGettingTournament.Value, "0"))
                ' The field gets one more than the maximum days shown, so 5 writes 6, while the
                ' minimum days below are written as shown.
                If panTournamentFrequency.numMaxDays.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.TournamentFrequency.MaxDaysField, Microsoft.VisualBasic.Format(panTournamentFrequency.numMaxDays.Value + 1, "0"))
                If panTournamentFrequency.numMinDays.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.TournamentFrequency.MinDaysField, Microsoft.VisualBasic.Format(panTournamentFrequency.numMinDays.Value, "0"))
                If panTournamentFrequency.numThresholdForAddingTournament.Enabled Then simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.TournamentFrequency.ThresholdForAddingTournamentField, Microsoft.VisualBasic.Format(panTournamentFrequency.numThresholdForAddingTournament.Value, "0"))

                'Companion Management
            ElseIf InStr(simpleTriggersString, LineIDsWarband.SimpleTriggers.CompanionManagement) > 0 Then
                If panCompanionManagement.chkDisableMoralityComplaints.Enabled Then
                    If panCompanionManagement.chkDisableMoralityComplaints.Checked Then
                        ' A checked box writes 999999 into the field and an unchecked one writes
                        ' 0.
                        simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.CompanionManagement.DisableMoralityComplaintsField, "999999")
                    Else
                        simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.CompanionManagement.DisableMoralityComplaintsField, "0")
                    End If
                End If
                If panCompanionManagement.chkDisablePersonalityComplaints.Enabled Then
                    If panCompanionManagement.chkDisablePersonalityComplaints.Checked Then
                        simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.CompanionManagement.DisablePersonalityComplaintsField, "999999")
                    Else
                        simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.CompanionManagement.DisablePersonalityComplaintsField, "0")
                    End If
                End If
                If panCompanionManagement.chkPreventCompanionsFromLeaving.Enabled Then
                    If panCompanionManagement.chkPreventCompanionsFromLeaving.Checked Then
                        simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.CompanionManagement.PreventCompanionsFromLeavingField, "999999")
                    Else
                        simpleTriggersString = UpdateFields(simpleTriggersString, Tweaks.CompanionManagement.PreventCompanionsFromLeavingField, "0")
                    End If
                End If
            End If

            'Save the changed line into the tweaked file.
            If simpleTriggersString IsNot Nothing Then newSimpleTriggersText.WriteLine(simpleTriggersString)

        Loop

        Finally
        ' The writer buffers its output, so the TEMP file is complete only once it is closed.
        tempSimpleTriggersText.Close()
        newSimpleTriggersText.Close()
        End Try

    End Sub

#End Region

#Region "CreateTroops"

    Public Sub CreateTROOPS()

        'Declare the troops string that will be written into troops.txt
        Dim troopsString As String

        'Begin creating a new string to hold the tweaked version of the troops string.
        Dim tempTroopText As IO.StreamReader = IO.File.OpenText(modulePath & "\troops.txt")
        Dim newTroopText As New IO.StreamWriter(modulePath & "\troopsTEMP.txt")
        Try

        'Read the first line text file, as troops.txt begins with a commented-out section
        troopsString = tempTroopText.ReadLine
        ' The first line is copied unchanged. An empty file gives Nothing here, so the loop never
        ' runs.
        newTroopText.WriteLine(troopsString)

        Do Until troopsString Is Nothing

            'Read the next line of the file
            troopsString = tempTroopText.ReadLine

            'These methods are unique because they look at a precise line, which will need to be adjusted accordingly to the version of bare Warband following any updates.

            'Tweaks to cattle
            If InStr(troopsString, "trp_cattle ") > 0 Then
                ' The trailing space in "trp_cattle " keeps IDs that merely begin with trp_cattle
                ' from matching.
                If panCattle.chkCattleMoveSpeed.Enabled Then
                    If panCattle.chkCattleMoveSpeed.Checked Then
                        If Not warbandModule Then
                            troopsString = UpdateFields(troopsString, Tweaks.CattleMoveSpeed.MoveSpeedField, "1024")
                            ' SkipLinesWrite gets 3 here and 2 in the Warband branch. The text it
                            ' returns is what the following UpdateFields calls edit, so these
                            ' counts are tied to the layout of troops.txt after the cattle line.
                            troopsString = SkipLinesWrite(tempTroopText, newTroopText, troopsString, 3)
                            troopsString = UpdateFields(troopsString, Tweaks.CattleMoveSpeed.RidingSkillField, "167772160")
                            troopsString = UpdateFields(troopsString, Tweaks.CattleMoveSpeed.PathFindingSkillField, "10")
                        Else
                            troopsString = UpdateFields(troopsString, Tweaks.CattleMoveSpeed.MoveSpeedField, "1024")
                            troopsString = SkipLinesWrite(tempTroopText, newTroopText, troopsString, 2)
                            ' Whatever text is held at this point is replaced by a fixed row, so
                            ' this relies on the preceding step leaving the expected line here.
                            troopsString = " 62 67 60 68 63 72 0"
                            troopsString = SkipLinesWrite(tempTroopText, newTroopText, troopsString, 0)
                            troopsString = UpdateFields(troopsString, Tweaks.CattleMoveSpeed.RidingSkillField, "167772160")
                            troopsString = UpdateFields(troopsString, Tweaks.CattleMoveSpeed.PathFindingSkillField, "10")
                        End If

                    Else
                        ' Unchecked writes 0 into the move speed and both skill fields and, for
                        ' Warband modules, writes the fixed row of 60s.
                        If Not warbandModule Then
                            troopsString = UpdateFields(troopsString, Tweaks.CattleMoveSpeed.MoveSpeedField, "0")
                            troopsString = SkipLinesWrite(tempTroopText, newTroopText, troopsString, 3)
                            troopsString = UpdateFields(troopsString, Tweaks.CattleMoveSpeed.RidingSkillField, "0")
                            troopsString = UpdateFields(troopsString, Tweaks.CattleMoveSpeed.PathFindingSkillField, "0")
                        Else
                            troopsString = UpdateFields(troopsString, Tweaks.CattleMoveSpeed.MoveSpeedField, "0")
                            troopsString = SkipLinesWrite(tempTroopText, newTroopText, troopsString, 2)
                            troopsString = " 60 60 60 60 60 60 0"
                            troopsString = SkipLinesWrite(tempTroopText, newTroopText, troopsString, 0)
                            troopsString = UpdateFields(troopsString, Tweaks.CattleMoveSpeed.RidingSkillField, "0")
                            troopsString = UpdateFields(troopsString, Tweaks.CattleMoveSpeed.PathFindingSkillField, "0")
                        End If
                    End If
                End If

            End If

            'Save the changed line into the tweaked file.
            If troopsString IsNot Nothing Then newTroopText.WriteLine(troopsString)

        Loop

        Finally
        ' The writer buffers its output, so troopsTEMP.txt is complete only once it is closed.
        tempTroopText.Close()
        newTroopText.Close()
        End Try


    End Sub

#End Region

#Region "Create Factions.txt"

    Public Sub CreateFACTIONS()
    End Sub

#End Region

#End Region

#End Region

End Class
End Namespace
