' Loads the skill lines of the "Skills" module file into the skills grid's DataTable. MasterSkills
' keeps the ModuleFileHolder, parses every line with GetSkillData, and adds a row for each line
' that yields a skill ID and is not marked inactive. The base-stat number read from a line is
' decoded bit by bit: its low four bits choose the stat name, the bit worth 16 marks a party skill
' and the bit worth 256 marks an inactive skill.
Namespace TweakMB
Public Class SkillTweaks
    Private ModuleData As ModuleFileHolder

    Public Enum BaseStat
        Strength
        Agility
        Intelligence
        Charisma

    End Enum

    Public Structure Skill
        Dim SkillID As String
        Dim SkillName As String
        Dim IsPartySkill As Boolean
        Dim BaseStat As String
        Dim BaseStatDecimal As Integer
        Dim MaxLevel As Integer
        Dim IsInactive As Boolean
    End Structure

    Sub MasterSkills(ByRef ModData As ModuleFileHolder)
        ModuleData = ModData
        Dim unSortedSkillList() As String = ModuleData.GetModuleFile("Skills").AllLines
        Dim curSkill As Skill
        Dim curTable As DataTable = frmMain.panSkills.gridSkills.DataSource
        For i = 0 To UBound(unSortedSkillList)
            Dim curLine As String = unSortedSkillList(i)
            curSkill = GetSkillData(curLine)
            ' GetSkillData returns an empty Skill for lines it rejects, and VB treats a Nothing
            ' string as equal to "", so rejected lines and lines with an empty ID are both
            ' skipped. The loop index i goes into the row so the line's position in AllLines
            ' travels with it; the party flag and max level are each listed twice, and all values
            ' fill the table's columns by position.
            If curSkill.SkillID <> Nothing And Not curSkill.IsInactive Then
                curTable.Rows.Add(curSkill.SkillName, curSkill.SkillID, i, curSkill.IsPartySkill, curSkill.IsPartySkill, curSkill.MaxLevel, curSkill.MaxLevel, curSkill.BaseStat, curSkill.BaseStatDecimal)
            End If
        Next
    End Sub

    Private Function GetSkillData(ByVal line As String) As Skill
        Dim splitLine() As String = Split(line, " ")
        Dim ID As String = FindTweakValueInLineSpecial(1, line)
        ' Only lines whose first field contains "skl_" anywhere in it are parsed as skills.
        If InStr(ID, "skl_") > 0 Then
            Dim curSkill As New Skill
            curSkill.SkillID = ID
            curSkill.SkillName = FindTweakValueInLineSpecial(2, line)
            curSkill.SkillName = Replace(curSkill.SkillName, "_", " ")
            curSkill.BaseStatDecimal = FindTweakValueInLineSpecial(3, line)
            curSkill.BaseStat = ConvertDecimalSkillToText(curSkill.BaseStatDecimal)
            curSkill.MaxLevel = FindTweakValueInLineSpecial(4, line)
            curSkill.IsInactive = CheckIfInactive(curSkill.BaseStatDecimal)
            curSkill.IsPartySkill = CheckIfPartySkill(curSkill.BaseStatDecimal)
            Return curSkill
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Example: 18 is binary 10010, whose last four digits 0010 give 2, Intelligence; low-bit
    ''' values 4 to 15 give "".
    ''' </summary>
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

    ''' <summary>
    ''' Reads the fifth binary digit from the right, the bit worth 16: 18 (10010) is a party skill,
    ''' while any value under 16 has fewer than five digits and is not.
    ''' </summary>
    Private Function CheckIfPartySkill(ByVal decimalValue As Integer) As Boolean
        Dim binaryData As String = Convert.ToString(decimalValue, 2)
        If Len(binaryData) >= 5 Then
            Dim dataToAnalyze As String = Microsoft.VisualBasic.Right(binaryData, 5)
            Dim cValue As String = Microsoft.VisualBasic.Left(dataToAnalyze, 1)
            If cValue = "1" Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Same test on the ninth digit from the right, the bit worth 256: 259 (100000011) is inactive,
    ''' so MasterSkills drops it even though its stat decodes as Charisma.
    ''' </summary>
    Private Function CheckIfInactive(ByVal decimalValue As Integer) As Boolean
        Dim binaryData As String = Convert.ToString(decimalValue, 2)
        If Len(binaryData) >= 9 Then
            Dim dataToAnalyze As String = Microsoft.VisualBasic.Right(binaryData, 9)
            Dim cValue As String = Microsoft.VisualBasic.Left(dataToAnalyze, 1)
            If cValue = "1" Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
End Class
End Namespace
