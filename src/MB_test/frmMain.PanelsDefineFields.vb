' Builds the settings form's panel switching and supplies helpers that split text into
' space-separated fields. AddAllPanels places every panel at one shared location and size, so the
' panels sit in a stack and only the front one shows. The tree's AfterSelect handler picks the
' visible panel by bringing it to the front, but only once moduleLoaded is set. SetInitialValues
' resets faction-color flags and then runs a fixed sequence of Get...Values loaders. DefineFields
' and DefineFields2 walk a string token by token, and DefineFields3 uses DefineFields to count the
' tokens in its search text before handing positions to DefineFields4.
Imports IO_Library


Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expands the second top-level tree node, then stacks all panels onto the form so the tree
    ''' handler has panels to bring forward.
    ''' </summary>
    Private Sub TextFromFile_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        treeMenu.Nodes(1).Expand()
        AddAllPanels()
    End Sub

    ''' <summary>
    ''' Re-enables changing the player kingdom color and switches off faction-color save
    ''' compatibility before reading the loaded data into the panels.
    ''' </summary>
    Public Sub SetInitialValues()
        okToChangePlayerKingdomColor = True

        '*************   Faction colors
        Dim curTweak As Tweak = Tweaks
        ' The two compatibility flags are cleared through curTweak, which is read from Tweaks.
        With curTweak
            With .FactionColors
                .FactionColorSaveCompatEnabled = False
                .okToEnableFactionColorSaveCompat = False
            End With
        End With

        ' Menu values are read first; the side-menu loaders that follow keep the order their own
        ' comment calls important.
        GetMENUValues()                             'menus

        'get side menu's dat - order important.   
        GetTROOPSValues()                           'trooops
        GetSCRIPTSValues()                          'scripts
        GetPARTY_TEMPLATESValues()                  'party templates
        GetCONVERSATIONValues()                     'dialogue
        GetSIMPLE_TRIGGERSValues()                  'simple triggers
        GetFACTIONSValues()                         'factions
        GetITEM_KINDSValuesTEST()                   'items - arrows
        GetPRESENTATIONSValues()                    'presentations
        GetSCENESValues()                           'scenes                      
        GetTRIGGERSValues()                         'global triggers
        GetSKILLSValues()                           'skills
 
        ' Mission templates are read last, after the marked side-menu sequence.
        GetMISSION_TEMPLATESValues()
    End Sub

    ''' <summary>
    ''' Each If is tested on its own, with no ElseIf, so every caption comparison runs on each
    ''' selection; a node whose text matches none of them leaves the current front panel unchanged.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeMenu.AfterSelect
        ' Panel switching is allowed only after a module has been loaded; before that, only the
        ' first caption may stay selected.
        If moduleLoaded Then
            If treeMenu.SelectedNode.Text = "入门指南" Then panGettingStarted.BringToFront()
            If treeMenu.SelectedNode.Text = "牛的行为" Then panCattle.BringToFront()
            If treeMenu.SelectedNode.Text = "设定" Then panSettings.BringToFront()
            If treeMenu.SelectedNode.Text = "投注金额及其他" Then panArena.BringToFront()
            If treeMenu.SelectedNode.Text = "玩家部队" Then panPartySize.BringToFront()
            If treeMenu.SelectedNode.Text = "强盗部队" Then panPartySizeBandits.BringToFront()
            If treeMenu.SelectedNode.Text = "建筑发展（建造时间及费用）" Then panVillageImprovements.BringToFront()
            If treeMenu.SelectedNode.Text = "村长任务" Then panQuestsVillage.BringToFront()
            If treeMenu.SelectedNode.Text = "镇长任务" Then panQuestsMayor.BringToFront()
            If treeMenu.SelectedNode.Text = "食物消耗" Then panFoodConsumption.BringToFront()
            If treeMenu.SelectedNode.Text = "敌方领主（逃脱机率）" Then panEnemyLordEscapeCaptureRates.BringToFront()
            If treeMenu.SelectedNode.Text = "部队招募" Then panTroopRecruitment.BringToFront()
            If treeMenu.SelectedNode.Text = "俘虏管理" Then panPrisoners.BringToFront()

            If treeMenu.SelectedNode.Text = "阵营颜色" Then panFactionColors.BringToFront()
            If treeMenu.SelectedNode.Text = "弹药（箭矢、弩矢等）" Then panItemTest.BringToFront()
            If treeMenu.SelectedNode.Text = "部队薪资" Then panTroopWages.BringToFront()

            If treeMenu.SelectedNode.Text = "村庄声望" Then panReputationVillage.BringToFront()
            If treeMenu.SelectedNode.Text = "城镇声望" Then panReputationTown.BringToFront()
            If treeMenu.SelectedNode.Text = "女士声望" Then panReputationLady.BringToFront()
            If treeMenu.SelectedNode.Text = "领主声望（１）" Then panReputationLord1.BringToFront()
            If treeMenu.SelectedNode.Text = "领主声望（２）" Then panReputationLord2.BringToFront()
            If treeMenu.SelectedNode.Text = "领主声望（３）" Then panReputationLord3.BringToFront()

            If treeMenu.SelectedNode.Text = "无效税收" Then panTaxInefficiency.BringToFront()
            If treeMenu.SelectedNode.Text = "封地收入／租金" Then panFiefIncome.BringToFront()
            If treeMenu.SelectedNode.Text = "分配封地" Then panAssigningFiefs.BringToFront()

            If treeMenu.SelectedNode.Text = "杂项" Then panMisc.BringToFront()

            If treeMenu.SelectedNode.Text = "女士任务" Then panQuestsLady.BringToFront()
            If treeMenu.SelectedNode.Text = "领主任务" Then panQuestsLord.BringToFront()
            If treeMenu.SelectedNode.Text = "统治权" Then panRightToRule.BringToFront()
            If treeMenu.SelectedNode.Text = "围城" Then panSieges.BringToFront()
            If treeMenu.SelectedNode.Text = "地图大小（战场）" Then panBattleMapSize.BringToFront()


            If treeMenu.SelectedNode.Text = "任务相关行为" Then panHonorQuests.BringToFront()
            If treeMenu.SelectedNode.Text = "其他行为" Then panHonorOther.BringToFront()
            If treeMenu.SelectedNode.Text = "商人（可用资金）" Then panMerchants.BringToFront()
            If treeMenu.SelectedNode.Text = "战场延续" Then panBattlesContinue.BringToFront()
            If treeMenu.SelectedNode.Text = "技能" Then panSkills.BringToFront()
            If treeMenu.SelectedNode.Text = "强盗侵扰" Then panBanditInfestations.BringToFront()
            If treeMenu.SelectedNode.Text = "建筑发展（效果）" Then panImprovementEffects.BringToFront()
            If treeMenu.SelectedNode.Text = "招募俘虏" Then panRecruitPrisoners.BringToFront()
            If treeMenu.SelectedNode.Text = "电脑领主部队" Then panAILords.BringToFront()
            If treeMenu.SelectedNode.Text = "部队增援" Then panReinforcements.BringToFront()

            If treeMenu.SelectedNode.Text = "繁荣度（村庄限定）" Then panProsperityVillage.BringToFront()
            If treeMenu.SelectedNode.Text = "繁荣度（一般）" Then panProsperityGeneral.BringToFront()
            If treeMenu.SelectedNode.Text = "封地授予条件" Then panHowFiefsAreAwarded.BringToFront()
            If treeMenu.SelectedNode.Text = "竞技大会频率" Then panTournamentFrequency.BringToFront()
            If treeMenu.SelectedNode.Text = "开启事业" Then panEnterpriseStart.BringToFront()
            If treeMenu.SelectedNode.Text = "价格（输入／输出）" Then panEnterprisePrices.BringToFront()
            If treeMenu.SelectedNode.Text = "事业详情" Then panEnterpriseDetail.BringToFront()
            If treeMenu.SelectedNode.Text = "从选单中选择任务" Then panChooseQuestFromMenu.BringToFront()
            If treeMenu.SelectedNode.Text = "同伴管理" Then panCompanionManagement.BringToFront()
            If treeMenu.SelectedNode.Text = "重新装弹前的射击次数" Then panReloadTest.BringToFront()
        Else
            ' Any other node sends the selection back to the first root node and shows an error
            ' box. Setting SelectedNode raises AfterSelect again, and that nested call is quiet
            ' only when the text of Nodes(0) is the first caption.
            If treeMenu.SelectedNode.Text <> "入门指南" Then
                treeMenu.SelectedNode = treeMenu.Nodes(0)
                MsgBox("没有载入剧本！请点选 ""载入剧本"" ，选择您想修改的剧本！  ", vbCritical, Nothing)
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each panel is added to the form's Controls at the same point and size, so they overlap
    ''' completely. Visibility then depends only on z-order.
    ''' </summary>
    Private Sub AddAllPanels()

        '######  This Section Will Load Up Additional User Controls onto Form 1  ######
        AddOnePanel(panGettingStarted)
        AddOnePanel(panCattle)
        AddOnePanel(panArena)
        AddOnePanel(panPartySize)
        AddOnePanel(panPartySizeBandits)
        AddOnePanel(panVillageImprovements)
        AddOnePanel(panQuestsVillage)
        AddOnePanel(panQuestsMayor)
        AddOnePanel(panFoodConsumption)
        AddOnePanel(panEnemyLordEscapeCaptureRates)
        AddOnePanel(panTroopRecruitment)
        AddOnePanel(panPrisoners)
        AddOnePanel(panFactionColors)
        AddOnePanel(panAmmo)
        AddOnePanel(panTroopWages)
        AddOnePanel(panReputationVillage)
        AddOnePanel(panReputationTown)
        AddOnePanel(panReputationLady)
        AddOnePanel(panReputationLord1)
        AddOnePanel(panReputationLord2)
        AddOnePanel(panReputationLord3)
        AddOnePanel(panTaxInefficiency)
        AddOnePanel(panFiefIncome)
        AddOnePanel(panAssigningFiefs)
        AddOnePanel(panMisc)
        AddOnePanel(panQuestsLady)
        AddOnePanel(panQuestsLord)
        AddOnePanel(panRightToRule)
        AddOnePanel(panSieges)
        AddOnePanel(panBattleMapSize)
        AddOnePanel(panHonorQuests)
        AddOnePanel(panHonorOther)
        AddOnePanel(panMerchants)
        AddOnePanel(panBattlesContinue)
        AddOnePanel(panSkills)
        AddOnePanel(panBanditInfestations)
        AddOnePanel(panImprovementEffects)
        AddOnePanel(panRecruitPrisoners)
        AddOnePanel(panAILords)
        AddOnePanel(panReinforcements)
        AddOnePanel(panProsperityVillage)
        AddOnePanel(panProsperityGeneral)
        AddOnePanel(panHowFiefsAreAwarded)
        AddOnePanel(panTournamentFrequency)
        AddOnePanel(panEnterpriseDetail)
        AddOnePanel(panEnterprisePrices)
        AddOnePanel(panEnterpriseStart)
        AddOnePanel(panChooseQuestFromMenu)
        AddOnePanel(panCompanionManagement)
        AddOnePanel(panItemTest)
        AddOnePanel(panReloadTest)
        ' The blank and log panels are added last, after all the content panels.
        AddOnePanel(panBlank)       '*** put this at the end
        AddOnePanel(panLog)         '*** put this at the end
        ' Brings the settings panel to the front so it is the first one visible once loading
        ' finishes.
        panSettings.BringToFront()

    End Sub

    ''' <summary>
    ''' Gives the panel the shared default position and size, then adds it to the form; ByRef is not
    ''' needed because the reference is never reassigned.
    ''' </summary>
    Private Sub AddOnePanel(ByRef curPanel As UserControl)
        curPanel.Location = defaultPanelPoint
        curPanel.Size = defaultPanelSize
        Controls.Add(curPanel)
    End Sub

    ''' <summary>
    ''' Returns the targetField-th token of myText, counting from 1, where tokens are separated by
    ''' runs of spaces only; tabs stay inside tokens. If the text runs out first, it returns the
    ''' number of tokens found as a string. Example: "  ab cd" with target 2 gives "cd"; "x y z"
    ''' with target 9999 gives "3"; an empty string or a target of 0 gives "0".
    ''' </summary>
    Public Function DefineFields(ByVal myText As String, ByVal targetField As Integer) As String
        Dim i As Integer
        Dim currentString As String
        Dim currentField As Integer = 0

        i = 1
        ' i is a 1-based character position for Mid. The loop stops when the wanted field is
        ' reached or the text is used up.
        Do Until currentField = targetField Or i > Len(myText)

            currentString = ""
            currentField = currentField + 1

            ' Skips leading spaces. Mid past the end returns an empty string, which is not a
            ' space, so this loop cannot run past the text.
            Do Until Mid(myText, i, 1) <> " "
                i = i + 1
            Loop
            Do Until Mid(myText, i, 1) = " " Or i > Len(myText)
                currentString = currentString & Mid(myText, i, 1)
                i = i + 1
            Loop

            ' A field is counted before its match is checked, so trailing spaces after the last
            ' token never add an extra empty field.
            If currentField = targetField Then
                Return currentString
            End If

            ' Skips the gap before the next token, so i > Len ends the outer loop right after the
            ' last token.
            Do Until Mid(myText, i, 1) <> " "
                i = i + 1
            Loop

        Loop

        ' Reached only when the text ended before targetField tokens were found.
        Return Convert.ToString(currentField)

    End Function

    ''' <summary>
    ''' Same token walk as DefineFields, but it also reports through fieldStart the 1-based position
    ''' where a field begins.
    ''' </summary>
    Public Function DefineFields2(ByVal myText As String, ByVal targetField As Integer, ByRef fieldStart As Integer) As String
        Dim i As Integer
        Dim currentString As String
        Dim currentField As Integer = 0

        i = 1
        Do Until currentField = targetField Or i > Len(myText)

            currentString = ""
            currentField = currentField + 1

            Do Until Mid(myText, i, 1) <> " "
                i = i + 1
            Loop
            ' Recorded for every field visited. On success it marks the returned token, as in "
            ' ab cd" with target 2, where it becomes 6. On a miss it keeps the start of the last
            ' token, and with no tokens the caller's value is left as it was.
            fieldStart = i
            Do Until Mid(myText, i, 1) = " " Or i > Len(myText)
                currentString = currentString & Mid(myText, i, 1)
                i = i + 1
            Loop

            If currentField = targetField Then
                Return currentString
            End If

            Do Until Mid(myText, i, 1) <> " "
                i = i + 1
            Loop

        Loop

        Return Convert.ToString(currentField)

    End Function

    ''' <summary>
    ''' Looks for textToFindBefore first and falls back to textToFindAfter, passing DefineFields4
    ''' the 0-based index of the first match together with a second argument that depends on which
    ''' text matched.
    ''' </summary>
    Public Function DefineFields3(ByVal myText As String, _
                           ByVal textToFindBefore As String, _
                           ByVal textToFindAfter As String) As Integer

        Dim myTextIndex, myTextIndexEnd, returnInt As Integer

        If InStr(myText, textToFindBefore) > 0 Then

            myTextIndex = myText.IndexOf(textToFindBefore)
            ' DefineFields with 9999 returns the token count of the search text, and one is added.
            ' For example, "set var" gives "2", so the value passed is 3.
            myTextIndexEnd = Convert.ToInt32(DefineFields(textToFindBefore, 9999)) + 1

            returnInt = DefineFields4(myText, myTextIndex, myTextIndexEnd)
            Return returnInt

        ElseIf InStr(myText, textToFindAfter) > 0 Then

            ' The after-text branch passes 0 as the second argument instead of a token count.
            myTextIndex = myText.IndexOf(textToFindAfter)

            returnInt = DefineFields4(myText, myTextIndex, 0)
            Return returnInt

        Else
            ' Nothing converts to 0 for an Integer return, so a caller receives 0 when neither
            ' text is present.
            Return Nothing
        End If

    End Function

End Class
End Namespace
