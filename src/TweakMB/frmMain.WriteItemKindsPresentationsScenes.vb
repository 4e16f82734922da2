' Rewrites three module text files, for item kinds, presentations and scenes, using values from
' the form's numeric controls. Each method reads the source file under modulePath line by line and
' writes every line into a sibling file with TEMP added to its name, copying the first line
' unchanged. Records are found by an id followed by a space, and a field is patched through
' UpdateFields only when the matching control is enabled. Field positions come from the Tweaks
' settings. The methods only read the source files; all output goes to the TEMP files.
Imports System.Data.SqlClient
Imports System.Math
Imports VB = Microsoft.VisualBasic
Imports System.IO

Namespace TweakMB
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Module Files"

#Region "Write Out Module Files"

    ''' ---------------------------------------------------------------
    ''' <summary>
    ''' Create (replace) item_kinds1 file
    ''' </summary>
    ''' ---------------------------------------------------------------
    Public Sub CreateITEM_KINDS()

        ' Holds the current line, which is changed in place by each patch and then written out at
        ' the bottom of the loop.
        Dim LineIn As String
        Dim objReader As System.IO.StreamReader
        Dim objWriter As System.IO.StreamWriter

        ' The reader opens the original file and the writer creates or overwrites the TEMP file.
        ' Both must stay open together because lines are streamed straight from one to the other
        ' and never buffered.
        objReader = System.IO.File.OpenText(modulePath & "\item_kinds1.txt")
        objWriter = New System.IO.StreamWriter(modulePath & "\item_kinds1TEMP.txt")
        ' The Finally block closes both streams even if UpdateFields or a control read throws
        ' partway through. In that case the TEMP file is left holding only the lines written so
        ' far.
        Try

        'write out header
        LineIn = objReader.ReadLine
        ' The first line is copied unchanged and is never matched against the ids. On an empty
        ' file, ReadLine gives Nothing and the loop below never runs.
        objWriter.WriteLine(LineIn)

        ' The condition is tested before each read, so the loop is left as soon as a read
        ' returns Nothing at the end of the file.
        Do While LineIn IsNot Nothing

            LineIn = objReader.ReadLine
            If LineIn Is Nothing Then Exit Do

            ' Each id is searched for with a trailing space so that an id that is a prefix of
            ' another does not match it. For example, "itm_practice_arrows " is not found in a
            ' line holding "itm_practice_arrows_10_amount ", because an underscore follows
            ' "arrows" there. The ElseIf chain stops at the first hit, so at most one ammo field
            ' is patched per line.
            If InStr(LineIn, "itm_tutorial_arrows ") > 0 Then '0            
                ' A disabled control means the line passes through untouched, keeping whatever
                ' value the file already had.
                If panAmmo.numTutorialArrows.Enabled Then
                    ' UpdateFields receives the line, the field index from Tweaks.Ammo and the
                    ' control value formatted with no decimal places. Its return value replaces
                    ' the line, and that is what gets written.
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.TutorialArrowsField, Format(panAmmo.numTutorialArrows.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_practice_arrows ") > 0 Then '1
                If panAmmo.numArenaArrows.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.ArenaArrowsField, Format(panAmmo.numArenaArrows.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_practice_arrows_10_amount ") > 0 Then '2
                If panAmmo.numPracticeArrows.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.PracticeArrowsField, Format(panAmmo.numPracticeArrows.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_practice_arrows_100_amount ") > 0 Then ' - new for v1012
                If panAmmo.numPracticeArrows2.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.PracticeArrows2Field, Format(panAmmo.numPracticeArrows2.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_arrows Arrows ") > 0 Then '3
                ' This id includes the display name after the id. A line starting "itm_arrows "
                ' with a different name after it would not be patched.
                If panAmmo.numArrows.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.ArrowsField, Format(panAmmo.numArrows.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_khergit_arrows ") > 0 Then '4
                If panAmmo.numKhergitArrows.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.KhergitArrowsField, Format(panAmmo.numKhergitArrows.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_barbed_arrows ") > 0 Then '5
                If panAmmo.numBarbedArrows.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.BarbedArrowsField, Format(panAmmo.numBarbedArrows.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_bodkin_arrows ") > 0 Then '6
                If panAmmo.numBodkinArrows.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.BodkinArrowsField, Format(panAmmo.numBodkinArrows.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_practice_arrows_2 ") > 0 Then
                If panAmmo.numArenaArrows2.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.ArenaArrows2Field, Format(panAmmo.numArenaArrows2.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_tutorial_throwing_daggers ") > 0 Then '7
                If panAmmo.numTutorialDaggers.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.TutorialDaggersField, Format(panAmmo.numTutorialDaggers.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_practice_throwing_daggers ") > 0 Then '8
                If panAmmo.numPracticeDaggers.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.PracticeDaggersField, Format(panAmmo.numPracticeDaggers.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_practice_throwing_daggers_100_amount ") > 0 Then 'new for v1012
                If panAmmo.numPracticeDaggers2.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.PracticeDaggers2Field, Format(panAmmo.numPracticeDaggers2.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_throwing_daggers ") > 0 Then '9
                If panAmmo.numThrowingDaggers.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.ThrowingDaggersField, Format(panAmmo.numThrowingDaggers.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_darts ") > 0 Then '10
                If panAmmo.numDarts.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.DartsField, Format(panAmmo.numDarts.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_war_darts ") > 0 Then '11
                If panAmmo.numWarDarts.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.WarDartsField, Format(panAmmo.numWarDarts.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_throwing_knives ") > 0 Then '12
                If panAmmo.numThrowingKnives.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.ThrowingKnivesField, Format(panAmmo.numThrowingKnives.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_practice_bolts ") > 0 Then '13
                If panAmmo.numPracticeBolts.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.PracticeBoltsField, Format(panAmmo.numPracticeBolts.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_practice_bolts_9_amount ") > 0 Then 'new for v1012
                If panAmmo.numPracticeBolts2.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.PracticeBolts2Field, Format(panAmmo.numPracticeBolts2.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_tutorial_bolts ") > 0 Then
                If panAmmo.numTutorialBolts.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.TutorialBoltsField, Format(panAmmo.numTutorialBolts.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_bolts ") > 0 Then
                ' The trailing space also keeps this test from matching "itm_steel_bolts",
                ' "itm_practice_bolts" or "itm_tutorial_bolts", since none of them contains
                ' "itm_bolts " as a substring.
                If panAmmo.numBolts.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.BoltsField, Format(panAmmo.numBolts.Value, "0"))
                End If
            ElseIf InStr(LineIn, "itm_steel_bolts ") > 0 Then
                If panAmmo.numSteelBolts.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.SteelBoltsField, Format(panAmmo.numSteelBolts.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_light_throwing_axes ") > 0 Then 'new for v1012
                If panAmmo.numLightThrowingAxes.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.LightThrowingAxesField, Format(panAmmo.numLightThrowingAxes.Value, "0"))
                End If
            ElseIf InStr(LineIn, "itm_throwing_axes ") > 0 Then
                If panAmmo.numThrowingAxes.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.ThrowingAxesField, Format(panAmmo.numThrowingAxes.Value, "0"))
                End If
            ElseIf InStr(LineIn, "itm_heavy_throwing_axes ") > 0 Then 'new for v1012
                If panAmmo.numHeavyThrowingAxes.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.HeavyThrowingAxesField, Format(panAmmo.numHeavyThrowingAxes.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_practice_javelin ") > 0 Then
                If panAmmo.numPracticeJavelins.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.PracticeJavelinsField, Format(panAmmo.numPracticeJavelins.Value, "0"))
                End If
            ElseIf InStr(LineIn, "itm_javelin ") > 0 Then
                If panAmmo.numJavelins.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.JavelinsField, Format(panAmmo.numJavelins.Value, "0"))
                End If
            ElseIf InStr(LineIn, "itm_throwing_spears ") > 0 Then
                If panAmmo.numThrowingSpears.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.ThrowingSpearsField, Format(panAmmo.numThrowingSpears.Value, "0"))
                End If

            ElseIf InStr(LineIn, "itm_jarid ") > 0 Then
                If panAmmo.numJarids.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.JaridsField, Format(panAmmo.numJarids.Value, "0"))
                End If
            ElseIf InStr(LineIn, "itm_cartridges ") > 0 Then
                If panAmmo.numCartridges.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.Ammo.CartridgesField, Format(panAmmo.numCartridges.Value, "0"))
                End If
            End If

            ' Every line read is written exactly once, whether patched or not, so the TEMP file
            ' keeps the same record order as the source.
            objWriter.WriteLine(LineIn)

        Loop

        Finally
        ' Closing the writer flushes its buffered text. Until this runs, the TEMP file may be
        ' incomplete on disk.
        objReader.Close()
        objWriter.Close()
        End Try

    End Sub
    Public Sub CreateITEM_KINDS_TEST()

    End Sub

    ''' ---------------------------------------------------------------
    ''' <summary>
    ''' Create (replace) presentations file
    ''' </summary>
    ''' ---------------------------------------------------------------
    Public Sub CreatePRESENTATIONS()

        Dim LineIn As String
        Dim objReader As System.IO.StreamReader
        Dim objWriter As System.IO.StreamWriter

        ' Same streaming pattern as the item kinds method, from presentations.txt into
        ' presentationsTEMP.txt.
        objReader = System.IO.File.OpenText(modulePath & "\presentations.txt")
        objWriter = New System.IO.StreamWriter(modulePath & "\presentationsTEMP.txt")
        Try

        'write out header
        LineIn = objReader.ReadLine
        objWriter.WriteLine(LineIn)

        Do While LineIn IsNot Nothing
            LineIn = objReader.ReadLine
            If LineIn Is Nothing Then Exit Do

            ' Only two presentations are handled here. Every other line is copied unchanged by the
            ' shared WriteLine at the bottom of the loop.
            If InStr(LineIn, "prsnt_budget_report ") > 0 Then

                ' SkipLinesWrite is given the reader, the writer, the matched line and a count of
                ' 0. Whatever line it returns becomes LineIn. The tax fields below are therefore
                ' patched in that returned line, which is then written by the shared WriteLine.
                LineIn = SkipLinesWrite(objReader, objWriter, LineIn, 0)

                ' The seven tax checks are independent Ifs, not an ElseIf chain. Each enabled
                ' control patches its own field in the same line, one after another, so several
                ' fields can change in one pass.
                If panTaxInefficiency.numCentersRequiredAverage.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.TaxInefficiency.CentersRequiredAverageField, Format(panTaxInefficiency.numCentersRequiredAverage.Value, "0"))
                End If
                If panTaxInefficiency.numCentersRequiredGood.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.TaxInefficiency.CentersRequiredGoodField, Format(panTaxInefficiency.numCentersRequiredGood.Value, "0"))
                End If
                If panTaxInefficiency.numCentersRequiredPoor.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.TaxInefficiency.CentersRequiredPoorField, Format(panTaxInefficiency.numCentersRequiredPoor.Value, "0"))
                End If
                If panTaxInefficiency.numMaxInefficiency.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.TaxInefficiency.MaxInefficiencyField, Format(panTaxInefficiency.numMaxInefficiency.Value, "0"))
                End If
                If panTaxInefficiency.numPercentInefficiencyAverage.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.TaxInefficiency.PercentInefficiencyAverageField, Format(panTaxInefficiency.numPercentInefficiencyAverage.Value, "0"))
                End If
                If panTaxInefficiency.numPercentInefficiencyGood.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.TaxInefficiency.PercentInefficiencyGoodField, Format(panTaxInefficiency.numPercentInefficiencyGood.Value, "0"))
                End If
                If panTaxInefficiency.numPercentInefficiencyPoor.Enabled Then
                    LineIn = UpdateFields(LineIn, Tweaks.TaxInefficiency.PercentInefficiencyPoorField, Format(panTaxInefficiency.numPercentInefficiencyPoor.Value, "0"))
                End If

            ElseIf InStr(LineIn, "prsnt_name_kingdom ") > 0 Then

                ' When okToChangePlayerKingdomColor is False, the kingdom naming line is written
                ' as read. When it is True, SkipLinesWrite is called with a count of 1, and its
                ' returned line is what gets written.
                If okToChangePlayerKingdomColor Then
                    LineIn = SkipLinesWrite(objReader, objWriter, LineIn, 1)
                End If

            End If

            ' This single write covers both the plain copy and the line returned by
            ' SkipLinesWrite.
            objWriter.WriteLine(LineIn)

        Loop

        Finally
        objReader.Close()
        objWriter.Close()
        End Try

    End Sub

    ''' ---------------------------------------------------------------
    ''' <summary>
    ''' Create (replace) scenes file
    ''' </summary>
    ''' ---------------------------------------------------------------
    Public Sub CreateSCENES()

        ' Working copy of the stored field text for one scene, rebuilt from the Tweaks template
        ' each time a scene line is patched.
        Dim hex As String
        Dim LineIn, newField As String
        Dim objReader As System.IO.StreamReader
        Dim objWriter As System.IO.StreamWriter

        objReader = System.IO.File.OpenText(modulePath & "\scenes.txt")
        objWriter = New System.IO.StreamWriter(modulePath & "\scenesTEMP.txt")
        Try

        'write out header
        LineIn = objReader.ReadLine
        objWriter.WriteLine(LineIn)

        Do While LineIn IsNot Nothing
            LineIn = objReader.ReadLine
            If LineIn Is Nothing Then Exit Do

            ' The trailing space keeps "scn_random_scene_steppe " from matching
            ' "scn_random_scene_steppe_forest ", which is tested further down. Without the space,
            ' the forest variants would be caught by the plain terrain branches first.
            If InStr(LineIn, "scn_random_scene_steppe ") > 0 Then

                If panBattleMapSize.numSteppe.Enabled Then
                    ' The new field is built from the stored template in Tweaks.BattleMapSize, not
                    ' from the text already in the line. The result therefore does not depend on
                    ' any earlier edit to the file.
                    hex = Tweaks.BattleMapSize.Steppe
                    ' The spinner value is converted to an integer, turned into hex text by
                    ' ConvertDecimalToHex and lower-cased. Convert.ToInt32 on a Decimal rounds to
                    ' the nearest whole number, with halves going to the even one, so 2.5 becomes
                    ' 2.
                    newField = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numSteppe.Value)), VbStrConv.Lowercase)
                    ' Exactly five characters starting at SteppeStartPos are replaced by newField.
                    ' For example, with a start of 4 and a 12-character template, Substring(0, 4)
                    ' keeps characters 0 to 3 and Substring(9, 3) keeps the last three. The
                    ' template length stays the same only when newField is five characters long.
                    ' The template must have at least StartPos + 5 characters, or Substring
                    ' throws.
                    hex = hex.Substring(0, Tweaks.BattleMapSize.SteppeStartPos) & newField & hex.Substring(Tweaks.BattleMapSize.SteppeStartPos + 5, Len(hex) - (Tweaks.BattleMapSize.SteppeStartPos + 5))
                    ' The rebuilt text replaces the whole field whose index is SteppeField. The
                    ' other terrain branches below repeat this splice with their own template,
                    ' start position and field index.
                    LineIn = UpdateFields(LineIn, Tweaks.BattleMapSize.SteppeField, hex)
                End If

            ElseIf InStr(LineIn, "scn_random_scene_plain ") > 0 Then

                If panBattleMapSize.numPlain.Enabled Then
                    hex = Tweaks.BattleMapSize.Plain
                    newField = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numPlain.Value)), VbStrConv.Lowercase)
                    hex = hex.Substring(0, Tweaks.BattleMapSize.PlainStartPos) & newField & hex.Substring(Tweaks.BattleMapSize.PlainStartPos + 5, Len(hex) - (Tweaks.BattleMapSize.PlainStartPos + 5))
                    LineIn = UpdateFields(LineIn, Tweaks.BattleMapSize.PlainField, hex)
                End If

            ElseIf InStr(LineIn, "scn_random_scene_snow ") > 0 Then

                If panBattleMapSize.numSnow.Enabled Then
                    hex = Tweaks.BattleMapSize.Snow
                    newField = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numSnow.Value)), VbStrConv.Lowercase)
                    hex = hex.Substring(0, Tweaks.BattleMapSize.SnowStartPos) & newField & hex.Substring(Tweaks.BattleMapSize.SnowStartPos + 5, Len(hex) - (Tweaks.BattleMapSize.SnowStartPos + 5))
                    LineIn = UpdateFields(LineIn, Tweaks.BattleMapSize.SnowField, hex)
                End If

            ElseIf InStr(LineIn, "scn_random_scene_desert ") > 0 Then

                If panBattleMapSize.numDesert.Enabled Then
                    hex = Tweaks.BattleMapSize.Desert
                    newField = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numDesert.Value)), VbStrConv.Lowercase)
                    hex = hex.Substring(0, Tweaks.BattleMapSize.DesertStartPos) & newField & hex.Substring(Tweaks.BattleMapSize.DesertStartPos + 5, Len(hex) - (Tweaks.BattleMapSize.DesertStartPos + 5))
                    LineIn = UpdateFields(LineIn, Tweaks.BattleMapSize.DesertField, hex)
                End If

            ElseIf InStr(LineIn, "scn_random_scene_steppe_forest ") > 0 Then

                ' Forest scenes use separate templates and start positions from the open terrain
                ' scenes. A change to one never affects the other.
                If panBattleMapSize.numSteppeForest.Enabled Then
                    hex = Tweaks.BattleMapSize.SteppeForest
                    newField = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numSteppeForest.Value)), VbStrConv.Lowercase)
                    hex = hex.Substring(0, Tweaks.BattleMapSize.SteppeForestStartPos) & newField & hex.Substring(Tweaks.BattleMapSize.SteppeForestStartPos + 5, Len(hex) - (Tweaks.BattleMapSize.SteppeForestStartPos + 5))
                    LineIn = UpdateFields(LineIn, Tweaks.BattleMapSize.SteppeForestField, hex)
                End If

            ElseIf InStr(LineIn, "scn_random_scene_plain_forest ") > 0 Then

                If panBattleMapSize.numPlainForest.Enabled Then
                    hex = Tweaks.BattleMapSize.PlainForest
                    newField = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numPlainForest.Value)), VbStrConv.Lowercase)
                    hex = hex.Substring(0, Tweaks.BattleMapSize.PlainForestStartPos) & newField & hex.Substring(Tweaks.BattleMapSize.PlainForestStartPos + 5, Len(hex) - (Tweaks.BattleMapSize.PlainForestStartPos + 5))
                    LineIn = UpdateFields(LineIn, Tweaks.BattleMapSize.PlainForestField, hex)
                End If

            ElseIf InStr(LineIn, "scn_random_scene_snow_forest ") > 0 Then

                If panBattleMapSize.numSnowForest.Enabled Then
                    hex = Tweaks.BattleMapSize.SnowForest
                    newField = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numSnowForest.Value)), VbStrConv.Lowercase)
                    hex = hex.Substring(0, Tweaks.BattleMapSize.SnowForestStartPos) & newField & hex.Substring(Tweaks.BattleMapSize.SnowForestStartPos + 5, Len(hex) - (Tweaks.BattleMapSize.SnowForestStartPos + 5))
                    LineIn = UpdateFields(LineIn, Tweaks.BattleMapSize.SnowForestField, hex)
                End If

            ElseIf InStr(LineIn, "scn_random_scene_desert_forest ") > 0 Then

                If panBattleMapSize.numDesertForest.Enabled Then
                    hex = Tweaks.BattleMapSize.DesertForest
                    newField = StrConv(ConvertDecimalToHex(Convert.ToInt32(panBattleMapSize.numDesertForest.Value)), VbStrConv.Lowercase)
                    hex = hex.Substring(0, Tweaks.BattleMapSize.DesertForestStartPos) & newField & hex.Substring(Tweaks.BattleMapSize.DesertForestStartPos + 5, Len(hex) - (Tweaks.BattleMapSize.DesertForestStartPos + 5))
                    LineIn = UpdateFields(LineIn, Tweaks.BattleMapSize.DesertForestField, hex)
                End If

            End If

            ' Scene lines with no matching id, or whose spinner is disabled, are written exactly
            ' as read.
            objWriter.WriteLine(LineIn)

        Loop

        Finally
        ' Both streams are closed here even after an exception. A later step that reads
        ' scenesTEMP.txt needs the writer to have been closed first.
        objReader.Close()
        objWriter.Close()
        End Try

    End Sub

    ''' ---------------------------------------------------------------
    ''' <summary>
    ''' Create (replace) triggers file
    ''' </summary>
    ''' ---------------------------------------------------------------
    Public Sub CreateTRIGGERS()

    End Sub

    ''' ---------------------------------------------------------------
    ''' <summary>
    ''' Create (replace) skills file
    ''' </summary>
    ''' ---------------------------------------------------------------
    Public Sub CreateSKILLS()

    End Sub

    ''' ---------------------------------------------------------------
    ''' <summary>
    ''' Create (replace) mission_templates file
    ''' </summary>
    ''' ---------------------------------------------------------------
    Public Sub CreateMISSION_TEMPLATES()

    End Sub

#End Region

#End Region

End Class
End Namespace
