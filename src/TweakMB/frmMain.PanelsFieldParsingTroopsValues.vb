' Lays out the form's option panels, supplies helpers that read and rewrite numbered fields in
' lines of space-separated tokens, and reads troop data from the module folder. AddAllPanels
' computes one shared position and size from the tree menu and the form width, gives every panel
' it adds those same bounds, and finally raises the settings panel to the front. The DefineFields
' family finds fields by their 1-based number or by a nearby marker, and the UpdateFields family
' replaces one field in place. GetTROOPSValues streams troops.txt and, on the cattle troop line,
' uses DefineFields to copy values into the Tweaks settings and enable the matching checkbox.
Imports System.IO

Namespace TweakMB
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Folder of the loaded module. GetTROOPSValues joins it to "\troops.txt", so it must be set
    ''' before that call.
    ''' </summary>
    Public modulePath As String

#Region "Panels"
    ''' <summary>
    ''' Location must be computed before size, because SetPanelSize subtracts defaultPanelPoint.X
    ''' from the form width. Every panel passed to AddOnePanel gets identical bounds, so they all
    ''' overlap in one area beside the tree menu.
    ''' </summary>
    Private Sub AddAllPanels()
        SetPanelLocation()
        SetPanelSize()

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
        AddOnePanel(panTaxInefficiency)
        AddOnePanel(panFiefIncome)
        AddOnePanel(panAssigningFiefs)
        AddOnePanel(panMisc)
        AddOnePanel(panQuestsLady)
        AddOnePanel(panQuestsLord)
        AddOnePanel(panRightToRule)
        AddOnePanel(panSieges)
        AddOnePanel(panBattleMapSize)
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
        AddOnePanel(panImprovementsBuildingsWFS)
        AddOnePanel(panBanditMaxParties)
        AddOnePanel(panBattleMisc)
        AddOnePanel(panResting)

        ' panSettings is not passed through AddOnePanel, so its size and location are not set
        ' here; it is only brought to the front afterwards.
        AddOnePanel(panBlank)
        AddOnePanel(panLog)

        '!!! Do this last
        panSettings.BringToFront()

    End Sub
    Private Sub SetPanelLocation()
        ' Places panels 29 pixels to the right of the tree menu's right edge and level with its
        ' top. For example, a tree at X 10 with width 200 gives X 239.
        defaultPanelPoint.X = treeMenu.Location.X + treeMenu.Width + 29
        defaultPanelPoint.Y = treeMenu.Location.Y

    End Sub
    Private Sub SetPanelSize()
        ' The width fills the form from the panel's left edge, leaving a 40-pixel margin. For
        ' example, a form width of 1000 with X 239 gives 721. The height equals the tree's, so
        ' both end on the same line.
        defaultPanelSize.Width = Me.Width - defaultPanelPoint.X - 40
        defaultPanelSize.Height = treeMenu.Height

    End Sub
    ''' <summary>
    ''' Size and Location take the shared values, so SetPanelLocation and SetPanelSize must run
    ''' before this. Controls.Add then makes the form the panel's parent.
    ''' </summary>
    Private Sub AddOnePanel(ByRef curPanel As Windows.Forms.UserControl)
        curPanel.Size = defaultPanelSize
        curPanel.Location = defaultPanelPoint
        Controls.Add(curPanel)

    End Sub
#End Region

#Region "String Manipulation"
    ''' <summary>
    ''' Returns the targetField-th (1-based) run of non-space characters, skipping any number of
    ''' spaces before, between and after tokens. For example, "  a  bb c" with target 2 gives "bb".
    ''' When the text has fewer fields, it returns the field count as a string instead, so "a b "
    ''' with target 9999 gives "2". Empty text or a target of 0 gives "0". A numeric field and a
    ''' count look alike, so callers wanting a count pass a target beyond any real field count.
    ''' </summary>
    Public Function DefineFields(ByVal myText As String, ByVal targetField As Integer) As String

        Dim curLength As Integer = 0
        Dim curField As String
        Dim curSpace As String
        Dim fieldStart As Integer
        Dim currentChar As Integer = 1

        'first count the number of characters and spaces
        While Not (curLength = targetField Or currentChar > Len(myText))
            curField = ""
            curSpace = ""
            curLength = curLength + 1

            'get space
            While Mid(myText, currentChar, 1) = " "
                ' Mid returns an empty string past the end of the text, so these space loops stop
                ' there without an index error.
                currentChar = currentChar + 1
            End While
            fieldStart = currentChar

            'get text
            While Not (Mid(myText, currentChar, 1) = " " Or currentChar > Len(myText))
                curField = curField + Mid(myText, currentChar, 1)
                currentChar = currentChar + 1
            End While

            If curLength = targetField Then
                Return curField
            End If

            ' Trailing spaces are consumed so that after the last field currentChar passes the end
            ' and the outer loop stops, instead of counting an empty extra field.
            While Mid(myText, currentChar, 1) = " "
                currentChar = currentChar + 1
            End While
        End While

        'the target was not found so instead return the total number of fields in the text
        Return Convert.ToString(curLength)


    End Function
    ''' <summary>
    ''' Performs the same scan as DefineFields and also hands back, through fieldStart, the 1-based
    ''' position where the returned field begins. For example, "  a bb" with target 2 returns "bb"
    ''' and sets fieldStart to 5. When the target is not reached, fieldStart holds the start of the
    ''' last field read; for empty text it is left untouched.
    ''' </summary>
    Public Function DefineFields2(ByVal myText As String, ByVal targetField As Integer, ByRef fieldStart As Integer) As String

        Dim curLength As Integer = 0
        Dim curField As String
        Dim curSpace As String
        Dim currentChar As Integer = 1

        'first count the number of characters and spaces
        While Not (curLength = targetField Or currentChar > Len(myText))
            curField = ""
            curSpace = ""
            curLength = curLength + 1

            'get space
            While Mid(myText, currentChar, 1) = " "
                currentChar = currentChar + 1
            End While
            ' The position is 1-based to match Mid; subtract 1 before using it with zero-based
            ' String methods such as Substring.
            fieldStart = currentChar

            'get text
            While Not (Mid(myText, currentChar, 1) = " " Or currentChar > Len(myText))
                curField = curField + Mid(myText, currentChar, 1)
                currentChar = currentChar + 1
            End While

            If curLength = targetField Then
                Return curField
            End If

            While Mid(myText, currentChar, 1) = " "
                currentChar = currentChar + 1
            End While
        End While

        'the target was not found so instead return the total number of fields in the text
        Return Convert.ToString(curLength)

    End Function
    ''' <summary>
    ''' Gives a field number relative to a marker. If textToFindBefore occurs, the result is the
    ''' number of the field just after it: for "x y abc d" with "abc", the marker has 1 field, so
    ''' DefineFields4 counts 2 fields past the 2 before the match and returns 4, the position of
    ''' "d". Otherwise, if textToFindAfter occurs, the result is the count of fields before it: "x y
    ''' abc d" with "abc" gives 2, which is "y". A result of 0 means neither marker was found, but
    ''' it also arises when the after-text starts the line.
    ''' </summary>
    Public Function DefineFields3(ByVal myText As String, ByVal textToFindBefore As String, ByVal textToFindAfter As String) As Integer      'Finds the text either before or after the specified text
        If InStr(myText, textToFindBefore) > 0 Then
            ' IndexOf is zero-based while DefineFields4 counts characters from 1. This offset is
            ' what makes its first loop stop on the field before the match rather than on the
            ' match itself.
            Dim firstChar As Integer = myText.IndexOf(textToFindBefore)
            ' DefineFields with 9999 returns the marker's own field count. For example, "x abc"
            ' gives 2, so firstField becomes 3 and the result steps past the whole marker to the
            ' next field.
            Dim firstField As Integer = Convert.ToInt32(DefineFields(textToFindBefore, 9999)) + 1
            Dim fieldNumber As Integer = DefineFields4(myText, firstChar, firstField)
            Return fieldNumber
        ElseIf InStr(myText, textToFindAfter) > 0 Then
            Dim firstChar As Integer = myText.IndexOf(textToFindAfter)
            Dim fieldNumber As Integer = DefineFields4(myText, firstChar, 0)

            Return fieldNumber
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Counts fields in two stages and returns the last field number reached. The first loop keeps
    ''' counting while the scan position, which sits on the next field's start after each pass, is
    ''' at or below targetChar, so it counts the fields that begin before a match found with
    ''' IndexOf. The second loop then adds exactly targetField more, whether or not the text has
    ''' that many left, so the result can exceed the real field count. Example: "x y abc d" with
    ''' targetChar 4 and targetField 2 reaches 2, then 4.
    ''' </summary>
    Public Function DefineFields4(ByVal myText As String, ByVal targetChar As Integer, ByVal targetField As Integer) As Integer

        Dim curLength As Integer = 0
        Dim curField As String
        Dim curSpace As String
        Dim i As Integer
        Dim currentChar As Integer = 1
        Dim firstChar As Integer

        'get the number of target Field
        Do While currentChar <= targetChar
            curField = ""
            curSpace = ""
            curLength = curLength + 1

            'get space
            While Mid(myText, currentChar, 1) = " "
                currentChar = currentChar + 1
            End While
            firstChar = currentChar

            'get text
            While Not (Mid(myText, currentChar, 1) = " " Or currentChar > Len(myText))
                curField = curField + Mid(myText, currentChar, 1)
                currentChar = currentChar + 1
            End While

            'get all extra spaces until target
            While Mid(myText, currentChar, 1) = " "
                currentChar = currentChar + 1
            End While
        Loop

        i = 0
        ' A targetField of 0 skips this loop, so the result is just the count of fields before the
        ' match.
        Do Until i = targetField
            curField = ""
            curSpace = ""
            curLength = curLength + 1
            i = i + 1

            'get space
            While Mid(myText, currentChar, 1) = " "
                currentChar = currentChar + 1
            End While
            firstChar = currentChar

            'get text
            While Not (Mid(myText, currentChar, 1) = " " Or currentChar > Len(myText))
                curField = curField + Mid(myText, currentChar, 1)
                currentChar = currentChar + 1
            End While

            'get all extra spaces until target
            While Mid(myText, currentChar, 1) = " "
                currentChar = currentChar + 1
            End While
        Loop

        Return curLength


    End Function
    ''' <summary>
    ''' Finds the findCount-th occurrence of Chars and returns the number of the space-separated
    ''' field holding the end of that occurrence, plus fieldsAfterFound. It scans one character at a
    ''' time, so overlapping occurrences count. Example: "a b:c d" with ":", count 1 and 1 after: it
    ''' finds ":" at 4, counts 2 fields in "a b:" and returns 3, the field "d". It returns 0 for
    ''' empty text, a findCount below 1, or fewer occurrences than findCount.
    ''' </summary>
    Public Function CharCount(ByVal OrigString As String, ByVal Chars As String, ByVal findCount As Integer, ByVal fieldsAfterFound As Integer, Optional ByVal CaseSensitive As Boolean = False) As Long
        'This function simply counts how many times the second string value appears in the first
        Dim lTemp As Long
        Dim lLenOrig As Long
        Dim lLenChars As Long
        Dim lStart As Long
        Dim lCount As Long
        Dim bCompMode As Byte
        Dim bFoundFind As Boolean = False
        Dim s As String
        Dim firstField As Integer

        If OrigString = "" Then
            Exit Function
        End If

        lLenOrig = Len(OrigString)
        lLenChars = Len(Chars)
        ' lTemp is the last start position where Chars still fits, so Mid never compares a
        ' shortened tail. When Chars is longer than the text, lTemp is below 1 and the loop is
        ' skipped.
        lTemp = lLenOrig - lLenChars + 1

        If CaseSensitive Then   'do a binary compare
            bCompMode = vbBinaryCompare
        Else                    'do a non-case sensitive textual compare
            bCompMode = vbTextCompare
        End If

        lStart = 1                          'start at first character
        lCount = 0
        While lStart <= lTemp And lCount < findCount     'stop counting once target is reached
            s = Mid(OrigString, lStart, lLenChars)
            If StrComp(s, Chars, bCompMode) = 0 Then        'each time a found the counter is increased
                lCount = lCount + 1
                If lCount = findCount Then
                    bFoundFind = True
                End If
            End If
            ' lStart advances even after the final match, so at exit it is one past the match's
            ' start position.
            lStart = lStart + 1
        End While

        If bFoundFind Then
            ' The length lStart - 2 + lLenChars reaches through the last character of the match,
            ' converting the 1-based lStart to Substring's zero-based count. With the match at 4,
            ' lStart 5 and length 1, it is Substring(0, 4), which is "a b:".
            firstField = CInt(DefineFields(OrigString.Substring(0, lStart - 2 + lLenChars), 99999)) 'needed to get total number of fields in front of found character
            CharCount = firstField + fieldsAfterFound
        Else
            CharCount = 0
        End If

        Return CharCount

    End Function
    ''' <summary>
    ''' Replaces field targetField with newValue, keeping the spaces around it, by acting as soon as
    ''' the field before it has been read. For example, "a b c" with target 2 and "X" gives "a X c".
    ''' If the text runs out first, the field count is returned as a string instead of the edited
    ''' text.
    ''' </summary>
    Public Function UpdateFieldsOld(ByVal myText As String, ByVal targetField As Integer, ByVal newValue As String) As String      'Example: UpdateFields(symbol.txt, 15, "skip_legs_of_dead_troops")

        Dim curLength As Integer = 0
        Dim curField As String
        Dim curSpace As String
        Dim fieldStart As Integer
        Dim currentChar As Integer = 1

        'first count the number of characters and spaces
        While Not (curLength = targetField Or currentChar > Len(myText))
            curField = ""
            curSpace = ""
            curLength = curLength + 1

            'get space
            While Mid(myText, currentChar, 1) = " "
                currentChar = currentChar + 1
            End While
            fieldStart = currentChar

            'get text
            While Not (Mid(myText, currentChar, 1) = " " Or currentChar > Len(myText))
                curField = curField + Mid(myText, currentChar, 1)
                currentChar = currentChar + 1
            End While

            If curLength = targetField - 1 Then
                'update the word and return
                While Mid(myText, currentChar, 1) = " "
                    currentChar = currentChar + 1
                End While

                While Not (Mid(myText, currentChar, 1) = " " Or currentChar > Len(myText))
                    ' Remove shifts the rest of the string left, so currentChar stays put while
                    ' each following character slides into place, until a space or the end is
                    ' reached. Remove is zero-based, hence currentChar - 1.
                    myText = myText.Remove(currentChar - 1, 1)
                End While

                ' Insert uses the same zero-based index, so newValue lands exactly where the old
                ' field began. An empty newValue leaves only the surrounding spaces.
                myText = myText.Insert(currentChar - 1, newValue)
                Return myText
            End If

            While Mid(myText, currentChar, 1) = " "
                currentChar = currentChar + 1
            End While
        End While

        'the target was not found so instead return the total number of fields in the text
        Return Convert.ToString(curLength)

    End Function
    ''' <summary>
    ''' Replaces the targetField-th space-separated field with newValue and returns the edited text,
    ''' keeping all spaces. Unlike DefineFields, curLength is raised at the end of each pass, so the
    ''' check sees the just-read field's number minus one and fires on the target field itself,
    ''' including target 1. Example: "  a bb c" with target 2 and "Z" gives "  a Z c". A target past
    ''' the last field returns the field count as a string; target 0 returns "0".
    ''' </summary>
    Public Function UpdateFields(ByVal myText As String, ByVal targetField As Integer, ByVal newValue As String) As String

        Dim curLength As Integer = 0
        Dim curField As String
        Dim curSpace As String
        Dim fieldStart As Integer
        Dim currentChar As Integer = 1

        'first count the number of characters and spaces
        While Not (curLength = targetField Or currentChar > Len(myText))
            curField = ""
            curSpace = ""

            'get space
            While Mid(myText, currentChar, 1) = " "
                currentChar = currentChar + 1
            End While
            fieldStart = currentChar

            'get text
            While Not (Mid(myText, currentChar, 1) = " " Or currentChar > Len(myText))
                curField = curField + Mid(myText, currentChar, 1)
                currentChar = currentChar + 1
            End While

            ' Both branches rewind the scan to where the just-read field starts, since currentChar
            ' already sits past its end.
            If curLength = targetField - 1 Then
                'update the word and return
                If targetField = 1 Then     'NEW 5/7/2013 add special handling in case we want to update the very first field
                    currentChar = 1
                Else
                    currentChar = fieldStart
                End If

                While Mid(myText, currentChar, 1) = " "
                    currentChar = currentChar + 1
                End While

                'remove everything until there's another space
                While Not (Mid(myText, currentChar, 1) = " " Or currentChar > Len(myText))
                    myText = myText.Remove(currentChar - 1, 1)
                End While

                myText = myText.Insert(currentChar - 1, newValue)
                Return myText
            End If

            'get all extra spaces until target
            While Mid(myText, currentChar, 1) = " "
                currentChar = currentChar + 1
            End While

            ' Because the count rises after the check, a replacement always returns before
            ' curLength can equal targetField. The loop therefore ends only by reaching the end of
            ' the text.
            curLength = curLength + 1
        End While

        'the target was not found so instead return the total number of fields in the text
        Return Convert.ToString(curLength)

    End Function
    ''' <summary>
    ''' Uses the same algorithm as UpdateFields with "_" as the separator. For example,
    ''' "itm_long_sword" with target 2 and "short" gives "itm_short_sword". Leading, trailing or
    ''' repeated underscores are skipped like repeated spaces and are kept in the result.
    ''' </summary>
    Public Function UpdateFieldsUnderscore(ByVal myText As String, ByVal targetField As Integer, ByVal newValue As String) As String

        Dim curLength As Integer = 0
        Dim curField As String
        Dim curSpace As String
        Dim fieldStart As Integer
        Dim currentChar As Integer = 1

        'first count the number of characters and spaces
        While Not (curLength = targetField Or currentChar > Len(myText))
            curField = ""
            curSpace = ""

            'get space
            While Mid(myText, currentChar, 1) = "_"
                currentChar = currentChar + 1
            End While
            fieldStart = currentChar

            'get text
            While Not (Mid(myText, currentChar, 1) = "_" Or currentChar > Len(myText))
                curField = curField + Mid(myText, currentChar, 1)
                currentChar = currentChar + 1
            End While

            If curLength = targetField - 1 Then
                'update the word and return
                If targetField = 1 Then     'NEW 5/7/2013 add special handling in case we want to update the very first field
                    currentChar = 1
                Else
                    currentChar = fieldStart
                End If

                While Mid(myText, currentChar, 1) = "_"
                    currentChar = currentChar + 1
                End While

                'remove everything until there's another underscore
                While Not (Mid(myText, currentChar, 1) = "_" Or currentChar > Len(myText))
                    myText = myText.Remove(currentChar - 1, 1)
                End While

                myText = myText.Insert(currentChar - 1, newValue)
                Return myText
            End If

            'get all extra underscores until target
            While Mid(myText, currentChar, 1) = "_"
                currentChar = currentChar + 1
            End While

            curLength = curLength + 1
        End While

        'the target was not found so instead return the total number of fields in the text
        Return Convert.ToString(curLength)

    End Function
#End Region

    Public Sub GetMENUValues()
        '!!! No longer needed

    End Sub
    ''' <summary>
    ''' Acts only on the line containing "trp_cattle "; the trailing space excludes ids that merely
    ''' begin with that text. From that line it stores the move-speed field, then takes the line
    ''' returned by SkipLines(sr, 3). It compares what DefineFields returns for field maxFields of
    ''' that line with EFCs.Troops.trp_cattle. Only on a match does it enable the cattle checkbox
    ''' and read the riding and path-finding skill fields from that same line.
    ''' </summary>
    Public Sub GetTROOPSValues()
        ' File.OpenText is outside the Try, so if opening fails there is no reader to close. Once
        ' it succeeds, Finally closes the reader even if a later step throws.
        Dim sr As StreamReader = File.OpenText(modulePath & "\troops.txt")
        Try
        Dim tempStr As String
        Dim curValue As Integer

        ' This first line is replaced by the ReadLine at the top of the loop before any test, so
        ' it is never examined.
        tempStr = sr.ReadLine()

        Do While Not tempStr Is Nothing
            ' At the end of the stream ReadLine gives Nothing. InStr treats that as an empty
            ' string and returns 0, so the final pass does nothing and the Do condition then ends
            ' the loop.
            tempStr = sr.ReadLine()

            'Cattle
            If InStr(tempStr, "trp_cattle ") > 0 Then
                Tweaks.CattleMoveSpeed.MoveSpeed = DefineFields(tempStr, Tweaks.CattleMoveSpeed.MoveSpeedField)

                tempStr = SkipLines(sr, 3)
                ' Convert.ToInt32 throws if the returned text is not an integer; the exception
                ' then leaves the method after Finally closes the reader.
                curValue = Convert.ToInt32(DefineFields(tempStr, maxFields))

                ' On a mismatch the checkbox keeps its previous state and the skill values are not
                ' read.
                If curValue = EFCs.Troops.trp_cattle Then
                    panCattle.chkCattleMoveSpeed.Enabled = True
                    Tweaks.CattleMoveSpeed.RidingSkill = DefineFields(tempStr, Tweaks.CattleMoveSpeed.RidingSkillField)
                    Tweaks.CattleMoveSpeed.PathFindingSkill = DefineFields(tempStr, Tweaks.CattleMoveSpeed.PathFindingSkillField)

                End If

            End If


        Loop
        Finally
        sr.Close()
        End Try

    End Sub
    Public Sub GetPARTY_TEMPLATESValues()

        '!!! Not needed
    End Sub
    Public Sub GetCONVERSATIONValues()

    End Sub
    Public Sub GetSCRIPTSValues()

    End Sub

End Class
End Namespace
