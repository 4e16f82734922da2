' Fills the skills grid's DataTable from the "Skills" module file and gives the grid a combo-box
' column for the base stat. MasterSpecialTables must store the ModuleFileHolder before Skills
' runs, since Skills reads it from the module-level field. Each "skl_" line becomes a row of ID,
' name with underscores turned into spaces, max level and stat text; unlike SkillTweaks, no party
' or inactive bits are read and no line is skipped for them.
Namespace TweakMB
Module SpecialTables
    Dim ModuleData As ModuleFileHolder

    Public Enum BaseStat
        Strength
        Agility
        Intelligence
        Charisma

    End Enum

    Public Structure Skill
        Dim SkillID As String
        Dim SkillName As String
        Dim BaseStat As String
        Dim MaxLevel As Integer
    End Structure

    Public Sub MasterSpecialTables(ByRef ModData As ModuleFileHolder)
        ModuleData = ModData
        Skills()
    End Sub

    Private Sub Skills()
        Dim unSortedSkillList() As String = ModuleData.GetModuleFile("Skills").AllLines
        Dim curSkill As Skill
        Dim curTable As DataTable = frmMain.panSkills.gridSkills.datasource
        ' The column binds to "Base stat" and offers only the four stat names, so a stat number
        ' whose low four bits decode to "" gives a value outside these items. Each call adds
        ' another such column to the grid.
        Dim statComboBox As New DataGridViewComboBoxColumn
        With statComboBox
            .Items.AddRange("Strength", "Agility", "Intelligence", "Charisma")
            .Sortmode = DataGridViewColumnSortMode.Automatic
            .DataPropertyName = "Base stat"
        End With
        frmMain.panSkills.gridSkills.columns.Add(statComboBox)

        For i = 0 To UBound(unSortedSkillList)
            Dim curLine As String = unSortedSkillList(i)
            curSkill = GetSkillData(curLine)
            If curSkill.SkillID <> Nothing Then
                curTable.Rows.Add(curSkill.SkillID, curSkill.SkillName, curSkill.MaxLevel, curSkill.BaseStat)
            End If
        Next
    End Sub

    Private Function GetSkillData(ByVal line As String) As Skill
        Dim splitLine() As String = Split(line, " ")
        Dim ID As String = FindTweakValueInLineSpecial(1, line)
        If InStr(ID, "skl_") > 0 Then
            Dim curSkill As New Skill
            curSkill.SkillID = ID
            curSkill.SkillName = FindTweakValueInLineSpecial(2, line)
            curSkill.SkillName = Replace(curSkill.SkillName, "_", " ")
            ' Only the low four bits of this number are used; its other bits are dropped.
            Dim decimalValue As Integer = FindTweakValueInLineSpecial(3, line)
            curSkill.BaseStat = ConvertDecimalSkillToText(decimalValue)
            curSkill.MaxLevel = FindTweakValueInLineSpecial(4, line)
            Return curSkill
        Else
            Return Nothing
        End If
    End Function

    Private Function ConvertDecimalSkillToText(ByVal decimalValue As Integer) As String
        Dim binaryData As String = Convert.ToString(decimalValue, 2)
        Dim dataToAnalyze As String = Microsoft.VisualBasic.Right(binaryData, 4)

        Select Case Convert.ToInt32(dataToAnalyze, 2)
            Case 0
                Return "Strength"
            Case 1
                Return "Agility"
            Case 2
                Return "Intelligence"
            Case 3
                Return "Charisma"
            Case Else
                Return ""
        End Select

    End Function


End Module
End Namespace
