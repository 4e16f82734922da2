Namespace TweakMB
''' <summary>
''' Loads the bandit party templates of the "Party_Templates" module file into the DataTable
''' behind gridPartyTemplates.
''' </summary>
Public Class PartyTemplateTweaks

    ''' <summary>
    ''' The bandit templates that the old party size readers handled (EFC._Party_Templates). The
    ''' taiga bandits were shown there as tundra bandits.
    ''' </summary>
    Private ReadOnly _banditTemplateIDs() As String = {"pt_looters", "pt_manhunters", "pt_steppe_bandits", "pt_forest_bandits", _
                                                        "pt_mountain_bandits", "pt_sea_raiders", "pt_taiga_bandits", "pt_desert_bandits"}

    ''' <summary>
    ''' Each bandit template line becomes one grid row. The row stores the line index i and the raw
    ''' Split(" ") index of the min troops field; max troops is the next field, where
    ''' PartyTemplateTweaksWriter finds it.
    ''' </summary>
    Public Sub MasterPartyTemplates(ByVal moduleLines() As String)

        Dim ptData As PartyTemplate
        Dim i As Integer

        Dim dtbl As DataTable = frmMain.panPartySizeBandits.gridPartyTemplates.DataSource
        For i = 0 To UBound(moduleLines)
            ptData = GetPartyTemplateData(moduleLines(i))
            ' FieldIndex is -1 for lines that are no bandit template or have an unknown layout.
            If ptData.FieldIndex >= 0 Then
                dtbl.Rows.Add(ptData.PartyName, ptData.PartyID, i, ptData.FieldIndex, ptData.MinTroops, ptData.MinTroops, ptData.MaxTroops, ptData.MaxTroops)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fields 1 and 2 give ID and name. The min troops field depends on the line's field count, as
    ''' in the old tables (EFC._Party_Templates counts, Tweak._BanditPartySizes min fields): 15
    ''' fields put it at 8, Brytenwalda's 18 at 12 and 21 at 16. Max troops is always the field
    ''' after it.
    ''' </summary>
    Private Function GetPartyTemplateData(ByVal line As String) As PartyTemplate
        Dim ptData As PartyTemplate
        Dim minField As Integer
        ptData.FieldIndex = -1
        ptData.PartyID = DatabaseTest.FindTweakValueInLineSpecial(1, line)

        If Array.IndexOf(_banditTemplateIDs, ptData.PartyID) >= 0 Then
            Select Case DatabaseTest.GetActualFieldCountSpecial(line)
                Case 15
                    minField = 8
                Case 18
                    minField = 12
                Case 21
                    minField = 16
                Case Else
                    Return ptData
            End Select
            ptData.PartyName = Replace(DatabaseTest.FindTweakValueInLineSpecial(2, line), "_", " ")
            ptData.MinTroops = DatabaseTest.FindTweakValueInLineSpecial(minField, line)
            ptData.MaxTroops = DatabaseTest.FindTweakValueInLineSpecial(minField + 1, line)
            ptData.FieldIndex = DatabaseTest.FindFieldIDInLineSpecial(line, minField)
        End If
        Return ptData
    End Function

    Public Structure PartyTemplate
        Dim PartyID As String
        Dim PartyName As String
        Dim MinTroops As String
        Dim MaxTroops As String
        Dim FieldIndex As Integer
    End Structure
End Class
End Namespace
