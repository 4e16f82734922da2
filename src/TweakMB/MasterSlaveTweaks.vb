' Groups related tweaks so that one master tweak drives the interface only when every tweak in its
' group exists and has a stored value. MasterMasterSlaveTweaks keeps the library in TweakData and
' then runs the arena, tournament bet, siege, player faction colour and other groups in turn. Each
' group builds a list of names, marks one of them as master, and hands the list to
' ProcessSelectedTweaks, or to ProcessSelectedTweaksFactionColor for the faction colour. Both look
' up every name in TweakData.TweakTable and record the group as disabled through DatabaseTest at
' the first missing name. Otherwise they use only the master's original value.
namespace TweakMB
''' <summary>
''' Tweaks that aggregate subsidiary tweaks into single tweaks.
''' </summary>
''' <remarks></remarks>
Public Class MasterSlaveTweaks
    ''' <summary>
    ''' Set by MasterMasterSlaveTweaks before any group runs; every lookup reads
    ''' TweakData.TweakTable, so the helpers depend on it being assigned first.
    ''' </summary>
    Private TweakData As TweakLibrary

    Public Sub MasterMasterSlaveTweaks(ByRef TweakTable As TweakLibrary)
        TweakData = TweakTable

        ' Each group is handled on its own, so a group recorded as disabled does not stop the
        ' groups that follow.
        MasterArena()
        MasterTournamentBets()
        MasterSiege()
        MasterPlayerFactionColor()
        MasterOther()
    End Sub

    ''' <summary>
    ''' For a list of tweak names, update the boxes and radio buttons of the shown interface to reflect the database information
    ''' </summary>
    ''' <param name="tweakNames"></param>
    ''' <remarks></remarks>
    Private Sub ProcessSelectedTweaks(ByVal tweakNames As List(Of String), ByVal masterTweakName As String)
        Dim dataValid As Boolean
        Dim masterTweak As SingleTweak = Nothing
        Dim allTweakData As New List(Of SingleTweak)
        Dim tweakName As String
        Dim dataRow As DataRow
        Dim currentTweak As SingleTweak

        ' Names are checked in list order. The first missing one records the whole group as
        ' disabled under the master's name, with the missing name as detail, and returns at once.
        ' Later names are then not checked and no control is updated.
        For Each tweakName In tweakNames
            dataRow = TweakData.TweakTable.Rows.Find(tweakName)
            If (dataRow IsNot Nothing) Then
                currentTweak = New SingleTweak(dataRow, TweakData)
                allTweakData.Add(currentTweak)
                ' If no name in the list equals masterTweakName, masterTweak stays Nothing and the
                ' master-not-found branch below runs.
                If (currentTweak.TweakName = masterTweakName) Then
                    masterTweak = currentTweak
                End If
            Else
                DatabaseTest.RecordDisabledTweak(masterTweakName, "Master/slave tweak not found", tweakName)
                Return
            End If
        Next
        ' A single empty OriginalValue anywhere in the group makes this False. The group is then
        ' left alone, without being recorded as disabled.
        dataValid = VerifyFieldsHaveValues(allTweakData)
        If dataValid = True Then
            If masterTweak IsNot Nothing Then
                ' Only the master's value reaches the control; here the other tweaks only have to
                ' exist and hold values.
                DatabaseTest.UpdateTweakControl(masterTweak, masterTweak.OriginalValue)
            Else
                DatabaseTest.RecordDisabledTweak(masterTweakName, "Master tweak not found", "")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Verify that all fields have values
    ''' </summary>
    ''' <param name="tweakList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function VerifyFieldsHaveValues(ByVal tweakList As List(Of SingleTweak)) As Boolean
        ' An empty list gives True, but every group built in this class has at least two names.
        For Each singleTweak As SingleTweak In tweakList
            If (singleTweak.OriginalValue = "") Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Tweaks for Arenas
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MasterArena()
        Dim tweakNames As New List(Of String)

        ' Clearing before each group lets one list be reused. ProcessSelectedTweaks uses the list
        ' only during the call, so refilling it afterwards does not touch earlier groups.
        tweakNames.Clear()
        tweakNames.Add("Arena_Round1Reward")
        tweakNames.Add("Arena_Round1RewardDisplayAfterWin")
        tweakNames.Add("Arena_Round1RewardDisplayIntro")
        tweakNames.Add("Arena_Round1RewardDisplayIntro2")
        ' Each reward round groups the reward with its three display texts, and the reward itself
        ' is the master.
        ProcessSelectedTweaks(tweakNames, "Arena_Round1Reward")

        tweakNames.Clear()
        tweakNames.Add("Arena_Round2Reward")
        tweakNames.Add("Arena_Round2RewardDisplayAfterWin")
        tweakNames.Add("Arena_Round2RewardDisplayIntro")
        tweakNames.Add("Arena_Round2RewardDisplayIntro2")
        ProcessSelectedTweaks(tweakNames, "Arena_Round2Reward")

        tweakNames.Clear()
        tweakNames.Add("Arena_Round3Reward")
        tweakNames.Add("Arena_Round3RewardDisplayAfterWin")
        tweakNames.Add("Arena_Round3RewardDisplayIntro")
        tweakNames.Add("Arena_Round3RewardDisplayIntro2")
        ProcessSelectedTweaks(tweakNames, "Arena_Round3Reward")

        tweakNames.Clear()
        tweakNames.Add("Arena_Round4Reward")
        tweakNames.Add("Arena_Round4RewardDisplayAfterWin")
        tweakNames.Add("Arena_Round4RewardDisplayIntro")
        tweakNames.Add("Arena_Round4RewardDisplayIntro2")
        ProcessSelectedTweaks(tweakNames, "Arena_Round4Reward")

        tweakNames.Clear()
        tweakNames.Add("Arena_Round5Reward")
        tweakNames.Add("Arena_Round5RewardDisplayAfterWin")
        tweakNames.Add("Arena_Round5RewardDisplayIntro")
        tweakNames.Add("Arena_Round5RewardDisplayIntro2")
        ProcessSelectedTweaks(tweakNames, "Arena_Round5Reward")

        tweakNames.Clear()
        ' The opponent-count groups have the count plus two intro texts, three names in all.
        tweakNames.Add("Arena_Round1ToDefeat")
        tweakNames.Add("Arena_Round1ToDefeatIntro")
        tweakNames.Add("Arena_Round1ToDefeatIntro2")
        ProcessSelectedTweaks(tweakNames, "Arena_Round1ToDefeat")

        tweakNames.Clear()
        tweakNames.Add("Arena_Round2ToDefeat")
        tweakNames.Add("Arena_Round2ToDefeatIntro")
        tweakNames.Add("Arena_Round2ToDefeatIntro2")
        ProcessSelectedTweaks(tweakNames, "Arena_Round2ToDefeat")

        tweakNames.Clear()
        tweakNames.Add("Arena_Round3ToDefeat")
        tweakNames.Add("Arena_Round3ToDefeatIntro")
        tweakNames.Add("Arena_Round3ToDefeatIntro2")
        ProcessSelectedTweaks(tweakNames, "Arena_Round3ToDefeat")

        tweakNames.Clear()
        tweakNames.Add("Arena_Round4ToDefeat")
        tweakNames.Add("Arena_Round4ToDefeatIntro")
        tweakNames.Add("Arena_Round4ToDefeatIntro2")
        ProcessSelectedTweaks(tweakNames, "Arena_Round4ToDefeat")
    End Sub

    ''' <summary>
    ''' Tweaks for Tournament bets
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MasterTournamentBets()
        Dim tweakNames As New List(Of String)

        tweakNames.Clear()
        tweakNames.Add("Tournament_Bet1MenuName")
        tweakNames.Add("Tournament_Bet1Amount")
        tweakNames.Add("Tournament_Bet1Display")
        tweakNames.Add("Tournament_Bet1MinimumNeeded")
        ' The master here is the amount, the second entry, not the menu name listed first.
        ' Position in the list plays no part in choosing the master.
        ProcessSelectedTweaks(tweakNames, "Tournament_Bet1Amount")

        tweakNames.Clear()
        tweakNames.Add("Tournament_Bet2MenuName")
        tweakNames.Add("Tournament_Bet2Amount")
        tweakNames.Add("Tournament_Bet2Display")
        tweakNames.Add("Tournament_Bet2MinimumNeeded")
        ProcessSelectedTweaks(tweakNames, "Tournament_Bet2Amount")

        tweakNames.Clear()
        tweakNames.Add("Tournament_Bet3MenuName")
        tweakNames.Add("Tournament_Bet3Amount")
        tweakNames.Add("Tournament_Bet3Display")
        tweakNames.Add("Tournament_Bet3MinimumNeeded")
        ProcessSelectedTweaks(tweakNames, "Tournament_Bet3Amount")

        tweakNames.Clear()
        tweakNames.Add("Tournament_Bet4MenuName")
        tweakNames.Add("Tournament_Bet4Amount")
        tweakNames.Add("Tournament_Bet4Display")
        tweakNames.Add("Tournament_Bet4MinimumNeeded")
        ProcessSelectedTweaks(tweakNames, "Tournament_Bet4Amount")

        tweakNames.Clear()
        tweakNames.Add("Tournament_Bet5MenuName")
        tweakNames.Add("Tournament_Bet5Amount")
        tweakNames.Add("Tournament_Bet5Display")
        tweakNames.Add("Tournament_Bet5MinimumNeeded")
        ProcessSelectedTweaks(tweakNames, "Tournament_Bet5Amount")
    End Sub

    ''' <summary>
    ''' Tweaks for Sieges
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MasterSiege()
        Dim tweakNames As New List(Of String)

        'LadderDivider
        tweakNames.Clear()
        ' Each siege value is paired with its text, and the numeric tweak is the master.
        tweakNames.Add("Sieges_LadderDivider")
        tweakNames.Add("Sieges_LadderDividerText")
        ProcessSelectedTweaks(tweakNames, "Sieges_LadderDivider")

        tweakNames.Clear()
        tweakNames.Add("Sieges_TowerMultiplier")
        tweakNames.Add("Sieges_TowerMultiplierText")
        ProcessSelectedTweaks(tweakNames, "Sieges_TowerMultiplier")
    End Sub

    ''' <summary>
    ''' Other tweaks
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MasterOther()
        Dim tweakNames As New List(Of String)

        'Fief Awards
        tweakNames.Clear()
        ' The male and female compensation tweaks form one group, with the male one as master.
        tweakNames.Add("AwardingFiefs_NotAwardedCompensationMale")
        tweakNames.Add("AwardingFiefs_NotAwardedCompensationFemale")
        ProcessSelectedTweaks(tweakNames, "AwardingFiefs_NotAwardedCompensationMale")

        tweakNames.Clear()
        ' Names are looked up exactly as written, so this spelling has to match the key in the
        ' tweak table.
        tweakNames.Add("Propserity_GoldPerIncrease")
        tweakNames.Add("Propserity_GoldPerIncreaseRemoved")
        ProcessSelectedTweaks(tweakNames, "Propserity_GoldPerIncrease")

        tweakNames.Clear()
        tweakNames.Add("AwardingFiefs_Step1Controversy")
        tweakNames.Add("AwardingFiefs_Step1Controversy2")
        ProcessSelectedTweaks(tweakNames, "AwardingFiefs_Step1Controversy")

        tweakNames.Clear()
        tweakNames.Add("AwardingFiefs_Step3Controversy")
        tweakNames.Add("AwardingFiefs_Step3Controversy2")
        ProcessSelectedTweaks(tweakNames, "AwardingFiefs_Step3Controversy")

        tweakNames.Clear()
        tweakNames.Add("AwardingFiefs_Step3MinimumRelationship")
        tweakNames.Add("AwardingFiefs_Step3MinimumRelationship2")
        ProcessSelectedTweaks(tweakNames, "AwardingFiefs_Step3MinimumRelationship")

        tweakNames.Clear()
        tweakNames.Add("AwardingFiefs_Step4Controversy")
        tweakNames.Add("AwardingFiefs_Step4Controversy2")
        ProcessSelectedTweaks(tweakNames, "AwardingFiefs_Step4Controversy")

        tweakNames.Clear()
        tweakNames.Add("AwardingFiefs_Step4MinimumRelationship")
        tweakNames.Add("AwardingFiefs_Step4MinimumRelationship2")
        ProcessSelectedTweaks(tweakNames, "AwardingFiefs_Step4MinimumRelationship")
    End Sub

    ''' <summary>
    ''' Setup the frmMain.panFactionColors for player faction colors in the lblPlayerFactionColor
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MasterPlayerFactionColor()
        Dim tweakNames As New List(Of String)

        tweakNames.Clear()
        ' All four colour tweaks must exist and hold values, but only the scripts entry is
        ' converted and shown.
        tweakNames.Add("Color_PlayerKingdom_Conversation")
        tweakNames.Add("Color_PlayerKingdom_Conversation2")
        tweakNames.Add("Color_PlayerKingdom_Presentations")
        tweakNames.Add("Color_PlayerKingdom_Scripts")
        ProcessSelectedTweaksFactionColor(tweakNames, "Color_PlayerKingdom_Scripts")
    End Sub

    ''' <summary>
    ''' For a list of tweak names, update the faction area
    ''' </summary>
    ''' <param name="tweakNames"></param>
    ''' <remarks></remarks>
    Private Sub ProcessSelectedTweaksFactionColor(ByVal tweakNames As List(Of String), ByVal masterTweakName As String)
        Dim dataValid As Boolean
        Dim masterTweak As SingleTweak = Nothing
        Dim allTweakData As New List(Of SingleTweak)
        Dim tweakName As String
        Dim dataRow As DataRow
        Dim currentTweak As SingleTweak
        Dim myColor As Color

        ' The lookup and checks are the same as in ProcessSelectedTweaks. Only the output differs:
        ' this method drives the faction-colour panel on frmMain instead of calling
        ' DatabaseTest.UpdateTweakControl.
        For Each tweakName In tweakNames
            dataRow = TweakData.TweakTable.Rows.Find(tweakName)
            If (dataRow IsNot Nothing) Then
                currentTweak = New SingleTweak(dataRow, TweakData)
                allTweakData.Add(currentTweak)
                If (currentTweak.TweakName = masterTweakName) Then
                    masterTweak = currentTweak
                End If
            Else
                DatabaseTest.RecordDisabledTweak(masterTweakName, "Master/slave tweak not found", tweakName)
                Return
            End If
        Next
        dataValid = VerifyFieldsHaveValues(allTweakData)
        If dataValid = True Then
            If masterTweak IsNot Nothing Then
                ' CLng needs a numeric string, so a non-numeric original value throws here.
                myColor = frmMain.panFactionColors.ConvertIntToColor(CLng(masterTweak.OriginalValue))
                ' An empty colour means there is no usable colour, so the label is greyed out
                ' and marked as disabled.
                If (Not myColor.IsEmpty) Then
                    ' The colour is used twice: as the label's background and as the colour of the
                    ' sample text.
                    frmMain.panFactionColors.lblPlayerFactionColor.Enabled = True
                    frmMain.panFactionColors.lblPlayerFactionColor.BackColor = myColor
                    frmMain.panFactionColors.lblPlayerFactionColorText.ForeColor = myColor
                    frmMain.panFactionColors.lblPlayerFactionColorText.Text = "Sample"
                Else
                    frmMain.panFactionColors.lblPlayerFactionColor.Enabled = False
                    frmMain.panFactionColors.lblPlayerFactionColor.BackColor = Color.LightGray
                    frmMain.panFactionColors.lblPlayerFactionColorText.ForeColor = Color.Black
                    frmMain.panFactionColors.lblPlayerFactionColorText.Text = "(Disabled)"
                End If
            Else
                ' As in ProcessSelectedTweaks, a missing master is recorded with an empty detail.
                DatabaseTest.RecordDisabledTweak(masterTweakName, "Master tweak not found", "")
            End If
        End If
    End Sub

End Class
End Namespace
