' Reads item_kinds1.txt from modulePath one line at a time and turns selected item records into
' editor state. GetITEM_KINDSValues looks for a fixed set of ammunition item ids. For each one it
' enables or disables a numeric control on panAmmo and copies one field into Tweaks.Ammo.
' GetITEM_KINDSValuesTEST instead scans every item line and takes a type code from the low 8 bits
' of a field, using Bin_To_Dec. It then routes the line through AddToAmmoGrid or AddToReloadGrid
' into the tables that SetupAmmoGrid and SetupReloadGrid create, and binds them to grids on
' panItemTest and panReloadTest. The Setup routines must run before any Add call because they
' create the tables the Add routines append to.
Imports System.IO
Imports System.ComponentModel
Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each call makes one pass over the whole file. A recognised item updates its one control and
    ''' at most one Tweaks.Ammo value. An item whose line never appears leaves its control's Enabled
    ''' state as it was before the call.
    ''' </summary>
    Sub GetITEM_KINDSValues()
        Dim aLine As String
        Dim FieldCount As Integer
        Dim mytype As Integer

        ' Using closes the reader even when a conversion below throws. A missing file makes
        ' File.OpenText throw before any control is touched.
        Using kindsFile As StreamReader = File.OpenText(modulePath & "\item_kinds1.txt")
        ' This first read is discarded, because the loop reads again before testing, so the file's
        ' first line is never matched. The last pass runs with aLine set to Nothing, and InStr
        ' returns 0 for it, so that pass matches no branch.
        aLine = kindsFile.ReadLine
        Do While (aLine IsNot Nothing)
            aLine = kindsFile.ReadLine
            ' The trailing space stops an id from matching a longer id that starts with it. For
            ' example, 'itm_practice_arrows ' does not match a line holding
            ' 'itm_practice_arrows_10_amount', because an underscore follows there. The ElseIf
            ' chain stops at the first match, so one line updates at most one item.
            If InStr(aLine, "itm_tutorial_arrows ") > 0 Then
                ' The value DefineFields returns for index maxFields is compared with this item's
                ' Item_Kinds entry. Convert.ToInt32 throws if that value is not numeric.
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_tutorial_arrows
                ' On a match the control is enabled and the field at the index held in the
                ' matching ...Field member is stored. On a mismatch the control is disabled and
                ' the Tweaks.Ammo value keeps what it held before.
                If FieldCount = mytype Then
                    panAmmo.numTutorialArrows.Enabled = True
                    Tweaks.Ammo.TutorialArrows = DefineFields(aLine, Tweaks.Ammo.TutorialArrowsField)
                Else
                    panAmmo.numTutorialArrows.Enabled = False
                End If

            ElseIf InStr(aLine, "itm_practice_arrows ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_practice_arrows
                If FieldCount = mytype Then
                    panAmmo.numArenaArrows.Enabled = True
                    Tweaks.Ammo.ArenaArrows = DefineFields(aLine, Tweaks.Ammo.ArenaArrowsField)
                Else
                    panAmmo.numArenaArrows.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_practice_arrows_10_amount ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_practice_arrows_10_amount
                If FieldCount = mytype Then
                    panAmmo.numPracticeArrows.Enabled = True
                    Tweaks.Ammo.PracticeArrows = DefineFields(aLine, Tweaks.Ammo.PracticeArrowsField)
                Else
                    panAmmo.numPracticeArrows.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_practice_arrows_100_amount ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_practice_arrows_100_amount
                If FieldCount = mytype Then
                    panAmmo.numPracticeArrows2.Enabled = True
                    Tweaks.Ammo.PracticeArrows2 = DefineFields(aLine, Tweaks.Ammo.PracticeArrows2Field)
                Else
                    panAmmo.numPracticeArrows2.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_arrows Arrows ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_arrows_Arrows
                If FieldCount = mytype Then
                    panAmmo.numArrows.Enabled = True
                    Tweaks.Ammo.Arrows = DefineFields(aLine, Tweaks.Ammo.ArrowsField)
                Else
                    panAmmo.numArrows.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_khergit_arrows ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_khergit_arrows
                If FieldCount = mytype Then
                    panAmmo.numKhergitArrows.Enabled = True
                    Tweaks.Ammo.KhergitArrows = DefineFields(aLine, Tweaks.Ammo.KhergitArrowsField)
                Else
                    panAmmo.numKhergitArrows.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_barbed_arrows ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_barbed_arrows
                If FieldCount = mytype Then
                    panAmmo.numBarbedArrows.Enabled = True
                    Tweaks.Ammo.BarbedArrows = DefineFields(aLine, Tweaks.Ammo.BarbedArrowsField)
                Else
                    panAmmo.numBarbedArrows.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_bodkin_arrows ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_bodkin_arrows
                If FieldCount = mytype Then
                    panAmmo.numBodkinArrows.Enabled = True
                    Tweaks.Ammo.BodkinArrows = DefineFields(aLine, Tweaks.Ammo.BodkinArrowsField)
                Else
                    panAmmo.numBodkinArrows.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_practice_arrows_2 ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_practice_arrows_2
                If FieldCount = mytype Then
                    panAmmo.numArenaArrows2.Enabled = True
                    Tweaks.Ammo.ArenaArrows2 = DefineFields(aLine, Tweaks.Ammo.ArenaArrows2Field)
                Else
                    panAmmo.numArenaArrows2.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_tutorial_throwing_daggers ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_tutorial_throwing_daggers
                If FieldCount = mytype Then
                    panAmmo.numTutorialDaggers.Enabled = True
                    Tweaks.Ammo.TutorialDaggers = DefineFields(aLine, Tweaks.Ammo.TutorialDaggersField)
                Else
                    panAmmo.numTutorialDaggers.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_practice_throwing_daggers ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_practice_throwing_daggers
                If FieldCount = mytype Then
                    panAmmo.numPracticeDaggers.Enabled = True
                    Tweaks.Ammo.PracticeDaggers = DefineFields(aLine, Tweaks.Ammo.PracticeDaggersField)
                Else
                    panAmmo.numPracticeDaggers.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_practice_throwing_daggers_100_amount ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_practice_throwing_daggers_100_amount
                If FieldCount = mytype Then
                    panAmmo.numPracticeDaggers2.Enabled = True
                    Tweaks.Ammo.PracticeDaggers2 = DefineFields(aLine, Tweaks.Ammo.PracticeDaggers2Field)
                Else
                    panAmmo.numPracticeDaggers2.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_throwing_daggers ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_throwing_daggers
                If FieldCount = mytype Then
                    panAmmo.numThrowingDaggers.Enabled = True
                    Tweaks.Ammo.ThrowingDaggers = DefineFields(aLine, Tweaks.Ammo.ThrowingDaggersField)
                Else
                    panAmmo.numThrowingDaggers.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_darts ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_darts
                If FieldCount = mytype Then
                    panAmmo.numDarts.Enabled = True
                    Tweaks.Ammo.Darts = DefineFields(aLine, Tweaks.Ammo.DartsField)
                Else
                    panAmmo.numDarts.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_war_darts ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_war_darts
                If FieldCount = mytype Then
                    panAmmo.numWarDarts.Enabled = True
                    Tweaks.Ammo.WarDarts = DefineFields(aLine, Tweaks.Ammo.WarDartsField)
                Else
                    panAmmo.numWarDarts.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_throwing_knives ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_throwing_knives
                If FieldCount = mytype Then
                    panAmmo.numThrowingKnives.Enabled = True
                    Tweaks.Ammo.ThrowingKnives = DefineFields(aLine, Tweaks.Ammo.ThrowingKnivesField)
                Else
                    panAmmo.numThrowingKnives.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_practice_bolts ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_practice_bolts
                If FieldCount = mytype Then
                    panAmmo.numPracticeBolts.Enabled = True
                    Tweaks.Ammo.PracticeBolts = DefineFields(aLine, Tweaks.Ammo.PracticeBoltsField)
                Else
                    panAmmo.numPracticeBolts.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_practice_bolts_9_amount ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_practice_bolts_9_amount
                If FieldCount = mytype Then
                    panAmmo.numPracticeBolts2.Enabled = True
                    Tweaks.Ammo.PracticeBolts2 = DefineFields(aLine, Tweaks.Ammo.PracticeBolts2Field)
                Else
                    panAmmo.numPracticeBolts2.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_tutorial_bolts ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_tutorial_bolts
                If FieldCount = mytype Then
                    panAmmo.numTutorialBolts.Enabled = True
                    Tweaks.Ammo.TutorialBolts = DefineFields(aLine, Tweaks.Ammo.TutorialBoltsField)
                Else
                    panAmmo.numTutorialBolts.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_bolts ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_bolts
                If FieldCount = mytype Then
                    panAmmo.numBolts.Enabled = True
                    Tweaks.Ammo.Bolts = DefineFields(aLine, Tweaks.Ammo.BoltsField)
                Else
                    panAmmo.numBolts.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_steel_bolts ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_steel_bolts
                If FieldCount = mytype Then
                    panAmmo.numSteelBolts.Enabled = True
                    Tweaks.Ammo.SteelBolts = DefineFields(aLine, Tweaks.Ammo.SteelBoltsField)
                Else
                    panAmmo.numSteelBolts.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_light_throwing_axes ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_light_throwing_axes
                If FieldCount = mytype Then
                    panAmmo.numLightThrowingAxes.Enabled = True
                    Tweaks.Ammo.LightThrowingAxes = DefineFields(aLine, Tweaks.Ammo.LightThrowingAxesField)
                Else
                    panAmmo.numLightThrowingAxes.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_throwing_axes ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_throwing_axes
                If FieldCount = mytype Then
                    panAmmo.numThrowingAxes.Enabled = True
                    Tweaks.Ammo.ThrowingAxes = DefineFields(aLine, Tweaks.Ammo.ThrowingAxesField)
                Else
                    panAmmo.numThrowingAxes.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_heavy_throwing_axes ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_heavy_throwing_axes
                If FieldCount = mytype Then
                    panAmmo.numHeavyThrowingAxes.Enabled = True
                    Tweaks.Ammo.HeavyThrowingAxes = DefineFields(aLine, Tweaks.Ammo.HeavyThrowingAxesField)
                Else
                    panAmmo.numHeavyThrowingAxes.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_practice_javelin ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_practice_javelin
                If FieldCount = mytype Then
                    panAmmo.numPracticeJavelins.Enabled = True
                    Tweaks.Ammo.PracticeJavelins = DefineFields(aLine, Tweaks.Ammo.PracticeJavelinsField)
                Else
                    panAmmo.numPracticeJavelins.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_javelin ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_javelin
                If FieldCount = mytype Then
                    panAmmo.numJavelins.Enabled = True
                    Tweaks.Ammo.Javelins = DefineFields(aLine, Tweaks.Ammo.JavelinsField)
                Else
                    panAmmo.numJavelins.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_throwing_spears ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_throwing_spears
                If FieldCount = mytype Then
                    panAmmo.numThrowingSpears.Enabled = True
                    Tweaks.Ammo.ThrowingSpears = DefineFields(aLine, Tweaks.Ammo.ThrowingSpearsField)
                Else
                    panAmmo.numThrowingSpears.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_jarid ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_jarid
                If FieldCount = mytype Then
                    panAmmo.numJarids.Enabled = True
                    Tweaks.Ammo.Jarids = DefineFields(aLine, Tweaks.Ammo.JaridsField)
                Else
                    panAmmo.numJarids.Enabled = False
                End If
            ElseIf InStr(aLine, "itm_cartridges ") > 0 Then
                FieldCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                mytype = EFCs.Item_Kinds.itm_cartridges
                If FieldCount = mytype Then
                    panAmmo.numCartridges.Enabled = True
                    Tweaks.Ammo.Cartridges = DefineFields(aLine, Tweaks.Ammo.CartridgesField)
                Else
                    panAmmo.numCartridges.Enabled = False
                End If
            End If


        Loop
        End Using

    End Sub

    ''' <summary>
    ''' Rebuilds both tables from scratch on each call, because the Setup calls replace ammoTable
    ''' and reloadTable, so rows never pile up across calls.
    ''' </summary>
    Sub GetITEM_KINDSValuesTEST()
        Dim fStart As Integer
        Dim fCount As Integer
        Dim aLine As String
        Dim part As String
        Dim decValue As Long
        Dim myconv As String
        Dim realvalue As Integer


        ' Both tables must exist before the loop starts, since the Add routines append rows to
        ' them.
        SetupAmmoGrid()
        SetupReloadGrid()

        Using kindsFile As StreamReader = File.OpenText(modulePath & "\item_kinds1.txt")
        ' As in GetITEM_KINDSValues, the first line is skipped, and the final pass sees Nothing,
        ' which InStr treats as no match.
        aLine = kindsFile.ReadLine
        Do While (aLine IsNot Nothing)
            aLine = kindsFile.ReadLine
            ' Any line that contains 'itm_' anywhere is a candidate, not only lines that begin
            ' with it.
            If InStr(aLine, "itm_") > 0 Then
                ' fCount is the number DefineFields returns for index maxFields. It bounds the
                ' backward scan and is passed on to the Add routines.
                fCount = Convert.ToInt32(DefineFields(aLine, maxFields))
                ' Fields are walked from the highest index down, so the first non-numeric field
                ' found is the last one on the line. The type value is read two fields after it.
                For fStart = fCount To 1 Step -1
                    If Not IsNumeric(DefineFields(aLine, fStart)) Then
                        ' Assigning to a Long converts the field implicitly, so a non-numeric
                        ' value there raises an exception.
                        decValue = DefineFields(aLine, fStart + 2)
                        ' Keeping the last 8 binary digits keeps the low byte. Example: 261 gives
                        ' '100000101', whose last 8 digits '00000101' give 5, so the line goes to
                        ' the ammo grid as arrows. For a negative Long, Convert.ToString gives the
                        ' 64-digit two's-complement form, so the low byte is still what is kept.
                        myconv = Convert.ToString(decValue, 2)
                        If Len(myconv) > 8 Then
                            part = myconv.Substring(Len(myconv) - 8)
                        Else
                            part = myconv
                        End If

                        ' realvalue therefore lies between 0 and 255.
                        realvalue = Bin_To_Dec(part)

                        ' Codes 5, 6, 10 and 18 are the ammunition kinds that AddToAmmoGrid
                        ' labels. Codes 9, 16 and 17 are the weapon kinds that AddToReloadGrid
                        ' labels. Any other code adds nothing for this line.
                        Select Case realvalue
                            Case 5, 6, 10, 18
                                AddToAmmoGrid(aLine, fCount, realvalue)
                            Case 9, 16, 17
                                AddToReloadGrid(aLine, fCount, realvalue)
                            Case Else
                        End Select
                        ' Jumps to the label just before Loop, so the For is left after the first
                        ' non-numeric field whatever its code is. If no field on the line is
                        ' non-numeric, the For runs out and nothing is added.
                        GoTo 5

                    End If

                Next
            End If
5:
        Loop
        End Using

        ' doGridValidation is held False while each table is bound, styled and sorted, and is set
        ' back to True after each grid, so any code that checks it sees False during these steps.
        doGridValidation = False
        ' The table is assigned to the panel's DataTable1 property, and that property is then used
        ' as the grid's DataSource.
        panItemTest.DataTable1 = ammoTable
        panItemTest.gridAmmo.DataSource = panItemTest.DataTable1

        ' Column 2 is the third column, the only one SetupAmmoGrid leaves writable, and it is
        ' highlighted in yellow.
        panItemTest.gridAmmo.Columns(2).DefaultCellStyle.BackColor = Color.Yellow

        panItemTest.gridAmmo.AutoResizeColumns()
        ' Sorting by column 0 orders rows by the text placed there, which is field 2 of each line
        ' with underscores replaced by spaces.
        panItemTest.gridAmmo.Sort(panItemTest.gridAmmo.Columns(0), ListSortDirection.Ascending)
        doGridValidation = True

        doGridValidation = False
        panReloadTest.DataTable1 = reloadTable
        panReloadTest.gridReloadCount.DataSource = panReloadTest.DataTable1
        panReloadTest.gridReloadCount.Columns(2).DefaultCellStyle.BackColor = Color.Yellow
        panReloadTest.gridReloadCount.AutoResizeColumns()
        ' Setting the width after AutoResizeColumns replaces the width the auto-resize chose for
        ' this column.
        panReloadTest.gridReloadCount.Columns(2).Width = 75
        panReloadTest.gridReloadCount.Sort(panReloadTest.gridReloadCount.Columns(0), ListSortDirection.Ascending)
        doGridValidation = True

    End Sub
    ''' <summary>
    ''' Reads the string from its rightmost character leftwards and adds 2^(n-1) for the n-th
    ''' character read when it is not '0'. Example: '101' gives 1 + 4 = 5. The For bound is fixed
    ''' when the loop starts, so decrementing LenBin inside only moves the read position and does
    ''' not shorten the loop. An empty string gives 0. The Double result is returned as Object and
    ''' converted by the caller.
    ''' </summary>
    Function Bin_To_Dec(ByVal Bin As String) As Object
        Dim DecNum As Double = 0
        Dim LenBin As Integer
        LenBin = Len(Bin)
        Dim StrtoNum As Integer = 0
        Dim PlcVal As Integer = 0

        For PlcVal = 1 To LenBin
            ' Mid takes the single character at position LenBin, and Val turns it into a number.
            StrtoNum = Val(Mid(Bin, LenBin, 1))
            LenBin = LenBin - 1
            ' Any digit other than 0 counts as a set bit. The Integer is compared with the string
            ' '0' through implicit conversion.
            If StrtoNum <> "0" Then
                DecNum += 2 ^ (PlcVal - 1)
            End If
        Next
        Return DecNum

    End Function
    ''' <summary>
    ''' Replaces ammoTable with an empty table of four columns, labelled item name, item ID, ammo
    ''' limit and ammo type. AddToAmmoGrid fills them in this order. Only the third, the ammo limit,
    ''' is writable, so it is the only column the bound grid lets the user edit.
    ''' </summary>
    Sub SetupAmmoGrid()

        ammoTable = New DataTable

        ammoTable.Columns.Add("物品名称", GetType(String))
        ammoTable.Columns("物品名称").ReadOnly = True

        ammoTable.Columns.Add("物品ID", GetType(String))
        ammoTable.Columns("物品ID").ReadOnly = True

        ammoTable.Columns.Add("弹药上限", GetType(Integer))
        ammoTable.Columns("弹药上限").ReadOnly = False

        ammoTable.Columns.Add("弹药类型", GetType(String))
        ammoTable.Columns("弹药类型").ReadOnly = True

    End Sub
    ''' <summary>
    ''' Must run after SetupAmmoGrid has created ammoTable. The first column receives field 2 with
    ''' underscores turned into spaces, and the second receives field 1, following the order of the
    ''' Rows.Add arguments.
    ''' </summary>
    Sub AddToAmmoGrid(ByVal currentLine As String, ByVal totalFieldCount As Integer, ByVal typeFlag As Integer)
        Dim myname As String
        Dim myid As String
        Dim myammo As Integer
        Dim mytype As String


        myid = DefineFields(currentLine, 2)
        myid = Replace(myid, "_", " ")
        myname = DefineFields(currentLine, 1)

        ' The ammo count is taken two fields before totalFieldCount, the value the caller read
        ' from index maxFields, and it must convert to Integer.
        myammo = DefineFields(currentLine, totalFieldCount - 2)
        ' typeFlag becomes a Chinese label: 5 for arrows, 6 for bolts, 10 for throwing weapons, 18
        ' for bullets, and anything else for unknown.
        Select Case typeFlag
            Case 5
                mytype = "箭矢"
            Case 6
                mytype = "弩矢"
            Case 10
                mytype = "投掷武器"
            Case 18
                mytype = "子弹"
            Case Else
                mytype = "未知"
        End Select

        ' Rows.Add assigns values by position, so the argument order must match the column order
        ' set in SetupAmmoGrid.
        ammoTable.Rows.Add(myid, myname, myammo, mytype)

    End Sub
    ''' <summary>
    ''' Same layout as SetupAmmoGrid, except that the third column is labelled as shots before
    ''' reloading and the fourth as weapon type. Only the third column is writable.
    ''' </summary>
    Sub SetupReloadGrid()

        reloadTable = New DataTable

        reloadTable.Columns.Add("物品名称", GetType(String))
        reloadTable.Columns("物品名称").ReadOnly = True

        reloadTable.Columns.Add("物品ID", GetType(String))
        reloadTable.Columns("物品ID").ReadOnly = True

        reloadTable.Columns.Add("重新装弹前的射击次数", GetType(Integer))
        reloadTable.Columns("重新装弹前的射击次数").ReadOnly = False

        reloadTable.Columns.Add("武器类型", GetType(String))
        reloadTable.Columns("武器类型").ReadOnly = True
    End Sub
    ''' <summary>
    ''' Works like AddToAmmoGrid. It reads the shot count from field totalFieldCount - 2 and labels
    ''' 9 as crossbow, 16 as pistol and 17 as musket.
    ''' </summary>
    Sub AddToReloadGrid(ByVal currentLine As String, ByVal totalFieldCount As Integer, ByVal typeFlag As Integer)
        Dim myname As String
        Dim myid As String
        Dim myreload As Integer
        Dim mytype As String

        myid = DefineFields(currentLine, 2)
        myid = Replace(myid, "_", " ")
        myname = DefineFields(currentLine, 1)

        myreload = DefineFields(currentLine, totalFieldCount - 2)
        Select Case typeFlag
            Case 9
                mytype = "弩"
            Case 16
                mytype = "手枪"
            Case 17
                mytype = "滑膛枪"
            Case Else
                mytype = "未知"
        End Select

        ' Needs reloadTable to exist from SetupReloadGrid first. Values go into columns by
        ' position.
        reloadTable.Rows.Add(myid, myname, myreload, mytype)
    End Sub

End Class
End Namespace
