' Writes edited skill settings back through a TweakWriter. MasterSkills reads the "Skills" module
' lines, visits every row of the skills grid, rebuilds each row's base-stat number from its stat
' text and party flag, and asks the writer to change a line's field only when the new base-stat
' number or max level differs from the original kept in the same row. It returns the writer it was
' given.
Namespace TweakMB
Public Class SkillTweaksWriter
    Private _moduleLines() As String
    Private _writer As TweakWriter
    ''' <summary>
    ''' Set when the object is created, so frmMain's skills grid must exist before a
    ''' SkillTweaksWriter is constructed.
    ''' </summary>
    Private skillGrid As DataGridView = frmMain.panSkills.gridSkills

    Public Enum BaseStat
        Strength
        Agility
        Intelligence
        Charisma
        ''' <summary>
        ''' 16 is the bit that SkillTweaks reads as the party-skill flag, so adding it to a stat
        ''' number sets that flag.
        ''' </summary>
        PartySkill = 16

    End Enum

    Public Function MasterSkills(ByVal ModData As ModuleFileHolder, ByVal writer As TweakWriter) As TweakWriter
        _moduleLines = ModData.GetModuleFile("Skills").AllLines
        _writer = writer
        For Each curSkill As DataGridViewRow In skillGrid.Rows
            WriteSkillValue(curSkill)
        Next
        Return _writer
    End Function

    Private Sub WriteSkillValue(ByVal skillRow As DataGridViewRow)
        Dim baseStatText As String

        Dim lineID As String = skillRow.Cells("Tweak ID").Value
        Dim lineIndex As Integer = skillRow.Cells("Line Index").Value
        Dim isPartySkill As Boolean = skillRow.Cells("Party skill").Value
        Dim maxLevel As Integer = skillRow.Cells("Max level").Value
        Dim maxLevelOriginal As Integer = skillRow.Cells("Max level (original)").Value
        baseStatText = skillRow.Cells("Base stat").Value
        Dim baseStatValue As Integer = ConvertBaseStatTextToDecimal(isPartySkill, baseStatText)
        Dim originalbaseStatValue As Integer = skillRow.Cells("Base stat data (original)").Value

        If baseStatValue <> originalbaseStatValue Then
            _writer.AddValueToModuleTextSpecial("Skills", lineIndex, 2, baseStatValue)
        End If
        If maxLevel <> maxLevelOriginal Then
            _writer.AddValueToModuleTextSpecial("Skills", lineIndex, 3, maxLevel)
        End If

    End Sub

    ''' <summary>
    ''' Agility as a party skill gives 16 + 1 = 17; Strength as a party skill gives 16 alone. Text
    ''' that matches no case leaves curResult at 0, the Strength value without the party bit.
    ''' </summary>
    Private Function ConvertBaseStatTextToDecimal(ByVal isPartySkill As Boolean, ByVal baseStatText As String) As Integer
        Dim curResult As Integer
        Select Case baseStatText
            Case "Strength"
                If isPartySkill = True Then
                    curResult = BaseStat.PartySkill
                Else
                    curResult = BaseStat.Strength
                End If
            Case "Agility"
                If isPartySkill = True Then
                    curResult = BaseStat.PartySkill + BaseStat.Agility
                Else
                    curResult = BaseStat.Agility
                End If
            Case "Intelligence"
                If isPartySkill = True Then
                    curResult = BaseStat.PartySkill + BaseStat.Intelligence
                Else
                    curResult = BaseStat.Intelligence
                End If
            Case "Charisma"
                If isPartySkill = True Then
                    curResult = BaseStat.PartySkill + BaseStat.Charisma
                Else
                    curResult = BaseStat.Charisma
                End If
        End Select
        Return curResult
    End Function

End Class
End Namespace
