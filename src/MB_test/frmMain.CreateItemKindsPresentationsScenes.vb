' Rewrites three module text files (item kinds, presentations, scenes) line by line into matching
' TEMP files, changing numeric fields on chosen records. Each method reads modulePath\<name>.txt
' and writes modulePath\<name>TEMP.txt. It copies the first line as is, then scans every later
' line for a record ID followed by a space. On a match it replaces fields through UpdateFields,
' using field indexes and templates held in Tweaks and values from the option panels. An edit is
' made only when the panel control or flag is enabled; all other lines pass through unchanged.
Imports System.IO.File
Imports System.Math

Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the stack amount of each ammunition item from panAmmo. Each item ID maps to one spin
    ''' control and one field index in Tweaks.Ammo. A disabled control leaves that item's line
    ''' exactly as read.
    ''' </summary>
    Public Sub CreateITEM_KINDS()
        Dim sr As System.IO.StreamReader = System.IO.File.OpenText(modulePath & "\item_kinds1.txt")
        Dim sw As New System.IO.StreamWriter(modulePath & "\item_kinds1TEMP.txt")
        Try
        Dim line As String
        ' The first line is written before the loop, so it is never tested or edited. If the file
        ' is empty, line is Nothing and the loop body never runs.
        line = sr.ReadLine
        sw.WriteLine(line)

        ' The loop reads before it tests. The final ReadLine returns Nothing, InStr on Nothing
        ' gives 0 so no branch matches, the write at the end is skipped, and the loop then stops.
        Do While Not line Is Nothing
            line = sr.ReadLine
            ' The trailing space keeps IDs that share a prefix apart. For example,
            ' "itm_practice_arrows " is not found in a line holding "itm_practice_arrows_10_amount
            ' ", so each suffixed variant reaches its own branch. Only the first matching branch
            ' runs per line.
            If InStr(line, "itm_tutorial_arrows ") > 0 Then
                If panAmmo.numTutorialArrows.Enabled Then
                    ' Format with "0" turns the control's decimal Value into a whole number with
                    ' no separators before it replaces the field at the given index.
                    line = UpdateFields(line, Tweaks.Ammo.TutorialArrowsField, Format(panAmmo.numTutorialArrows.Value, "0"))
                End If
            ElseIf InStr(line, "itm_practice_arrows ") > 0 Then
                If panAmmo.numArenaArrows.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.ArenaArrowsField, Format(panAmmo.numArenaArrows.Value, "0"))
                End If
            ElseIf InStr(line, "itm_practice_arrows_10_amount ") > 0 Then
                If panAmmo.numPracticeArrows.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.PracticeArrowsField, Format(panAmmo.numPracticeArrows.Value, "0"))
                End If
            ElseIf InStr(line, "itm_practice_arrows_100_amount ") > 0 Then
                If panAmmo.numPracticeArrows2.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.PracticeArrows2Field, Format(panAmmo.numPracticeArrows2.Value, "0"))
                End If
            ElseIf InStr(line, "itm_arrows Arrows ") > 0 Then
                If panAmmo.numArrows.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.ArrowsField, Format(panAmmo.numArrows.Value, "0"))
                End If
            ElseIf InStr(line, "itm_khergit_arrows ") > 0 Then
                If panAmmo.numKhergitArrows.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.KhergitArrowsField, Format(panAmmo.numKhergitArrows.Value, "0"))
                End If
            ElseIf InStr(line, "itm_barbed_arrows ") > 0 Then
                If panAmmo.numBarbedArrows.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.BarbedArrowsField, Format(panAmmo.numBarbedArrows.Value, "0"))
                End If
            ElseIf InStr(line, "itm_bodkin_arrows ") > 0 Then
                If panAmmo.numBodkinArrows.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.BodkinArrowsField, Format(panAmmo.numBodkinArrows.Value, "0"))
                End If
            ElseIf InStr(line, "itm_practice_arrows_2 ") > 0 Then
                If panAmmo.numArenaArrows2.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.ArenaArrows2Field, Format(panAmmo.numArenaArrows2.Value, "0"))
                End If


            ElseIf InStr(line, "itm_tutorial_throwing_daggers ") > 0 Then
                If panAmmo.numTutorialDaggers.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.TutorialDaggersField, Format(panAmmo.numTutorialDaggers.Value, "0"))
                End If
            ElseIf InStr(line, "itm_practice_throwing_daggers ") > 0 Then
                If panAmmo.numPracticeDaggers.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.PracticeDaggersField, Format(panAmmo.numPracticeDaggers.Value, "0"))
                End If
            ElseIf InStr(line, "itm_practice_throwing_daggers_100_amount ") > 0 Then
                If panAmmo.numPracticeDaggers2.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.PracticeDaggers2Field, Format(panAmmo.numPracticeDaggers2.Value, "0"))
                End If
            ElseIf InStr(line, "itm_throwing_daggers ") > 0 Then
                If panAmmo.numThrowingDaggers.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.ThrowingDaggersField, Format(panAmmo.numThrowingDaggers.Value, "0"))
                End If
            ElseIf InStr(line, "itm_darts ") > 0 Then
                If panAmmo.numDarts.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.DartsField, Format(panAmmo.numDarts.Value, "0"))
                End If
            ElseIf InStr(line, "itm_war_darts ") > 0 Then
                If panAmmo.numWarDarts.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.WarDartsField, Format(panAmmo.numWarDarts.Value, "0"))
                End If
            ElseIf InStr(line, "itm_throwing_knives ") > 0 Then
                If panAmmo.numThrowingKnives.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.ThrowingKnivesField, Format(panAmmo.numThrowingKnives.Value, "0"))
                End If


            ElseIf InStr(line, "itm_practice_bolts ") > 0 Then
                If panAmmo.numPracticeBolts.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.PracticeBoltsField, Format(panAmmo.numPracticeBolts.Value, "0"))
                End If
            ElseIf InStr(line, "itm_practice_bolts_9_amount ") > 0 Then
                If panAmmo.numPracticeBolts2.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.PracticeBolts2Field, Format(panAmmo.numPracticeBolts2.Value, "0"))
                End If
            ElseIf InStr(line, "itm_tutorial_bolts ") > 0 Then
                If panAmmo.numTutorialBolts.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.TutorialBoltsField, Format(panAmmo.numTutorialBolts.Value, "0"))
                End If
            ElseIf InStr(line, "itm_bolts ") > 0 Then
                If panAmmo.numBolts.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.BoltsField, Format(panAmmo.numBolts.Value, "0"))
                End If
            ElseIf InStr(line, "itm_steel_bolts ") > 0 Then
                If panAmmo.numSteelBolts.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.SteelBoltsField, Format(panAmmo.numSteelBolts.Value, "0"))
                End If


            ElseIf InStr(line, "itm_light_throwing_axes ") > 0 Then
                If panAmmo.numLightThrowingAxes.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.LightThrowingAxesField, Format(panAmmo.numLightThrowingAxes.Value, "0"))
                End If
            ElseIf InStr(line, "itm_throwing_axes ") > 0 Then
                If panAmmo.numThrowingAxes.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.ThrowingAxesField, Format(panAmmo.numThrowingAxes.Value, "0"))
                End If
            ElseIf InStr(line, "itm_heavy_throwing_axes ") > 0 Then
                If panAmmo.numHeavyThrowingAxes.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.HeavyThrowingAxesField, Format(panAmmo.numHeavyThrowingAxes.Value, "0"))
                End If


            ElseIf InStr(line, "itm_practice_javelin ") > 0 Then
                If panAmmo.numPracticeJavelins.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.PracticeJavelinsField, Format(panAmmo.numPracticeJavelins.Value, "0"))
                End If
            ElseIf InStr(line, "itm_javelin ") > 0 Then
                If panAmmo.numJavelins.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.JavelinsField, Format(panAmmo.numJavelins.Value, "0"))
                End If
            ElseIf InStr(line, "itm_throwing_spears ") > 0 Then
                If panAmmo.numThrowingSpears.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.ThrowingSpearsField, Format(panAmmo.numThrowingSpears.Value, "0"))
                End If
            ElseIf InStr(line, "itm_jarid ") > 0 Then
                If panAmmo.numJarids.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.JaridsField, Format(panAmmo.numJarids.Value, "0"))
                End If


            ElseIf InStr(line, "itm_cartridges ") > 0 Then
                If panAmmo.numCartridges.Enabled Then
                    line = UpdateFields(line, Tweaks.Ammo.CartridgesField, Format(panAmmo.numCartridges.Value, "0"))
                End If
            End If
            ' Edited and unedited lines are both written here. Nothing is written for the Nothing
            ' returned at end of file.
            If Not line Is Nothing Then sw.WriteLine(line)
        Loop
        Finally
        ' Finally closes both streams even when an UpdateFields call throws. The output file is
        ' then left holding only the lines written so far.
        sr.Close()
        sw.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Writes the same TEMP file as CreateITEM_KINDS, but takes the item IDs and amounts from two
    ''' grids instead of fixed controls. It has no Enabled checks: every line whose ID appears in a
    ''' grid is changed.
    ''' </summary>
    Public Sub CreateITEM_KINDS_TEST()

        Dim sr As System.IO.StreamReader = System.IO.File.OpenText(modulePath & "\item_kinds1.txt")
        Dim sw As New System.IO.StreamWriter(modulePath & "\item_kinds1TEMP.txt")
        Try
        Dim line As String
        Dim fieldnum As Integer
        Dim ammoTypeN As String
        Dim found As Boolean
        line = sr.ReadLine
        sw.WriteLine(line)

        Do While Not line Is Nothing
            found = False
            line = sr.ReadLine
            ' Only lines containing "itm_" are compared against the grid rows, which skips the
            ' per-row search on all other lines.
            If InStr(line, "itm_") > 0 Then
                ' Column 1 of each gridAmmo row holds an item ID and column 2 holds its new
                ' amount. The first row whose ID, followed by a space, occurs in the line wins,
                ' and Exit For stops the search.
                For i = 0 To panItemTest.gridAmmo.Rows.Count - 1
                    ammoTypeN = panItemTest.gridAmmo.Item(1, i).Value
                    If InStr(line, ammoTypeN & " ") > 0 Then
                        ' The field index is not fixed here. It is taken as two less than the
                        ' number DefineFields returns for this line. So if DefineFields gives 12,
                        ' field 10 is replaced.
                        fieldnum = DefineFields(line, maxFields)
                        line = UpdateFields(line, fieldnum - 2, Format(panItemTest.gridAmmo.Item(2, i).Value, "0"))
                        found = True
                        Exit For
                    End If
                Next

                ' gridReloadCount is searched only when no gridAmmo row matched. An ID listed in
                ' both grids therefore takes its gridAmmo value.
                If Not found Then
                    For i = 0 To panReloadTest.gridReloadCount.Rows.Count - 1
                        ammoTypeN = panReloadTest.gridReloadCount.Item(1, i).Value
                        If InStr(line, ammoTypeN & " ") > 0 Then
                            fieldnum = DefineFields(line, maxFields)
                            line = UpdateFields(line, fieldnum - 2, Format(panReloadTest.gridReloadCount.Item(2, i).Value, "0"))
                            found = True
                            Exit For
                        End If
                    Next
                End If

            End If
            ' Lines with no match, and lines without "itm_", are written unchanged.
            If line IsNot Nothing Then sw.WriteLine(line)
        Loop
        Finally
        sr.Close()
        sw.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Changes the tax-inefficiency numbers in the budget report presentation and the player
    ''' kingdom colour in the kingdom-naming presentation. In both cases SkipLinesWrite advances
    ''' past the ID line before the edit.
    ''' </summary>
    Public Sub CreatePRESENTATIONS()

        Dim sr As System.IO.StreamReader = System.IO.File.OpenText(modulePath & "\presentations.txt")
        Dim sw As New System.IO.StreamWriter(modulePath & "\presentationsTEMP.txt")
        Try
        Dim line As String
        line = sr.ReadLine
        sw.WriteLine(line)

        Do While Not line Is Nothing
            line = sr.ReadLine
            If InStr(line, "prsnt_budget_report ") > 0 Then
                ' SkipLinesWrite receives both streams. The line it returns, not the ID line, is
                ' the one edited below and written at the end of the loop body.
                line = SkipLinesWrite(sr, sw, line, 0)
                ' All seven updates apply to the same returned line, each at its own field index
                ' and each gated by its own control. Any mix of them can be enabled at once.
                If panTaxInefficiency.numCentersRequiredAverage.Enabled Then
                    line = UpdateFields(line, Tweaks.TaxInefficiency.CentersRequiredAverageField, Format(panTaxInefficiency.numCentersRequiredAverage.Value, "0"))
                End If
                If panTaxInefficiency.numCentersRequiredGood.Enabled Then
                    line = UpdateFields(line, Tweaks.TaxInefficiency.CentersRequiredGoodField, Format(panTaxInefficiency.numCentersRequiredGood.Value, "0"))
                End If
                If panTaxInefficiency.numCentersRequiredPoor.Enabled Then
                    line = UpdateFields(line, Tweaks.TaxInefficiency.CentersRequiredPoorField, Format(panTaxInefficiency.numCentersRequiredPoor.Value, "0"))
                End If
                If panTaxInefficiency.numMaxInefficiency.Enabled Then
                    line = UpdateFields(line, Tweaks.TaxInefficiency.MaxInefficiencyField, Format(panTaxInefficiency.numMaxInefficiency.Value, "0"))
                End If
                If panTaxInefficiency.numPercentInefficiencyAverage.Enabled Then
                    line = UpdateFields(line, Tweaks.TaxInefficiency.PercentInefficiencyAverageField, Format(panTaxInefficiency.numPercentInefficiencyAverage.Value, "0"))
                End If
                If panTaxInefficiency.numPercentInefficiencyGood.Enabled Then
                    line = UpdateFields(line, Tweaks.TaxInefficiency.PercentInefficiencyGoodField, Format(panTaxInefficiency.numPercentInefficiencyGood.Value, "0"))
                End If
                If panTaxInefficiency.numPercentInefficiencyPoor.Enabled Then
                    line = UpdateFields(line, Tweaks.TaxInefficiency.PercentInefficiencyPoorField, Format(panTaxInefficiency.numPercentInefficiencyPoor.Value, "0"))
                End If
            ElseIf InStr(line, "prsnt_name_kingdom ") > 0 Then
                ' Unlike the other edits, this one is gated by a flag rather than a control's
                ' Enabled state. With the flag off, the ID line is written as read and
                ' SkipLinesWrite is not called.
                If okToChangePlayerKingdomColor Then
                    line = SkipLinesWrite(sr, sw, line, 1)
                    ' The colour shown on the label's background is turned into an integer by
                    ' ConvertColorToInt and written as plain decimal digits.
                    line = UpdateFields(line, Tweaks.FactionColors.PlayerKingdomColor_PresentationsField, Format(Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorPlayerKingdomBox.BackColor), "0"), ""))
                End If
            End If
            ' The written line is either the original line or the line SkipLinesWrite returned,
            ' with its fields replaced.
            If line IsNot Nothing Then sw.WriteLine(line)
        Loop
        Finally
        sr.Close()
        sw.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sets the size of each random battle scene. Each scene has a template string in
    ''' Tweaks.BattleMapSize, and part of that template is overwritten with the control's value in
    ''' lowercase hexadecimal. The whole template then replaces one field of the scene line.
    ''' </summary>
    Public Sub CreateSCENES()

        Dim sr As System.IO.StreamReader = System.IO.File.OpenText(modulePath & "\scenes.txt")
        Dim sw As New System.IO.StreamWriter(modulePath & "\scenesTEMP.txt")
        Try
        Dim line As String
        Dim newval, newNum As String

        line = sr.ReadLine
        sw.WriteLine(line)

        Do While Not line Is Nothing
            line = sr.ReadLine
            ' The trailing space separates "scn_random_scene_steppe " from
            ' "scn_random_scene_steppe_forest ", so each forest variant reaches its own branch
            ' even though its ID starts the same way.
            If InStr(line, "scn_random_scene_steppe ") > 0 Then
                If panBattleMapSize.numSteppe.Enabled Then
                    ' The template is read fresh from Tweaks every time, so repeated runs never
                    ' build on an earlier edit.
                    newval = Tweaks.BattleMapSize.Steppe
                    ' CInt rounds the control's decimal value to an Integer before conversion.
                    ' StrConv lowercases whatever digit string ConvertDecimalToHex returns.
                    newNum = StrConv(ConvertDecimalToHex(CInt(panBattleMapSize.numSteppe.Value)), VbStrConv.Lowercase)
                    ' Keeps the template up to SteppeStartPos, inserts newNum, then keeps
                    ' everything after the five characters that begin at SteppeStartPos. With a
                    ' 20-character template and a start of 8, characters 0–7 and 13–19 survive.
                    ' The template must be at least start + 5 long, or Substring throws. The
                    ' result keeps the template's length only when newNum is five characters.
                    newval = newval.Substring(0, Tweaks.BattleMapSize.SteppeStartPos) + newNum + newval.Substring(Tweaks.BattleMapSize.SteppeStartPos + 5, Len(newval) - (Tweaks.BattleMapSize.SteppeStartPos + 5))
                    ' The rebuilt template is written whole into the field at SteppeField,
                    ' replacing that field's previous contents.
                    line = UpdateFields(line, Tweaks.BattleMapSize.SteppeField, newval)
                End If
            ElseIf InStr(line, "scn_random_scene_plain ") > 0 Then
                If panBattleMapSize.numPlain.Enabled Then
                    newval = Tweaks.BattleMapSize.Plain
                    newNum = StrConv(ConvertDecimalToHex(CInt(panBattleMapSize.numPlain.Value)), VbStrConv.Lowercase)
                    newval = newval.Substring(0, Tweaks.BattleMapSize.PlainStartPos) + newNum + newval.Substring(Tweaks.BattleMapSize.PlainStartPos + 5, Len(newval) - (Tweaks.BattleMapSize.PlainStartPos + 5))
                    line = UpdateFields(line, Tweaks.BattleMapSize.PlainField, newval)
                End If
            ElseIf InStr(line, "scn_random_scene_snow ") > 0 Then
                If panBattleMapSize.numSnow.Enabled Then
                    newval = Tweaks.BattleMapSize.Snow
                    newNum = StrConv(ConvertDecimalToHex(CInt(panBattleMapSize.numSnow.Value)), VbStrConv.Lowercase)
                    newval = newval.Substring(0, Tweaks.BattleMapSize.SnowStartPos) + newNum + newval.Substring(Tweaks.BattleMapSize.SnowStartPos + 5, Len(newval) - (Tweaks.BattleMapSize.SnowStartPos + 5))
                    line = UpdateFields(line, Tweaks.BattleMapSize.SnowField, newval)
                End If
            ElseIf InStr(line, "scn_random_scene_desert ") > 0 Then
                If panBattleMapSize.numDesert.Enabled Then
                    newval = Tweaks.BattleMapSize.Desert
                    newNum = StrConv(ConvertDecimalToHex(CInt(panBattleMapSize.numDesert.Value)), VbStrConv.Lowercase)
                    newval = newval.Substring(0, Tweaks.BattleMapSize.DesertStartPos) + newNum + newval.Substring(Tweaks.BattleMapSize.DesertStartPos + 5, Len(newval) - (Tweaks.BattleMapSize.DesertStartPos + 5))
                    line = UpdateFields(line, Tweaks.BattleMapSize.DesertField, newval)
                End If

            ElseIf InStr(line, "scn_random_scene_steppe_forest ") > 0 Then
                If panBattleMapSize.numSteppeForest.Enabled Then
                    newval = Tweaks.BattleMapSize.SteppeForest
                    newNum = StrConv(ConvertDecimalToHex(CInt(panBattleMapSize.numSteppeForest.Value)), VbStrConv.Lowercase)
                    newval = newval.Substring(0, Tweaks.BattleMapSize.SteppeForestStartPos) + newNum + newval.Substring(Tweaks.BattleMapSize.SteppeForestStartPos + 5, Len(newval) - (Tweaks.BattleMapSize.SteppeForestStartPos + 5))
                    line = UpdateFields(line, Tweaks.BattleMapSize.SteppeForestField, newval)
                End If
            ElseIf InStr(line, "scn_random_scene_plain_forest ") > 0 Then
                If panBattleMapSize.numPlainForest.Enabled Then
                    newval = Tweaks.BattleMapSize.PlainForest
                    newNum = StrConv(ConvertDecimalToHex(CInt(panBattleMapSize.numPlainForest.Value)), VbStrConv.Lowercase)
                    newval = newval.Substring(0, Tweaks.BattleMapSize.PlainForestStartPos) + newNum + newval.Substring(Tweaks.BattleMapSize.PlainForestStartPos + 5, Len(newval) - (Tweaks.BattleMapSize.PlainForestStartPos + 5))
                    line = UpdateFields(line, Tweaks.BattleMapSize.PlainForestField, newval)
                End If
            ElseIf InStr(line, "scn_random_scene_snow_forest ") > 0 Then
                If panBattleMapSize.numSnowForest.Enabled Then
                    newval = Tweaks.BattleMapSize.SnowForest
                    newNum = StrConv(ConvertDecimalToHex(CInt(panBattleMapSize.numSnowForest.Value)), VbStrConv.Lowercase)
                    newval = newval.Substring(0, Tweaks.BattleMapSize.SnowForestStartPos) + newNum + newval.Substring(Tweaks.BattleMapSize.SnowForestStartPos + 5, Len(newval) - (Tweaks.BattleMapSize.SnowForestStartPos + 5))
                    line = UpdateFields(line, Tweaks.BattleMapSize.SnowForestField, newval)
                End If
            ElseIf InStr(line, "scn_random_scene_desert_forest ") > 0 Then
                If panBattleMapSize.numDesertForest.Enabled Then
                    newval = Tweaks.BattleMapSize.DesertForest
                    newNum = StrConv(ConvertDecimalToHex(CInt(panBattleMapSize.numDesertForest.Value)), VbStrConv.Lowercase)
                    newval = newval.Substring(0, Tweaks.BattleMapSize.DesertForestStartPos) + newNum + newval.Substring(Tweaks.BattleMapSize.DesertForestStartPos + 5, Len(newval) - (Tweaks.BattleMapSize.DesertForestStartPos + 5))
                    line = UpdateFields(line, Tweaks.BattleMapSize.DesertForestField, newval)
                End If
            End If

            ' Scene lines pass through unchanged when no branch matched or the matching control
            ' was disabled.
            If line IsNot Nothing Then sw.WriteLine(line)
        Loop

        Finally
        ' Both streams close here whether or not a Substring or UpdateFields call threw earlier.
        sr.Close()
        sw.Close()
        End Try
    End Sub

End Class
End Namespace
