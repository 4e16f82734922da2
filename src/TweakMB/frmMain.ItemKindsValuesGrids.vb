Imports System.IO

Namespace TweakMB
Partial Public Class frmMain
    Inherits Form

    Dim ammoTable, reloadTable, improvementsBuildingsWFSTable As DataTable

    ''' <summary>
    ''' Reads item_kinds1.txt under modulePath and, for each known ammo item, enables its panAmmo
    ''' control and loads its value only when the line has the expected number of fields.
    ''' </summary>
    Public Sub GetITEM_KINDSValues()
        Dim item_kinds As StreamReader
        Dim currentLine As String
        Dim totalFieldCount As Integer

        'open item_kinds1.txt for reading
        item_kinds = File.OpenText(modulePath & "\item_kinds1.txt")
        Try

        'reads through file
        currentLine = item_kinds.ReadLine
        ' The first line read is never examined, because the loop reads the next line before
        ' testing. On the last pass currentLine is Nothing; InStr then returns 0, so no branch
        ' runs.
        While Not IsNothing(currentLine)
            'keep reading file until last line
            currentLine = item_kinds.ReadLine

            'update values on main form
            'if itm_tutorial_arrows parameter from file is present
            If InStr(currentLine, "itm_tutorial_arrows ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                ' A field count that differs from the expected EFCs count means the line's layout
                ' is not the one this field index assumes. The control is then disabled and the
                ' Tweaks value is left as it was.
                If totalFieldCount = EFCs.Item_Kinds.itm_tutorial_arrows Then
                    panAmmo.numTutorialArrows.Enabled = True
                    ' Each Tweaks ...Field property gives the index of the field that holds this
                    ' item's amount. It is only valid for a line whose field count matched above.
                    Tweaks.Ammo.TutorialArrows = DefineFields(currentLine, Tweaks.Ammo.TutorialArrowsField)
                Else
                    ' Each search text ends with a space, so a shorter ID such as
                    ' itm_practice_arrows does not match inside itm_practice_arrows_10_amount.
                    ' Only the first matching branch runs for a line.
                    panAmmo.numTutorialArrows.Enabled = False
                End If
                'if itm_practice_arrows parameter from file is present
            ElseIf InStr(currentLine, "itm_practice_arrows ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_practice_arrows Then
                    panAmmo.numArenaArrows.Enabled = True
                    Tweaks.Ammo.ArenaArrows = DefineFields(currentLine, Tweaks.Ammo.ArenaArrowsField)
                Else
                    panAmmo.numArenaArrows.Enabled = False
                End If
                'if itm_practice_arrows_10_amount parameter from file is present
            ElseIf InStr(currentLine, "itm_practice_arrows_10_amount ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_practice_arrows_10_amount Then
                    panAmmo.numPracticeArrows.Enabled = True
                    Tweaks.Ammo.PracticeArrows = DefineFields(currentLine, Tweaks.Ammo.PracticeArrowsField)
                Else
                    panAmmo.numPracticeArrows.Enabled = False
                End If
                'if itm_practice_arrows_100_amount parameter from file is present
            ElseIf InStr(currentLine, "itm_practice_arrows_100_amount ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_practice_arrows_100_amount Then
                    panAmmo.numPracticeArrows2.Enabled = True
                    Tweaks.Ammo.PracticeArrows2 = DefineFields(currentLine, Tweaks.Ammo.PracticeArrows2Field)
                Else
                    panAmmo.numPracticeArrows2.Enabled = False
                End If
                'if itm_arrows parameter from file is present
            ElseIf InStr(currentLine, "itm_arrows Arrows ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                ' This branch's search text includes the display name after the ID, so only a line
                ' whose next field is exactly Arrows is taken.
                If totalFieldCount = EFCs.Item_Kinds.itm_arrows_Arrows Then
                    panAmmo.numArrows.Enabled = True
                    Tweaks.Ammo.Arrows = DefineFields(currentLine, Tweaks.Ammo.ArrowsField)
                Else
                    panAmmo.numArrows.Enabled = False
                End If
                'if itm_khergit_arrows parameter from file is present
            ElseIf InStr(currentLine, "itm_khergit_arrows ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_khergit_arrows Then
                    panAmmo.numKhergitArrows.Enabled = True
                    Tweaks.Ammo.KhergitArrows = DefineFields(currentLine, Tweaks.Ammo.KhergitArrowsField)
                Else
                    panAmmo.numKhergitArrows.Enabled = False
                End If
                'if itm_barbed_arrows parameter from file is present
            ElseIf InStr(currentLine, "itm_barbed_arrows ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_barbed_arrows Then
                    panAmmo.numBarbedArrows.Enabled = True
                    Tweaks.Ammo.BarbedArrows = DefineFields(currentLine, Tweaks.Ammo.BarbedArrowsField)
                Else
                    panAmmo.numBarbedArrows.Enabled = False
                End If
                'if itm_bodkin_arrows parameter from file is present
            ElseIf InStr(currentLine, "itm_bodkin_arrows ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_bodkin_arrows Then
                    panAmmo.numBodkinArrows.Enabled = True
                    Tweaks.Ammo.BodkinArrows = DefineFields(currentLine, Tweaks.Ammo.BodkinArrowsField)
                Else
                    panAmmo.numBodkinArrows.Enabled = False
                End If
                'if itm_practice_arrows_2 parameter from file is present
            ElseIf InStr(currentLine, "itm_practice_arrows_2 ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_practice_arrows_2 Then
                    panAmmo.numArenaArrows2.Enabled = True
                    Tweaks.Ammo.ArenaArrows2 = DefineFields(currentLine, Tweaks.Ammo.ArenaArrows2Field)
                Else
                    panAmmo.numArenaArrows2.Enabled = False
                End If
                'if itm_tutorial_throwing_daggers parameter from file is present
            ElseIf InStr(currentLine, "itm_tutorial_throwing_daggers ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_tutorial_throwing_daggers Then
                    panAmmo.numTutorialDaggers.Enabled = True
                    Tweaks.Ammo.TutorialDaggers = DefineFields(currentLine, Tweaks.Ammo.TutorialDaggersField)
                Else
                    panAmmo.numTutorialDaggers.Enabled = False
                End If
                'if itm_practice_throwing_daggers parameter from file is present
            ElseIf InStr(currentLine, "itm_practice_throwing_daggers ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_practice_throwing_daggers Then
                    panAmmo.numPracticeDaggers.Enabled = True
                    Tweaks.Ammo.PracticeDaggers = DefineFields(currentLine, Tweaks.Ammo.PracticeDaggersField)
                Else
                    panAmmo.numPracticeDaggers.Enabled = False
                End If
                'if itm_practice_throwing_daggers_100_amount parameter from file is present
            ElseIf InStr(currentLine, "itm_practice_throwing_daggers_100_amount ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_practice_throwing_daggers_100_amount Then
                    panAmmo.numPracticeDaggers2.Enabled = True
                    Tweaks.Ammo.PracticeDaggers2 = DefineFields(currentLine, Tweaks.Ammo.PracticeDaggers2Field)
                Else
                    panAmmo.numPracticeDaggers2.Enabled = False
                End If
                'if itm_throwing_daggers parameter from file is present
            ElseIf InStr(currentLine, "itm_throwing_daggers ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_throwing_daggers Then
                    panAmmo.numThrowingDaggers.Enabled = True
                    Tweaks.Ammo.ThrowingDaggers = DefineFields(currentLine, Tweaks.Ammo.ThrowingDaggersField)
                Else
                    panAmmo.numThrowingDaggers.Enabled = False
                End If
                'if itm_darts parameter from file is present
            ElseIf InStr(currentLine, "itm_darts ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_darts Then
                    panAmmo.numDarts.Enabled = True
                    Tweaks.Ammo.Darts = DefineFields(currentLine, Tweaks.Ammo.DartsField)
                Else
                    panAmmo.numDarts.Enabled = False
                End If
                'if itm_war_darts parameter from file is present
            ElseIf InStr(currentLine, "itm_war_darts ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_war_darts Then
                    panAmmo.numWarDarts.Enabled = True
                    Tweaks.Ammo.WarDarts = DefineFields(currentLine, Tweaks.Ammo.WarDartsField)
                Else
                    panAmmo.numWarDarts.Enabled = False
                End If
                'if itm_throwing_knives parameter from file is present
            ElseIf InStr(currentLine, "itm_throwing_knives ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_throwing_knives Then
                    panAmmo.numThrowingKnives.Enabled = True
                    Tweaks.Ammo.ThrowingKnives = DefineFields(currentLine, Tweaks.Ammo.ThrowingKnivesField)
                Else
                    panAmmo.numThrowingKnives.Enabled = False
                End If
                'if itm_practice_bolts parameter from file is present
            ElseIf InStr(currentLine, "itm_practice_bolts ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_practice_bolts Then
                    panAmmo.numPracticeBolts.Enabled = True
                    Tweaks.Ammo.PracticeBolts = DefineFields(currentLine, Tweaks.Ammo.PracticeBoltsField)
                Else
                    panAmmo.numPracticeBolts.Enabled = False
                End If
                'if itm_practice_bolts_9_amount parameter from file is present
            ElseIf InStr(currentLine, "itm_practice_bolts_9_amount ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_practice_bolts_9_amount Then
                    panAmmo.numPracticeBolts2.Enabled = True
                    Tweaks.Ammo.PracticeBolts2 = DefineFields(currentLine, Tweaks.Ammo.PracticeBolts2Field)
                Else
                    panAmmo.numPracticeBolts2.Enabled = False
                End If
                'if itm_tutorial_bolts parameter from file is present
            ElseIf InStr(currentLine, "itm_tutorial_bolts ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_tutorial_bolts Then
                    panAmmo.numTutorialBolts.Enabled = True
                    Tweaks.Ammo.TutorialBolts = DefineFields(currentLine, Tweaks.Ammo.TutorialBoltsField)
                Else
                    panAmmo.numTutorialBolts.Enabled = False
                End If
                'if itm_bolts parameter from file is present
            ElseIf InStr(currentLine, "itm_bolts ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_bolts Then
                    panAmmo.numBolts.Enabled = True
                    Tweaks.Ammo.Bolts = DefineFields(currentLine, Tweaks.Ammo.BoltsField)
                Else
                    panAmmo.numBolts.Enabled = False
                End If
                'if itm_steel_bolts parameter from file is present
            ElseIf InStr(currentLine, "itm_steel_bolts ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_steel_bolts Then
                    panAmmo.numSteelBolts.Enabled = True
                    Tweaks.Ammo.SteelBolts = DefineFields(currentLine, Tweaks.Ammo.SteelBoltsField)
                Else
                    panAmmo.numSteelBolts.Enabled = False
                End If
                'if itm_light_throwing_axes parameter from file is present
            ElseIf InStr(currentLine, "itm_light_throwing_axes ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_light_throwing_axes Then
                    panAmmo.numLightThrowingAxes.Enabled = True
                    Tweaks.Ammo.LightThrowingAxes = DefineFields(currentLine, Tweaks.Ammo.LightThrowingAxesField)
                Else
                    panAmmo.numLightThrowingAxes.Enabled = False
                End If
                'if itm_throwing_axes parameter from file is present
            ElseIf InStr(currentLine, "itm_throwing_axes ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_throwing_axes Then
                    panAmmo.numThrowingAxes.Enabled = True
                    Tweaks.Ammo.ThrowingAxes = DefineFields(currentLine, Tweaks.Ammo.ThrowingAxesField)
                Else
                    panAmmo.numThrowingAxes.Enabled = False
                End If
                'if itm_heavy_throwing_axes parameter from file is present
            ElseIf InStr(currentLine, "itm_heavy_throwing_axes ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_heavy_throwing_axes Then
                    panAmmo.numHeavyThrowingAxes.Enabled = True
                    Tweaks.Ammo.HeavyThrowingAxes = DefineFields(currentLine, Tweaks.Ammo.HeavyThrowingAxesField)
                Else
                    panAmmo.numHeavyThrowingAxes.Enabled = False
                End If
                'if itm_practice_javelin parameter from file is present
            ElseIf InStr(currentLine, "itm_practice_javelin ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_practice_javelin Then
                    panAmmo.numPracticeJavelins.Enabled = True
                    Tweaks.Ammo.PracticeJavelins = DefineFields(currentLine, Tweaks.Ammo.PracticeJavelinsField)
                Else
                    panAmmo.numPracticeJavelins.Enabled = False
                End If
                'if itm_javelin parameter from file is present
            ElseIf InStr(currentLine, "itm_javelin ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_javelin Then
                    panAmmo.numJavelins.Enabled = True
                    Tweaks.Ammo.Javelins = DefineFields(currentLine, Tweaks.Ammo.JavelinsField)
                Else
                    panAmmo.numJavelins.Enabled = False
                End If
                'if itm_throwing_spears parameter from file is present
            ElseIf InStr(currentLine, "itm_throwing_spears ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_throwing_spears Then
                    panAmmo.numThrowingSpears.Enabled = True
                    Tweaks.Ammo.ThrowingSpears = DefineFields(currentLine, Tweaks.Ammo.ThrowingSpearsField)
                Else
                    panAmmo.numThrowingSpears.Enabled = False
                End If
                'if itm_jarid parameter from file is present
            ElseIf InStr(currentLine, "itm_jarid ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_jarid Then
                    panAmmo.numJarids.Enabled = True
                    Tweaks.Ammo.Jarids = DefineFields(currentLine, Tweaks.Ammo.JaridsField)
                Else
                    panAmmo.numJarids.Enabled = False
                End If
                'if itm_cartridges parameter from file is present
            ElseIf InStr(currentLine, "itm_cartridges ") > 0 Then
                'check if parameter is actually a parameter (not a flag)
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                If totalFieldCount = EFCs.Item_Kinds.itm_cartridges Then
                    panAmmo.numCartridges.Enabled = True
                    Tweaks.Ammo.Cartridges = DefineFields(currentLine, Tweaks.Ammo.CartridgesField)
                Else
                    panAmmo.numCartridges.Enabled = False
                End If
            End If
        End While

        Finally
        ' The reader is closed whether or not the loop ends normally.
        item_kinds.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the ammo and reload tables from every item line in item_kinds1.txt. Each item is
    ''' classified by the low 8 bits of its item_props field.
    ''' </summary>
    Public Sub GetITEM_KINDSValuesTEST()
        ' Both tables are created anew here, so each call discards rows from any earlier call.
        SetupAmmoGrid()
        SetupReloadGrid()
        Dim item_kinds As StreamReader
        Dim currentLine, currentField, item_props As String
        Dim totalFieldCount, currentFieldCount, typeFlag As Integer
        Dim item_props_dec As Long
        'open item_kinds1.txt for reading
        item_kinds = File.OpenText(modulePath & "\item_kinds1.txt")
        Try

        'reads through file
        currentLine = item_kinds.ReadLine
        While Not IsNothing(currentLine)
            'keep reading file until last line
            currentLine = item_kinds.ReadLine

            'if the line defines an item
            If InStr(currentLine, "itm_") > 0 Then
                ' The result is used as the line's field count. It is also the starting point for
                ' the right-to-left scan below.
                totalFieldCount = Convert.ToInt32(DefineFields(currentLine, maxFields))
                currentFieldCount = totalFieldCount
                ' Scans fields from last to first. The first non-numeric field found from the
                ' right marks where item_props is, two fields later.
                While currentFieldCount >= 1
                    If IsNumeric(DefineFields(currentLine, currentFieldCount)) = False Then
                        'found in item_props!
                        item_props_dec = DefineFields(currentLine, currentFieldCount + 2)
                        ' Base-2 text of item_props, e.g. 261 gives "100000101".
                        item_props = Convert.ToString(item_props_dec, 2)
                        ' Keeps only the last 8 binary digits, i.e. the low byte. "100000101"
                        ' becomes "00000101".
                        If Len(item_props) > 8 Then
                            currentField = item_props.Substring(Len(item_props) - 8)
                        Else
                            currentField = item_props
                        End If
                        ' For a non-negative item_props this equals item_props Mod 256. 261 gives
                        ' typeFlag 5.
                        typeFlag = Bin_To_Dec(currentField)
                        ' A typeFlag in neither list adds no row, so the line is skipped silently.
                        Select Case typeFlag
                            Case 5, 6, 10, 18
                                AddToAmmoGrid(currentLine, totalFieldCount, typeFlag)
                            Case 9, 16, 17
                                AddToReloadGrid(currentLine, totalFieldCount, typeFlag)
                        End Select
                        ' Only the rightmost non-numeric field is used, so each line is classified
                        ' at most once. A line with no non-numeric field is never added.
                        Exit While
                    End If
                    currentFieldCount -= 1
                End While
            End If
        End While

        Finally
            item_kinds.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Converts a string of binary digits to its value, reading from the last character back. "101"
    ''' gives 1 + 4 = 5. An empty string gives 0. The result is a Double returned as Object.
    ''' </summary>
    Function Bin_To_Dec(ByVal Bin As String) As Object
        Dim dec As Double = 0
        Dim i As Integer
        Dim base_conversion, num As Integer
        num = 0
        i = Len(Bin)
        base_conversion = 0
        For base_conversion = 1 To i Step 1
            ' Val of a character that is not a digit is 0, so such a character counts as a 0 bit.
            num = Val(Mid(Bin, i, 1))
            i = i - 1
            If num = "0" Then
                'nothing
            Else
                ' base_conversion is the bit position counted from 1 at the right end. Any digit
                ' whose value is not 0 sets that bit, not just "1".
                dec = dec + (2 ^ (base_conversion - 1))
            End If
        Next
        Return dec
    End Function

    ''' <summary>
    ''' Ammo table layout. Only Max Ammo is editable; the name, ID and type come from the file and
    ''' stay read-only.
    ''' </summary>
    Sub SetupAmmoGrid()
        'setup ammo grid
        ammoTable = New DataTable

        ' Columns are added in the order that AddToAmmoGrid passes values to Rows.Add. Reordering
        ' them means reordering that call too.
        ammoTable.Columns.Add("Item Name", GetType(System.String))
        ammoTable.Columns("Item Name").ReadOnly = True
        ammoTable.Columns.Add("Item ID", GetType(System.String))
        ammoTable.Columns("Item ID").ReadOnly = True
        ammoTable.Columns.Add("Max Ammo", GetType(System.Int32))
        ammoTable.Columns("Max Ammo").ReadOnly = False
        ammoTable.Columns.Add("Ammo Type", GetType(System.String))
        ammoTable.Columns("Ammo Type").ReadOnly = True
    End Sub
    ''' <summary>
    ''' Adds one ammo row. Field 1 is the item ID, field 2 is the name, and the ammo amount is the
    ''' third field from the end.
    ''' </summary>
    Sub AddToAmmoGrid(ByVal currentLine As String, ByVal totalFieldCount As Integer, ByVal typeFlag As Integer)
        Dim addCurrentItemID, addCurrentItemName As String
        Dim addCurrentMaxAmmo As Integer
        Dim addAmmoType As String
        ' Underscores in the name field become spaces, e.g. Bodkin_Arrows shows as Bodkin Arrows.
        addCurrentItemName = DefineFields(currentLine, 2)
        addCurrentItemName = Replace(addCurrentItemName, "_", " ")
        addCurrentItemID = DefineFields(currentLine, 1)
        ' Assigning to an Integer converts the field, so a non-numeric value at totalFieldCount -
        ' 2 throws here.
        addCurrentMaxAmmo = DefineFields(currentLine, totalFieldCount - 2)
        Select Case typeFlag
            Case 5
                addAmmoType = "Arrow"
            Case 6
                addAmmoType = "Bolt"
            Case 10
                addAmmoType = "Thrown"
            Case 18
                addAmmoType = "Bullet"
            ' GetITEM_KINDSValuesTEST only passes 5, 6, 10 or 18. Unknown covers any other caller.
            Case Else
                addAmmoType = "Unknown"
        End Select

        ammoTable.Rows.Add(addCurrentItemName, addCurrentItemID, addCurrentMaxAmmo, addAmmoType)

    End Sub
    ''' <summary>
    ''' Reload table layout, with the same column order rule as the ammo table. Only Shots Before
    ''' Reload is editable.
    ''' </summary>
    Sub SetupReloadGrid()
        'setup reload grid
        reloadTable = New DataTable

        reloadTable.Columns.Add("Item Name", GetType(System.String))
        reloadTable.Columns("Item Name").ReadOnly = True
        reloadTable.Columns.Add("Item ID", GetType(System.String))
        reloadTable.Columns("Item ID").ReadOnly = True
        reloadTable.Columns.Add("Shots Before Reload", GetType(System.Int32))
        reloadTable.Columns("Shots Before Reload").ReadOnly = False
        reloadTable.Columns.Add("Weapon Type", GetType(System.String))
        reloadTable.Columns("Weapon Type").ReadOnly = True
    End Sub
    ''' <summary>
    ''' Adds one reload weapon row, using the same field positions as AddToAmmoGrid. The shots value
    ''' is the third field from the end.
    ''' </summary>
    Sub AddToReloadGrid(ByVal currentLine As String, ByVal totalFieldCount As Integer, ByVal typeFlag As Integer)
        Dim addCurrentItemID, addCurrentItemName As String
        Dim addShotsBeforeReload As Integer
        Dim addWeaponType As String
        addCurrentItemName = DefineFields(currentLine, 2)
        addCurrentItemName = Replace(addCurrentItemName, "_", " ")
        addCurrentItemID = DefineFields(currentLine, 1)
        ' A non-numeric value at this position throws on conversion to Integer.
        addShotsBeforeReload = DefineFields(currentLine, totalFieldCount - 2)
        Select Case typeFlag
            Case 9
                addWeaponType = "Crossbow"
            Case 16
                addWeaponType = "Pistol"
            Case 17
                addWeaponType = "Musket"
            ' GetITEM_KINDSValuesTEST only passes 9, 16 or 17. Unknown covers any other caller.
            Case Else
                addWeaponType = "Unknown"
        End Select

        reloadTable.Rows.Add(addCurrentItemName, addCurrentItemID, addShotsBeforeReload, addWeaponType)
    End Sub

    ''' <summary>
    ''' Creates an empty building table. Cost and Build Time are editable. The Original columns are
    ''' read-only, so they keep the values read from the file as a baseline while the other two
    ''' change.
    ''' </summary>
    Sub SetupImprovementsBuildingsWFSGrid()
        'setup improvements buildings grid
        improvementsBuildingsWFSTable = New DataTable

        With improvementsBuildingsWFSTable
            .Columns.Add("Building Name", GetType(System.String))
            .Columns("Building Name").ReadOnly = True
            .Columns.Add("Village/Town", GetType(System.String))
            .Columns("Village/Town").ReadOnly = True
            .Columns.Add("Cost", GetType(System.Int32))
            .Columns("Cost").ReadOnly = False
            .Columns.Add("Build Time (hours)", GetType(System.Int32))
            .Columns("Build Time (hours)").ReadOnly = False
            ' The Original columns come after the editable ones. AddToImprovementsBuildingsWFSGrid
            ' passes values in this exact order.
            .Columns.Add("Original Cost", GetType(System.Int32))
            .Columns("Original Cost").ReadOnly = True
            .Columns.Add("Original Build Time (hours)", GetType(System.Int32))
            .Columns("Original Build Time (hours)").ReadOnly = True
        End With
    End Sub
    ''' <summary>
    ''' costField and buildTimeField are field indexes on currentLine chosen by the caller.
    ''' buildingName and villageTown are shown as given.
    ''' </summary>
    Sub AddToImprovementsBuildingsWFSGrid(ByVal currentLine As String, ByVal buildingName As String, ByVal villageTown As String, ByVal costField As Integer, ByVal buildTimeField As Integer)
        Dim addCurrentBuildingCost, addCurrentBuildingBuildTime As Integer
        addCurrentBuildingCost = DefineFields(currentLine, costField)
        addCurrentBuildingBuildTime = DefineFields(currentLine, buildTimeField)

        ' The cost and build time are each written twice: once to the editable column and once to
        ' its read-only Original copy.
        improvementsBuildingsWFSTable.Rows.Add(buildingName, villageTown, addCurrentBuildingCost, addCurrentBuildingBuildTime, addCurrentBuildingCost, addCurrentBuildingBuildTime)
    End Sub

End Class
End Namespace
