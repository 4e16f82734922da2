Namespace TweakMB
''' <summary>
''' Gives each group of linked tweaks the new value of its master tweak, writing through the
''' TweakWriter passed in.
''' </summary>
Public Class MasterSlaveTweaksWriter
    Private _writer As TweakWriter
    Public Sub New(writer As TweakWriter)
        _writer = writer
    End Sub
    ''' <summary>
    ''' Runs every group against the same writer and returns it once all groups have been added.
    ''' </summary>
    Public Function ProcessMasterTweaks() As TweakWriter
        MasterArena()
        MasterTournamentBets()
        MasterSiege()
        MasterPlayerFactionColor()
        MasterOther()
        Return _writer
    End Function
    'Set the displayed value for selected tweaks
    Private Sub ProcessSelectedTweaks(tweakNames As List(Of String), masterTweakName As String)
        'Tweaks may be displayed in multiple places; scripts, menus, and presentation dialogue are common; integers can be strings or displayed numbers
        'This finds the value of a master tweak and then sets all other related tweaks to the same value

        'Create a list of tweaks selected, in tweakNames list
        'If all tweaks selected have entries, get the value of 1 selected tweak and set all tweaks to same value
        Dim selected As SingleTweak = Nothing 'Store the master tweak to determine whether modifications were made
        Dim tweaklist As New List(Of SingleTweak) 'List of tweaks selected for modification
        'Go through list of selected tweaks and create a list of tweaks and search for master tweak
        For Each tweakName In tweakNames
            Dim foundTweak As SingleTweak = DatabaseTest.FindTweakByName(tweakName)
            If foundTweak IsNot Nothing Then 'Does tweak exist in dictionary
                tweaklist.Add(foundTweak)
                ' The master must be one of tweakNames, because its new value is the one copied to
                ' the rest.
                If foundTweak.TweakName = masterTweakName Then selected = foundTweak
            Else
                ' A name missing from the database abandons the whole group, so no linked tweak is
                ' written when any one of them is absent.
                Exit Sub
            End If
        Next
        'Determine whether all tweaks have values
        If VerifyFieldsHaveValues(tweaklist) Then
            Dim setValue As String = _writer.GetNewValue(selected)
            ' Nothing is written while the master keeps its original value. Once it changes, every
            ' tweak in the list, master included, gets the same new string.
            If setValue <> selected.OriginalValue Then WriteMultipleTweaks(tweaklist, setValue)
        Else
            Exit Sub
        End If
    End Sub
    'Set tournament bet value for text
    Private Sub ProcessSelectedTweaksTournamentDisplay(tweakName As String, masterTweakName As String)
        Dim tweak = DatabaseTest.FindTweakByName(tweakName)
        Dim masterTweak = DatabaseTest.FindTweakByName(masterTweakName)
        If tweak IsNot Nothing And masterTweak IsNot Nothing Then 'Does tweak exist in dictionary
            ' Both tweaks need an original value, or the display text is left untouched.
            If masterTweak.OriginalValue <> "" And tweak.OriginalValue <> "" Then 'Check masterTweak is not empty and the tweak is too
                Dim setValue As String = _writer.GetNewValue(masterTweak)
                If setValue <> masterTweak.OriginalValue Then
                    Dim splitText() As String = Split(tweak.OriginalValue, "_")
                    splitText(0) = setValue
                    Dim s As String = Join(splitText, "_")
                    _writer.AddValueToModuleText(tweak, s)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works like the display version but replaces the third underscore-separated part, so the
    ''' original value needs at least two underscores. For example, "a_b_100" with new value "250"
    ''' gives "a_b_250".
    ''' </summary>
    Private Sub ProcessSelectedTweaksMenuName(tweakName As String, masterTweakName As String)
        Dim tweak = DatabaseTest.FindTweakByName(tweakName)
        Dim masterTweak = DatabaseTest.FindTweakByName(masterTweakName)
        If tweak IsNot Nothing And masterTweak IsNot Nothing Then 'Does tweak exist in dictionary
            If masterTweak.OriginalValue <> "" And tweak.OriginalValue <> "" Then 'Check masterTweak is not empty and the tweak is too
                Dim setValue As String = _writer.GetNewValue(masterTweak)
                If setValue <> masterTweak.OriginalValue Then
                    Dim splitText() As String = Split(tweak.OriginalValue, "_")
                    splitText(2) = setValue
                    Dim s As String = Join(splitText, "_")
                    _writer.AddValueToModuleText(tweak, s)
                End If
            End If
        End If
    End Sub
    'Set the displayed value for selected tweaks
    Private Sub ProcessSelectedTweaksFactionColor(tweakNames As List(Of String), masterTweakName As String)
        'Create a list of tweaks selected, in tweakNames list
        'If all tweaks selected have entries, get the value of 1 selected tweak and set all tweaks to same value
        Dim selected As SingleTweak = Nothing 'Store the master tweak to determine whether modifications were made
        Dim tweaklist As New List(Of SingleTweak) 'List of tweaks selected for modification
        'Go through list of selected tweaks and create a list of tweaks and search for master tweak
        For Each tweakName In tweakNames
            Dim foundTweak As SingleTweak = DatabaseTest.FindTweakByName(tweakName)
            If foundTweak IsNot Nothing Then 'Does tweak exist in dictionary
                tweaklist.Add(foundTweak)
                If foundTweak.TweakName = masterTweakName Then selected = foundTweak
            Else
                Exit Sub
            End If
        Next
        'Determine whether all tweaks have values
        If VerifyFieldsHaveValues(tweaklist) Then
            ' The colour comes from the player faction colour label on the main form, not from the
            ' writer, so that label must already show the chosen colour when this runs.
            Dim c As Color = frmMain.panFactionColors.lblPlayerFactionColor.BackColor
            Dim setValue As String = frmMain.panFactionColors.ConvertColorToInt(c)
            ' The converted colour text is compared with the master's original value. An unchanged
            ' colour writes nothing.
            If setValue <> selected.OriginalValue Then WriteMultipleTweaks(tweaklist, setValue)
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Each tweak receives exactly the same string, with no per-tweak formatting.
    ''' </summary>
    Private Sub WriteMultipleTweaks(tweaklist As List(Of SingleTweak), newValue As String)
        'Sets the new values in tweakdictionary
        For Each tweak In tweaklist
            _writer.AddValueToModuleText(tweak, newValue)
        Next
    End Sub
    ''' <summary>
    ''' An empty list passes, since the loop never finds an empty value.
    ''' </summary>
    Private Function VerifyFieldsHaveValues(tweakList As List(Of SingleTweak)) As Boolean
        For Each tweak In tweakList
            If tweak.OriginalValue = "" Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Reward groups link four tweaks each for rounds 1 to 5. Opponent-count groups link three
    ''' tweaks each for rounds 1 to 4.
    ''' </summary>
    Private Sub MasterArena()
        Dim masterTweakList As New List(Of String)
        masterTweakList.Clear()
        masterTweakList.Add("Arena_Round1Reward")
        masterTweakList.Add("Arena_Round1RewardDisplayAfterWin")
        masterTweakList.Add("Arena_Round1RewardDisplayIntro")
        masterTweakList.Add("Arena_Round1RewardDisplayIntro2")
        ProcessSelectedTweaks(masterTweakList, "Arena_Round1Reward")

        ' The list is cleared before each group because ProcessSelectedTweaks reads all of it, and
        ' leftover names would join the next group.
        masterTweakList.Clear()
        masterTweakList.Add("Arena_Round2Reward")
        masterTweakList.Add("Arena_Round2RewardDisplayAfterWin")
        masterTweakList.Add("Arena_Round2RewardDisplayIntro")
        masterTweakList.Add("Arena_Round2RewardDisplayIntro2")
        ProcessSelectedTweaks(masterTweakList, "Arena_Round2Reward")

        masterTweakList.Clear()
        masterTweakList.Add("Arena_Round3Reward")
        masterTweakList.Add("Arena_Round3RewardDisplayAfterWin")
        masterTweakList.Add("Arena_Round3RewardDisplayIntro")
        masterTweakList.Add("Arena_Round3RewardDisplayIntro2")
        ProcessSelectedTweaks(masterTweakList, "Arena_Round3Reward")

        masterTweakList.Clear()
        masterTweakList.Add("Arena_Round4Reward")
        masterTweakList.Add("Arena_Round4RewardDisplayAfterWin")
        masterTweakList.Add("Arena_Round4RewardDisplayIntro")
        masterTweakList.Add("Arena_Round4RewardDisplayIntro2")
        ProcessSelectedTweaks(masterTweakList, "Arena_Round4Reward")

        masterTweakList.Clear()
        masterTweakList.Add("Arena_Round5Reward")
        masterTweakList.Add("Arena_Round5RewardDisplayAfterWin")
        masterTweakList.Add("Arena_Round5RewardDisplayIntro")
        masterTweakList.Add("Arena_Round5RewardDisplayIntro2")
        ProcessSelectedTweaks(masterTweakList, "Arena_Round5Reward")

        masterTweakList.Clear()
        masterTweakList.Add("Arena_Round1ToDefeat")
        masterTweakList.Add("Arena_Round1ToDefeatIntro")
        masterTweakList.Add("Arena_Round1ToDefeatIntro2")
        ProcessSelectedTweaks(masterTweakList, "Arena_Round1ToDefeat")

        masterTweakList.Clear()
        masterTweakList.Add("Arena_Round2ToDefeat")
        masterTweakList.Add("Arena_Round2ToDefeatIntro")
        masterTweakList.Add("Arena_Round2ToDefeatIntro2")
        ProcessSelectedTweaks(masterTweakList, "Arena_Round2ToDefeat")

        masterTweakList.Clear()
        masterTweakList.Add("Arena_Round3ToDefeat")
        masterTweakList.Add("Arena_Round3ToDefeatIntro")
        masterTweakList.Add("Arena_Round3ToDefeatIntro2")
        ProcessSelectedTweaks(masterTweakList, "Arena_Round3ToDefeat")

        masterTweakList.Clear()
        masterTweakList.Add("Arena_Round4ToDefeat")
        masterTweakList.Add("Arena_Round4ToDefeatIntro")
        masterTweakList.Add("Arena_Round4ToDefeatIntro2")
        ProcessSelectedTweaks(masterTweakList, "Arena_Round4ToDefeat")
    End Sub

    Private Sub MasterTournamentBets()
        Dim masterTweakList As New List(Of String)

        'Bet1 and linked tweaks
        masterTweakList.Clear()
        masterTweakList.Add("Tournament_Bet1Amount")
        masterTweakList.Add("Tournament_Bet1MinimumNeeded")
        ' Amount and minimum needed share one value. The display and menu texts then take the same
        ' master's new value, each in its own format.
        ProcessSelectedTweaks(masterTweakList, "Tournament_Bet1Amount") 'main value for count displays
        ' Runs separately from the group above because only part of the display text is replaced.
        ProcessSelectedTweaksTournamentDisplay("Tournament_Bet1Display", "Tournament_Bet1Amount") 'set a 'minimum' display number
        ProcessSelectedTweaksMenuName("Tournament_Bet1MenuName", "Tournament_Bet1Amount") 'Menu text when presenting options to decline/accept bet of 1x


        'Bet2 and linked tweaks
        masterTweakList.Clear()
        masterTweakList.Add("Tournament_Bet2Amount")
        masterTweakList.Add("Tournament_Bet2MinimumNeeded")
        ProcessSelectedTweaks(masterTweakList, "Tournament_Bet2Amount") 'main value for count displays
        ProcessSelectedTweaksTournamentDisplay("Tournament_Bet2Display", "Tournament_Bet2Amount") 'set a 'minimum' display number
        ProcessSelectedTweaksMenuName("Tournament_Bet2MenuName", "Tournament_Bet2Amount") 'Menu text when presenting options to decline/accept bet

        'Bet3 and linked tweaks
        masterTweakList.Clear()
        masterTweakList.Add("Tournament_Bet3Amount")
        masterTweakList.Add("Tournament_Bet3MinimumNeeded")
        ProcessSelectedTweaks(masterTweakList, "Tournament_Bet3Amount") 'main value for count displays
        ProcessSelectedTweaksTournamentDisplay("Tournament_Bet3Display", "Tournament_Bet3Amount") 'set a 'minimum' display number
        ProcessSelectedTweaksMenuName("Tournament_Bet3MenuName", "Tournament_Bet3Amount") 'Menu text when presenting options to decline/accept bet

        'Bet4 and linked tweaks
        masterTweakList.Clear()
        masterTweakList.Add("Tournament_Bet4Amount")
        masterTweakList.Add("Tournament_Bet4MinimumNeeded")
        ProcessSelectedTweaks(masterTweakList, "Tournament_Bet4Amount") 'main value for count displays
        ProcessSelectedTweaksTournamentDisplay("Tournament_Bet4Display", "Tournament_Bet4Amount") 'set a 'minimum' display number
        ProcessSelectedTweaksMenuName("Tournament_Bet4MenuName", "Tournament_Bet4Amount") 'Menu text when presenting options to decline/accept bet

        'Bet5 and linked tweaks
        masterTweakList.Clear()
        masterTweakList.Add("Tournament_Bet5Amount")
        masterTweakList.Add("Tournament_Bet5MinimumNeeded")
        ProcessSelectedTweaks(masterTweakList, "Tournament_Bet5Amount") 'main value for count displays
        ProcessSelectedTweaksTournamentDisplay("Tournament_Bet5Display", "Tournament_Bet5Amount") 'set a 'minimum' display number
        ProcessSelectedTweaksMenuName("Tournament_Bet5MenuName", "Tournament_Bet5Amount") 'Menu text when presenting options to decline/accept bet
    End Sub

    Private Sub MasterSiege()
        Dim masterTweakList As New List(Of String)
        masterTweakList.Clear()
        ' Each siege value is kept equal to its text copy.
        masterTweakList.Add("Sieges_LadderDivider")
        masterTweakList.Add("Sieges_LadderDividerText")
        ProcessSelectedTweaks(masterTweakList, "Sieges_LadderDivider")

        masterTweakList.Clear()
        masterTweakList.Add("Sieges_TowerMultiplier")
        masterTweakList.Add("Sieges_TowerMultiplierText")
        ProcessSelectedTweaks(masterTweakList, "Sieges_TowerMultiplier")
    End Sub

    Private Sub MasterOther()
        Dim masterTweakList As New List(Of String)

        masterTweakList.Clear()
        ' The female compensation tweak follows the male one.
        masterTweakList.Add("AwardingFiefs_NotAwardedCompensationMale")
        masterTweakList.Add("AwardingFiefs_NotAwardedCompensationFemale")
        ProcessSelectedTweaks(masterTweakList, "AwardingFiefs_NotAwardedCompensationMale")

        masterTweakList.Clear()
        ' Names are looked up exactly as written, so they must match the database keys character
        ' for character.
        masterTweakList.Add("Propserity_GoldPerIncrease")
        masterTweakList.Add("Propserity_GoldPerIncreaseRemoved")
        ProcessSelectedTweaks(masterTweakList, "Propserity_GoldPerIncrease")

        masterTweakList.Clear()
        masterTweakList.Add("AwardingFiefs_Step1Controversy")
        masterTweakList.Add("AwardingFiefs_Step1Controversy2")
        ProcessSelectedTweaks(masterTweakList, "AwardingFiefs_Step1Controversy")

        masterTweakList.Clear()
        masterTweakList.Add("AwardingFiefs_Step3Controversy")
        masterTweakList.Add("AwardingFiefs_Step3Controversy2")
        ProcessSelectedTweaks(masterTweakList, "AwardingFiefs_Step3Controversy")

        masterTweakList.Clear()
        masterTweakList.Add("AwardingFiefs_Step3MinimumRelationship")
        masterTweakList.Add("AwardingFiefs_Step3MinimumRelationship2")
        ProcessSelectedTweaks(masterTweakList, "AwardingFiefs_Step3MinimumRelationship")

        masterTweakList.Clear()
        masterTweakList.Add("AwardingFiefs_Step4Controversy")
        masterTweakList.Add("AwardingFiefs_Step4Controversy2")
        ProcessSelectedTweaks(masterTweakList, "AwardingFiefs_Step4Controversy")

        masterTweakList.Clear()
        masterTweakList.Add("AwardingFiefs_Step4MinimumRelationship")
        masterTweakList.Add("AwardingFiefs_Step4MinimumRelationship2")
        ProcessSelectedTweaks(masterTweakList, "AwardingFiefs_Step4MinimumRelationship")


    End Sub
    Private Sub MasterPlayerFactionColor()
        Dim masterTweakList As New List(Of String)
        masterTweakList.Clear()
        masterTweakList.Add("Color_PlayerKingdom_Conversation")
        masterTweakList.Add("Color_PlayerKingdom_Conversation2")
        masterTweakList.Add("Color_PlayerKingdom_Presentations")
        masterTweakList.Add("Color_PlayerKingdom_Scripts")

        ' The scripts tweak is the master whose original value decides whether the colour changed.
        ProcessSelectedTweaksFactionColor(masterTweakList, "Color_PlayerKingdom_Scripts")
    End Sub
End Class
End Namespace
