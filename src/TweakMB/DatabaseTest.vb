' Loads a game module's text files and a per-mod tweak database, locates each tweak's value in the
' text by line ID and space-separated field position, and pushes the values into the main form's
' panels and grids. It also drives saving edited values back to the files. MasterDatabase is the
' entry point and runs a fixed sequence: reset state, build grid lists, read the text files, pick
' the tables for the selected mod type, process standard then special tweaks, then format grids.
' Module-level fields (ModuleData, TweakData, TweakDataSpecial and the disabled-tweak table) are
' shared by every step and by MasterSaveChanges, so a load must run before saving or exporting. A
' tweak that cannot be located or applied is logged as a row in the disabled-tweak table, which
' the loading window shows.
Namespace TweakMB
Module DatabaseTest
#Region "database fields"
    ''' <summary>
    ''' Public collection that MasterDatabase empties as its last step, so anything added to it
    ''' during a load is discarded once the load finishes.
    ''' </summary>
    Public debugText As New Collection
    ''' <summary>
    ''' Negative codes stored in a tweak's FieldID in place of a real field number;
    ''' ProcessCurrentTweakData treats any FieldID of zero or below as disabled, and
    ''' GetDisabledReason turns these codes into the text shown to the user.
    ''' </summary>
    Public Enum DisabledReason
        NotSupported = -1
        MBOnly = -10
        WFSOnly = -20
        WarbandOnly = -30
        AlreadyInMod = -50
    End Enum

    ''' <summary>
    ''' Holds the module text files read by SetTextFileObjects; each MasterDatabase call replaces it
    ''' with a new instance, which the special-table handlers and the save writers then receive.
    ''' </summary>
    Private ModuleData As ModuleFileHolder
    ''' <summary>
    ''' Standard tweak table for the selected mod type, set by SetTweakData; its rows receive the
    ''' line index, field count, field index and original values found during loading.
    ''' </summary>
    Private TweakData As TweakLibrary
    ''' <summary>
    ''' Special-tweak table for the selected mod; SetTweakData also appends the three per-mod text
    ''' rows to it.
    ''' </summary>
    Private TweakDataSpecial As TweakLibrarySpecial
    ''' <summary>
    ''' Per-mod lookup tables read in SetTweakData; each is keyed by the mod-type string, and only
    ''' column 1 of the matching row is used.
    ''' </summary>
    Private AddMeetToMenuVillageData As TweakLibrarySpecial
    Private AddMeetToMenuTownData As TweakLibrarySpecial
    Private TavernKeepersBuyPrisonersData As TweakLibrarySpecial

    Private DisabledTweaksList As List(Of String)
    Private DisabledTweakTable As DataTable

    ''' <summary>
    ''' Filled by the Create...GridsList methods during MasterDatabase; only the standard list is
    ''' passed to MasterSaveChangesGrid.
    ''' </summary>
    Private StandardGridsList As New List(Of DataGridView)
    Private SpecialGridsList As New List(Of DataGridView)

    ''' <summary>
    ''' NumericUpDown inputs that no tweak row writes to, so the tweak loop never enables them;
    ''' EnableNonTweakControls switches them on after loading.
    ''' </summary>
    Private NonTweakControlsList As New List(Of NumericUpDown)
#End Region

#Region "Main database function"

    ''' <summary>
    ''' Runs a full load. With loadingAfterSave True it re-reads the files after a save, so the
    ''' progress window is not reset and most progress messages and the disabled-grid binding are
    ''' skipped. The order matters: ModuleData must be fresh before SetTextFileObjects fills it, the
    ''' disabled table must exist before any step records a disabled tweak, and TweakData must be
    ''' set before the standard and special processing that read it.
    ''' </summary>
    Public Sub MasterDatabase(ByVal loadingAfterSave As Boolean)
        If loadingAfterSave = False Then
            'initialize loader progress view
            LoadingProgress.ResetProgress()
            LoadingProgress.Show()
            LoadingProgress.UpdateProgress("--> Initializing module load...")
        Else
            LoadingProgress.UpdateProgress(vbNewLine & "Reloading module...")
        End If

        'reset all variables
        ModuleData = New ModuleFileHolder
        DisabledTweaksList = New List(Of String)
        DisabledTweakTable = New DataTable

        'disable all controls
        frmMain.DisableAllControlsNew()

        'get list of tweak grids in standard tweak format
        CreateStandardGridsList()
        CreateSpecialGridsList()

        'set up grids for use
        GridSetup.MasterGridSetup()

        'load module text files into memory. needs to be before processtweakdata
        If loadingAfterSave = False Then LoadingProgress.UpdateProgress("--> Loading module text files...")
        SetTextFileObjects()

        'set disabled tweak table structure
        SetupDisabledTweakTable()

        'connect to tweak database based on current mod type (this sets TweakData)
        If loadingAfterSave = False Then LoadingProgress.UpdateProgress("--> Connecting to tweak database...")
        ' A failure here is fatal: the error dialog is shown modally, then End stops the
        ' application, because every later step depends on TweakData.
        Try
            SetTweakData(frmMain.modType)
        Catch ex As Exception
            Dim errorMessage As String = "There was an error connecting to the tweak database. TweakMB will now close." & vbNewLine & vbNewLine & _
                "As a possible fix, try running TweakMB as Administrator. If that doesn't work, redownload TweakMB and try again. If it still doesn't work, please send a PM to ModToolAuthor on the Taleworlds forums (make sure to include the error detail below)."
            ShowErrorMessage(errorMessage, ex)
            End
        End Try

        'process each record in TweakData
        If loadingAfterSave = False Then LoadingProgress.UpdateProgress("--> Loading tweak values...")
        ProcessCurrentTweakData()

        'process special tweaks
        ProcessSpecialTweaks()

        'do specific table's data processing (ie FL faction colors, items, skills, templates)
        SpecialTablesHandler()

        'create list of non-tweak num controls & enable them
        CreateNonTweakControlsList()
        ' Runs after all tweak processing so these helper inputs come back on after the earlier
        ' disable-all step.
        EnableNonTweakControls()

        DoFinalGridFormattingHandler()

        If loadingAfterSave = False Then
            LoadingProgress.UpdateProgress(vbNewLine & "Module loaded successfully!")
            LoadingProgress.UpdateProgress(vbNewLine & "(see list of disabled tweaks below)")
        Else
            LoadingProgress.UpdateProgress(vbNewLine & "Tweaks saved successfully!")
        End If

        'show main tweaks table in gridview
        frmMain.DataGridView1.DataSource = TweakData.TweakTable
        ' Binding after processing means the grid already shows the filled-in line index, field
        ' and original value columns; the sort needs a column named Tweak Name in the table.
        frmMain.DataGridView1.Sort(frmMain.DataGridView1.Columns.Item("Tweak Name"), ComponentModel.ListSortDirection.Ascending)

        'show disabled tweak table in gridview
        If loadingAfterSave = False Then LoadingProgress.gridDisabledTweaks.DataSource = DisabledTweakTable

        ' Reached only after a successful load; the fatal error path above ends the program first.
        debugText.Clear()
    End Sub

#End Region

#Region "database support functions"

#Region "Setup - called once when database is loaded"

    ''' <summary>
    ''' Registers each module text file under a fixed key. Other code fetches files by these keys
    ''' (SpecialTablesHandler uses Factions, Item_Kinds and Party_Templates), so a key renamed here
    ''' must be renamed wherever it is used. The Item_Kinds key points at item_kinds1.txt.
    ''' </summary>
    Private Sub SetTextFileObjects()
        Dim modulePath As String = frmMain.modulePath

        With ModuleData
            .AddModuleFile(New ModuleTextFile("Conversation", modulePath & "\conversation.txt"))
            .AddModuleFile(New ModuleTextFile("Menus", modulePath & "\menus.txt"))
            .AddModuleFile(New ModuleTextFile("Scripts", modulePath & "\scripts.txt"))
            .AddModuleFile(New ModuleTextFile("Mission_Templates", modulePath & "\mission_templates.txt"))
            .AddModuleFile(New ModuleTextFile("Party_Templates", modulePath & "\party_templates.txt"))
            .AddModuleFile(New ModuleTextFile("Troops", modulePath & "\troops.txt"))
            .AddModuleFile(New ModuleTextFile("Triggers", modulePath & "\triggers.txt"))
            .AddModuleFile(New ModuleTextFile("Simple_Triggers", modulePath & "\simple_triggers.txt"))
            .AddModuleFile(New ModuleTextFile("Factions", modulePath & "\factions.txt"))
            .AddModuleFile(New ModuleTextFile("Item_Kinds", modulePath & "\item_kinds1.txt"))
            .AddModuleFile(New ModuleTextFile("Scenes", modulePath & "\scenes.txt"))
            .AddModuleFile(New ModuleTextFile("Presentations", modulePath & "\presentations.txt"))
            .AddModuleFile(New ModuleTextFile("Skills", modulePath & "\skills.txt"))
        End With
    End Sub

    ''' <summary>
    ''' Picks the standard and special table adapters by exact match on the mod-type string,
    ''' including the two spaces after the colon. The same string is then used as the primary key
    ''' for Rows.Find in the three per-mod lookup tables below.
    ''' </summary>
    Private Sub SetTweakData(ByVal modName As String)
        Select Case modName
            Case "WARBAND:  Native 1.143"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.WB_Native_1143TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.WB_Native_1143_SpecialTableAdapter)
            Case "WARBAND:  1257 AD SVN Rev 65"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.WB_1257AD_R65TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.WB_1257AD_R65_SpecialTableAdapter)
            Case "WARBAND:  Diplomacy 4.1"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.WB_Diplomacy_41TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.WB_Diplomacy_41_SpecialTableAdapter)
            Case "WARBAND:  Diplomacy 4.2"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.WB_Diplomacy_42TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.WB_Diplomacy_42_SpecialTableAdapter)
            Case "WARBAND:  Floris Mod Pack 2.50"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.WB_Floris_250TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.WB_Floris_250_SpecialTableAdapter)
            Case "WARBAND:  Floris Mod Pack 2.40"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.WB_Floris_240TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.WB_Floris_240_SpecialTableAdapter)
            Case "WARBAND:  Brytenwalda 1.38"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.WB_Brytenwalda_138TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.WB_Brytenwalda_138_SpecialTableAdapter)
            Case "WARBAND:  Brytenwalda 1.39"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.WB_Brytenwalda_139TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.WB_Brytenwalda_139_SpecialTableAdapter)
            Case "WARBAND:  Native Expansion .586"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.WB_NE_0586TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.WB_NE_0586_SpecialTableAdapter)
            Case "WARBAND:  Prophesy of Pendor 3.42"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.WB_ProphecyOfPendor_342TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.WB_ProphecyOfPendor_342_SpecialTableAdapter)
            Case "WARBAND:  Sword of Damocles: Warlords 3.90"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.WB_SoD_390TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.WB_Sod_390_SpecialTableAdapter)

            Case "WF&S:  Native 1.143"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.WFS_Native_1143TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.WFS_Native_1143_SpecialTableAdapter)

            Case "M&B:  Native 1.011"
                TweakData = New TweakLibrary(New TweakDataDataSetTableAdapters.MB_Native_1011TableAdapter)
                TweakDataSpecial = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.MB_Native_1011_SpecialTableAdapter)
        End Select

        AddMeetToMenuVillageData = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.Add_Meet_To_Menu_VillageTableAdapter)
        ' Rows.Find looks up by primary key, here the mod-type string; column 1 of the row holds
        ' the text to insert.
        Dim curRow As DataRow = AddMeetToMenuVillageData.SpecialTable.Rows.Find(modName)
        Dim textContents As String = curRow.Item(1)
        ' The text is padded with one space on each side and stored under a fixed key in
        ' TweakDataSpecial, the table that MasterSaveChanges passes to several writer stages.
        TweakDataSpecial.SpecialTable.Rows.Add("AddMeetToMenuVillageText", " " & textContents & " ")

        AddMeetToMenuTownData = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.Add_Meet_To_Menu_TownTableAdapter)
        Dim curRow2 As DataRow = AddMeetToMenuTownData.SpecialTable.Rows.Find(modName)
        Dim textContents2 As String = curRow2.Item(1)
        TweakDataSpecial.SpecialTable.Rows.Add("AddMeetToMenuTownText", " " & textContents2 & " ")

        TavernKeepersBuyPrisonersData = New TweakLibrarySpecial(New TweakDataDataSetTableAdapters.Tavern_Keepers_Buy_PrisonersTableAdapter)
        Dim curRow3 As DataRow = TavernKeepersBuyPrisonersData.SpecialTable.Rows.Find(modName)
        Dim textContents3 As String = curRow3.Item(1)
        ' Unlike the two menu texts above, this text is stored without added padding.
        TweakDataSpecial.SpecialTable.Rows.Add("TavernKeepersBuyPrisonersText", textContents3)

    End Sub

#End Region

#Region "process da data maaaaan"

    ''' <summary>
    ''' Walks every standard tweak row through a chain of checks and writes each intermediate result
    ''' back into the row: line index (0 means not found), actual field count, field index (-1 means
    ''' failed), then the original value. Each failed check has already been logged by the function
    ''' that failed, so the chain simply stops for that tweak. Only non-special tweaks with a
    ''' non-empty value reach a form control; special ones are left for ProcessSpecialTweaks.
    ''' </summary>
    Private Sub ProcessCurrentTweakData()
        Dim tweaks As DataRowCollection = TweakData.TweakTable.Rows
        Dim curTweak As SingleTweak

        For Each curTweakRow As DataRow In tweaks
            curTweak = New SingleTweak(curTweakRow, TweakData)

            ' A FieldID of zero or below is not a field position but a disabled code from
            ' DisabledReason.
            If curTweak.FieldID > 0 Then
                'get line ID
                Dim moduleTextLines() As String = ModuleData.GetModuleFile(curTweak.ModuleFileName).AllLines
                Dim tweakLineIndexInModuleData As Integer = FindLineIDInModuleData(curTweak, moduleTextLines)
                '# record line index on tweak table
                curTweakRow.Item(TweakData.LineIndexColumn) = tweakLineIndexInModuleData

                ' 0 is the not-found value returned by FindLineIDInModuleData.
                If tweakLineIndexInModuleData > 0 Then
                    'get actual field count
                    Dim actualFieldCount As Integer = GetActualFieldCount(curTweak, moduleTextLines, tweakLineIndexInModuleData)
                    '# record actual field count on tweak table
                    curTweakRow.Item(TweakData.ActualFieldCountColumn) = actualFieldCount

                    If actualFieldCount > 0 Then
                        'get correct field index from field ID
                        Dim actualFieldIndex As Integer = FindFieldIDInLine(curTweak, moduleTextLines, tweakLineIndexInModuleData, actualFieldCount)
                        '# record field index on tweak table
                        curTweakRow.Item(TweakData.FieldIndexColumn) = actualFieldIndex

                        ' -1 means FindFieldIDInLine has already logged why the field could not be
                        ' located.
                        If actualFieldIndex >= 0 Then
                            'get current value
                            Dim tweakValue As String = FindTweakValueInLine(curTweak, moduleTextLines, tweakLineIndexInModuleData, actualFieldIndex)
                            '# record original value on tweak table
                            curTweakRow.Item(TweakData.OriginalValueColumn) = tweakValue

                            'write value to control
                            If tweakValue <> "" And curTweak.IsSpecial = False Then UpdateTweakControl(curTweak, tweakValue)
                        End If
                    End If
                End If
            Else
                ' The detail column gets the readable reason: for example, FieldID -50 maps to the
                ' built-in-to-mod message, while 0 falls to the generic message.
                RecordDisabledTweak(curTweak.TweakName, "Tweak not supported", GetDisabledReason(curTweak.FieldID))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the index of the first line that contains LineID as a substring and none of the
    ''' tweak's ignore IDs. The index is shifted by LinesToSkip so a tweak can sit on a line after
    ''' its marker: a marker found at index 40 with LinesToSkip 2 returns 42. When no line
    ''' qualifies, it logs the tweak as disabled and returns 0, which the caller reads as not found.
    ''' </summary>
    Private Function FindLineIDInModuleData(ByVal curTweak As SingleTweak, ByVal moduleLines() As String) As Integer
        Dim lineIDToFind As String = curTweak.LineID
        Dim numLines As Integer = UBound(moduleLines)
        Dim curLine As String

        Dim lineIDFound As Boolean
        Dim badIDFound As Boolean

        For i = 0 To numLines
            curLine = moduleLines(i)
            lineIDFound = InStr(curLine, lineIDToFind) > 0
            If lineIDFound Then
                badIDFound = BadIDFoundInLine(curLine, curTweak.IgnoreLineIDList)
                If badIDFound = False Then
                    Return i + curTweak.LinesToSkip
                End If
            End If
        Next

        RecordDisabledTweak(curTweak.TweakName, "Line ID not found in module", curTweak.LineID)
        Return 0
    End Function

    ''' <summary>
    ''' Counts non-empty tokens after splitting on single spaces, so runs of spaces do not create
    ''' extra fields: "a  b c" splits into a, empty, b, c and counts 3.
    ''' </summary>
    Private Function GetActualFieldCount(ByVal curTweak As SingleTweak, ByVal moduleLines() As String, ByVal tweakLineIndex As Integer) As Integer
        Dim tweakLine As String = moduleLines(tweakLineIndex)
        Dim lineFields() As String = Split(tweakLine, " ")
        Dim fieldCount As Integer = 0

        For i = 0 To UBound(lineFields)
            If lineFields(i) <> "" Then
                fieldCount += 1
            End If
        Next

        Return fieldCount
    End Function

    ''' <summary>
    ''' Checks the line's shape before locating the field. The line must have at least FieldID
    ''' tokens and exactly ExpectedFieldCount tokens, which rejects a LineID match on a line of a
    ''' different layout. It returns the raw index into the space-split array, not the field number,
    ''' so FindTweakValueInLine can index the same split directly. Example: "  a b  c" splits to
    ''' ["", "", a, b, "", c], and FieldID 3 returns 5.
    ''' </summary>
    Private Function FindFieldIDInLine(ByVal curTweak As SingleTweak, ByVal moduleLines() As String, _
                                       ByVal tweakLineIndex As Integer, ByVal actualFieldCount As Integer) As Integer
        '   1) verify that field count >= fieldid
        If actualFieldCount >= curTweak.FieldID Then
            '   2) verify that field count = expected field count
            If actualFieldCount = curTweak.ExpectedFieldCount Then
                '   3) find field id
                Dim tweakLine As String = moduleLines(tweakLineIndex)
                Dim lineFields() As String = Split(tweakLine, " ")
                Dim fieldCounter As Integer = 0

                For i = 0 To UBound(lineFields)
                    If lineFields(i) <> "" Then
                        fieldCounter += 1
                        If fieldCounter = curTweak.FieldID Then
                            Return i
                        End If
                    End If
                Next

                RecordDisabledTweak(curTweak.TweakName, "Field ID not found in line", curTweak.FieldID)
                Return -1
            Else
                RecordDisabledTweak(curTweak.TweakName, "Actual field count <> expected", "Expected: " & curTweak.ExpectedFieldCount & ", Actual: " & actualFieldCount)
                Return -1
            End If
        Else
            RecordDisabledTweak(curTweak.TweakName, "Field ID > field count", "Field: " & curTweak.FieldID & ", Available: " & actualFieldCount)
            Return -1
        End If
    End Function

    ''' <summary>
    ''' Same token walk as FindFieldIDInLine but with no count checks or logging; returns -1 when
    ''' the line has fewer than fieldIDToFind tokens.
    ''' </summary>
    Public Function FindFieldIDInLineSpecial(ByVal line As String, ByVal fieldIDToFind As Integer) As Integer
        Dim lineFields() As String = Split(line, " ")
        Dim fieldCounter As Integer = 0

        For i = 0 To UBound(lineFields)
            If lineFields(i) <> "" Then
                fieldCounter += 1
                If fieldCounter = fieldIDToFind Then
                    Return i
                End If
            End If
        Next

        Return -1
    End Function

    ''' <summary>
    ''' tweakFieldIndex is the raw split index from FindFieldIDInLine, so the line must be split
    ''' exactly the same way (single spaces, empty tokens kept) for the index to land on the right
    ''' token.
    ''' </summary>
    Private Function FindTweakValueInLine(ByVal curTweak As SingleTweak, ByVal moduleLines() As String, _
                                          ByVal tweakLineIndex As Integer, ByVal tweakFieldIndex As String) As String
        Dim tweakLine As String = moduleLines(tweakLineIndex)
        Dim lineFields() As String = Split(tweakLine, " ")

        Return lineFields(CInt(tweakFieldIndex))
    End Function

    ''' <summary>
    ''' Finds the tweak's panel among the main form's top-level user controls by PanelName. It then
    ''' finds the control by ControlName, either directly in the panel or one level down inside a
    ''' GroupBox. The value is applied according to the control type: a row in a grid's bound
    ''' DataTable, a NumericUpDown value, or a CheckBox state. Each failure path logs a disabled
    ''' tweak instead of throwing.
    ''' </summary>
    Public Sub UpdateTweakControl(ByVal curTweak As SingleTweak, ByVal tweakValue As String)
        'grab proper control from mainmenu.controls
        Dim curPanel As UserControl = Nothing

        For Each ctrl In frmMain.Controls
            If TypeOf ctrl Is UserControl Then
                If ctrl.name = curTweak.PanelName Then
                    curPanel = ctrl
                    Exit For
                End If
            End If
        Next

        'find then save the proper item in the panel's control list
        Dim tweakControl = Nothing

        If curPanel IsNot Nothing Then
            For Each ctrl In curPanel.Controls
                If TypeOf ctrl Is GroupBox Then
                    For Each SubCtrl In ctrl.controls
                        If SubCtrl.name = curTweak.ControlName Then
                            tweakControl = SubCtrl
                            Exit For
                        End If
                    Next
                Else
                    If ctrl.name = curTweak.ControlName Then
                        tweakControl = ctrl
                        Exit For
                    End If
                End If
            Next
        Else
            RecordDisabledTweak(curTweak.TweakName, "Panel not found", curTweak.PanelName)
            Exit Sub
        End If

        'modify the control & datatable
        If tweakControl IsNot Nothing Then
            ' Grid tweaks share one table row per RowName, matched in column 1. Column 0 collects
            ' the names of every tweak that writes to that row: tweaks A then B on the same row
            ' leave "A,B". The value goes into the tweak's current column and into a parallel
            ' "(original)" column.
            If TypeOf tweakControl Is DataGridView Then
                'record tweak value into datatable
                Dim controlTable As DataTable = tweakControl.datasource
                Dim tableRowIndex As Integer = GetRowIndexForRowName(controlTable, curTweak)
                Dim rowAlreadyExists = tableRowIndex >= 0

                If rowAlreadyExists = False Then
                    controlTable.Rows.Add(curTweak.TweakName, curTweak.RowName)
                    tableRowIndex = controlTable.Rows.Count - 1
                Else
                    controlTable.Rows(tableRowIndex).Item(0) = controlTable.Rows(tableRowIndex).Item(0) & "," & curTweak.TweakName
                End If

                ' A missing column, or a value the column type rejects, throws here and is logged
                ' instead.
                Try
                    controlTable.Rows(tableRowIndex).Item(curTweak.ColumnNameCurrent) = tweakValue

                    'record value into original col
                    Dim originalColName As String = curTweak.ColumnNameCurrent & " (original)"
                    controlTable.Rows(tableRowIndex).Item(originalColName) = tweakValue

                    'record value into controlvalue column (for testing)
                    RecordControlValueOnTable(curTweak, controlTable.Rows(tableRowIndex).Item(curTweak.ColumnNameCurrent))
                Catch ex As Exception
                    RecordDisabledTweak(curTweak.TweakName, "Invalid value for control", tweakValue)
                End Try

            ElseIf TypeOf tweakControl Is NumericUpDown Then
                'save values in numctrls
                With tweakControl
                    ' Enabled before the assignment so a valid value leaves the control usable;
                    ' the catch turns it back off.
                    .Enabled = True

                    Try
                        ' The late-bound assignment converts the string to the control's numeric
                        ' value; a non-numeric string, or a number outside Minimum/Maximum, throws
                        ' and lands in the catch.
                        .value = tweakValue
                        RecordControlValueOnTable(curTweak, tweakControl.value)
                    Catch ex As Exception
                        .enabled = False
                        RecordDisabledTweak(curTweak.TweakName, "Invalid value for control", tweakValue)
                    End Try
                End With
            ElseIf TypeOf tweakControl Is CheckBox Then
                ' Only the exact strings True and False are accepted; anything else leaves the
                ' checkbox untouched and is logged.
                If tweakValue = "True" Then
                    tweakControl.Enabled = True
                    tweakControl.checked = True
                    RecordControlValueOnTable(curTweak, "Checked")
                ElseIf tweakValue = "False" Then
                    tweakControl.Enabled = True
                    tweakControl.checked = False
                    RecordControlValueOnTable(curTweak, "Unchecked")
                Else
                    RecordDisabledTweak(curTweak.TweakName, "Invalid value for checkbox", curTweak.ControlName & ", " & tweakValue)
                End If
            Else
                RecordDisabledTweak(curTweak.TweakName, "Unrecognized control type", curTweak.ControlName)
            End If
        Else
            RecordDisabledTweak(curTweak.TweakName, "Control not found", curTweak.ControlName)
        End If
    End Sub

    ''' <summary>
    ''' Stores the value as the control actually holds it, next to the raw text value, in the
    ''' tweak-table row found by primary key (the tweak name); nothing is written if no row has that
    ''' name.
    ''' </summary>
    Public Sub RecordControlValueOnTable(ByVal curTweak As SingleTweak, ByVal tweakValue As String)
        '  record into TweakData
        Dim tweakTweakTableRow As DataRow = TweakData.TweakTable.Rows.Find(curTweak.TweakName)
        If tweakTweakTableRow IsNot Nothing Then
            tweakTweakTableRow.Item(TweakData.OriginalValueControlColumn) = tweakValue
        End If
    End Sub

    ''' <summary>
    ''' Linear search of column 1 for the tweak's RowName; returns -1 when it is absent, so
    ''' UpdateTweakControl adds a new row.
    ''' </summary>
    Private Function GetRowIndexForRowName(ByRef table As DataTable, ByVal curTweak As SingleTweak) As Integer
        Dim firstColumnIndex As Integer = 1
        For i = 0 To table.Rows.Count - 1
            If table.Rows(i).Item(firstColumnIndex) = curTweak.RowName Then
                Return i
            End If
        Next

        Return -1
    End Function

    ''' <summary>
    ''' Looks up a label on a named panel, searching the panel's top level only (no GroupBox
    ''' descent, last match wins). Any {d} placeholder is replaced with the default value: "Max {d}"
    ''' with default 5 becomes "Max (default: 5)".
    ''' </summary>
    Private Sub UpdateTweakLabel(ByVal panelName As String, ByVal labelName As String, ByVal labelText As String, ByVal defaultValue As String)
        'grab proper label from mainmenu.controls
        Dim curPanel As UserControl = Nothing

        For Each ctrl In frmMain.Controls
            If TypeOf ctrl Is UserControl Then
                If ctrl.name = panelName Then
                    curPanel = ctrl
                    Exit For
                End If
            End If
        Next

        Dim curLabel As Label = Nothing

        If curPanel IsNot Nothing Then
            For Each ctrl In curPanel.Controls
                If ctrl.name = labelName Then
                    curLabel = ctrl
                End If
            Next
        End If

        If curLabel IsNot Nothing Then
            labelText = Replace(labelText, "{d}", "(default: " & defaultValue & ")")
            curLabel.Text = labelText
        End If
    End Sub

    ''' <summary>
    ''' Must run before anything calls RecordDisabledTweak, because rows are added by position into
    ''' these three columns.
    ''' </summary>
    Private Sub SetupDisabledTweakTable()
        DisabledTweakTable = New DataTable
        DisabledTweakTable.Columns.Add("Tweak ID", GetType(String))
        DisabledTweakTable.Columns.Add("Disabled Reason", GetType(String))
        DisabledTweakTable.Columns.Add("Detail", GetType(String))
    End Sub

    ''' <summary>
    ''' The arguments map in order to Tweak ID, Disabled Reason and Detail; numeric details are
    ''' converted to strings on the way in.
    ''' </summary>
    Public Sub RecordDisabledTweak(ByVal tweakID As String, ByVal disabledReason As String, ByVal reasonDetail As String)
        DisabledTweakTable.Rows.Add(tweakID, disabledReason, reasonDetail)
    End Sub

#End Region

#Region "process special tweaks"

    ''' <summary>
    ''' Returns the token text rather than its index, skipping empty tokens like the other field
    ''' helpers. Returns an empty string when the line has fewer than fieldID fields, for example
    ''' fieldID 4 on "a b c".
    ''' </summary>
    Public Function FindTweakValueInLineSpecial(ByVal fieldID As Integer, ByVal line As String) As String
        Dim lineFields() As String = Split(line, " ")
        Dim fieldCounter As Integer = 0

        For i = 0 To UBound(lineFields)
            If lineFields(i) <> "" Then
                fieldCounter += 1
                If fieldCounter = fieldID Then
                    Return lineFields(i)
                End If
            End If
        Next

        Return ""
    End Function

    ''' <summary>
    ''' Public twin of GetActualFieldCount that takes the line directly.
    ''' </summary>
    Public Function GetActualFieldCountSpecial(ByVal line As String) As Integer
        Dim lineFields() As String = Split(line, " ")
        Dim fieldCount As Integer = 0

        For i = 0 To UBound(lineFields)
            If lineFields(i) <> "" Then
                fieldCount += 1
            End If
        Next

        Return fieldCount
    End Function

    ''' <summary>
    ''' Gives each special table handler either the whole ModuleData or the lines of one file,
    ''' fetched by the keys set in SetTextFileObjects.
    ''' </summary>
    Private Sub SpecialTablesHandler()
        'SKILLS TABLE
        Dim SkillTweaks As New SkillTweaks
        SkillTweaks.MasterSkills(ModuleData)

        'FACTION COLORS
        Dim FactionColorTweaks As New FactionColorTweaks
        FactionColorTweaks.MasterFactionColors(ModuleData.GetModuleFile("Factions").AllLines)

        'ITEMS
        Dim ItemTweaks As New ItemTweaks
        ItemTweaks.MasterItems(ModuleData.GetModuleFile("Item_Kinds").AllLines)

        'PARTY TEMPLATES
        Dim PartyTemplateTweaks As New PartyTemplateTweaks
        PartyTemplateTweaks.MasterPartyTemplates(ModuleData.GetModuleFile("Party_Templates").AllLines)
    End Sub

#End Region

#Region "process special tweaks"

    ''' <summary>
    ''' Runs after ProcessCurrentTweakData, so each handler receives TweakData with line index,
    ''' field and original values already recorded.
    ''' </summary>
    Private Sub ProcessSpecialTweaks()
        'Special tweaks = any tweaks that require special processing when loading the module.
        'Samples of special tweaks include:
        '  - master/slave tweaks: the slave tweak is disabled to be controlled by the master tweak
        '  - calculation tweaks: values read from module files are passed through a series of calculations in order to get the value that needs to be displayed/saved
        '  - map size
        '  - checkbox tweaks

        'MASTER/SLAVE RELATIONSHIPS
        Dim MasterSlaveTweaks As New MasterSlaveTweaks
        MasterSlaveTweaks.MasterMasterSlaveTweaks(TweakData)

        'CHECKBOXES
        Dim CheckboxTweaks As New CheckboxTweaks
        CheckboxTweaks.MasterCheckboxTweaks(TweakData, ModuleData)

        'MAP SIZE
        Dim MapSizeTweaks As New MapSizeTweaks
        MapSizeTweaks.MasterMapSizeTweaks(TweakData, TweakDataSpecial)

        'CALCULATIONS
        Dim CalculationTweaks As New CalculationTweaks
        CalculationTweaks.MasterCalculationTweaks(TweakDataSpecial)
    End Sub

#End Region

#End Region

#Region "global database functions - things called from other classes"

    ''' <summary>
    ''' Checks a comma-separated exclusion list against a candidate line; a first entry of filler,
    ''' or an empty list, turns the check off. With exclusions "foo,bar", any line containing either
    ''' substring is rejected, and FindLineIDInModuleData moves on to the next line that contains
    ''' the LineID.
    ''' </summary>
    Private Function BadIDFoundInLine(ByVal line As String, ByVal badIDLine As String) As Boolean
        Dim colIDs() As String = Split(badIDLine, ",")

        ' Splitting an empty string yields a single empty element, which is why the empty test
        ' looks at colIDs(0).
        If colIDs(0) = "filler" Or colIDs(0) = "" Then
            Return False
        Else
            Dim curID As String
            For i = 0 To UBound(colIDs)
                curID = colIDs(i)
                If InStr(line, curID) > 0 Then
                    Return True
                End If
            Next
            Return False
        End If
    End Function

    ''' <summary>
    ''' Codes outside the enum, including 0, fall back to the same generic message as NotSupported.
    ''' </summary>
    Private Function GetDisabledReason(ByVal disabledCode As Integer) As String
        Select Case disabledCode
            Case DisabledReason.NotSupported
                Return "Tweak not available in selected tweak profile"
            Case DisabledReason.MBOnly
                Return "Original Mount & Blade only"
            Case DisabledReason.WFSOnly
                Return "With Fire & Sword only"
            Case DisabledReason.WarbandOnly
                Return "Warband only"
            Case DisabledReason.AlreadyInMod
                Return "Tweak built in to mod"
            Case Else
                Return "Tweak not available in selected tweak profile"
        End Select
    End Function

    ''' <summary>
    ''' Wraps the tweak-table row with that primary key in a new SingleTweak, or returns Nothing if
    ''' no row has that name; it needs a completed load to have set TweakData.
    ''' </summary>
    Public Function FindTweakByName(ByVal tweakName As String) As SingleTweak
        Dim curRow As DataRow = TweakData.TweakTable.Rows.Find(tweakName)

        If curRow IsNot Nothing Then
            Dim returnTweak As New SingleTweak(curRow, TweakData)
            Return returnTweak
        Else
            Return Nothing
        End If
    End Function

#Region "save changes"

    ''' <summary>
    ''' Passes one TweakWriter through a fixed sequence of stages, each returning the writer for the
    ''' next: standard tweaks, standard grids, items, skills, faction colors, party templates,
    ''' master/slave, map size, calculations, then checkboxes. The files are written by the single
    ''' WriteChangesToFiles call after every stage has run.
    ''' </summary>
    Public Sub MasterSaveChanges()
        LoadingProgress.UpdateProgress("Saving tweaks...")

        'create blank writer object
        Dim writer As New TweakWriter(TweakData, TweakDataSpecial, ModuleData)

        writer = MasterSaveChangesStandard(writer)  'get changes from standard tweaks
        writer = MasterSaveChangesGrid(writer)      'get changes from grid
        Dim ammoWriter As New AmmoTweaksWriter                          'items
        writer = ammoWriter.MasterItems(ModuleData, writer)
        Dim skillWriter As New SkillTweaksWriter                        'skills
        writer = skillWriter.MasterSkills(ModuleData, writer)
        Dim factionColorsWriter As New FactionColorTweaksWriter         'factions
        writer = factionColorsWriter.MasterFactionColors(ModuleData, writer)
        Dim partyTemplatesWriter As New PartyTemplateTweaksWriter       'parties
        writer = partyTemplatesWriter.MasterPartyTemplates(ModuleData, writer)
        Dim masterSlaveWriter As New MasterSlaveTweaksWriter(writer)    'Master/Slave
        writer = masterSlaveWriter.ProcessMasterTweaks()
        Dim mapSizeWriter As New MapSizeTweaksWriter                    'Map size
        writer = mapSizeWriter.MasterMapSizeTweaks(writer, TweakData, TweakDataSpecial, ModuleData)
        Dim calculationWriter As New CalculationTweaksWriter            'calculations
        writer = calculationWriter.MasterCalculationTweaks(TweakDataSpecial, writer)
        Dim checkboxWriter As New CheckboxTweaksWriter(writer, TweakDataSpecial, ModuleData)     'checkboxes
        writer = checkboxWriter.MasterCheckboxTweaksWriter()

        'write all tweaks to files
        writer.WriteChangesToFiles()
    End Sub

    ''' <summary>
    ''' Only non-special tweaks are handled here, and a tweak goes to the writer only when the
    ''' writer reports a non-empty new value that differs from the originally loaded value.
    ''' </summary>
    Private Function MasterSaveChangesStandard(ByVal writer As TweakWriter) As TweakWriter
        'for each standard tweak, effect the changes in teh writer then move on to the next

        'write changes to textfileholder
        Dim curTweakData As SingleTweak
        Dim newVal As String
        For Each tweakRowObject In TweakData.TweakTable.Rows
            curTweakData = New SingleTweak(tweakRowObject, TweakData)

            If curTweakData.IsSpecial = False Then
                newVal = writer.GetNewValue(curTweakData)
                If newVal <> "" Then
                    If newVal <> curTweakData.OriginalValue Then
                        writer.AddValueToModuleText(curTweakData, newVal)
                    End If
                End If
            End If
        Next

        Return writer
    End Function

    ''' <summary>
    ''' Only grids in StandardGridsList are passed to SaveChangesGrid; the grids in SpecialGridsList
    ''' are not.
    ''' </summary>
    Private Function MasterSaveChangesGrid(ByVal writer As TweakWriter) As TweakWriter
        For Each curGrid In StandardGridsList
            writer.SaveChangesGrid(curGrid)
        Next

        Return writer
    End Function

#End Region

#Region "file export"

    ''' <summary>
    ''' Uses the current TweakData, so the export reflects the most recent load.
    ''' </summary>
    Public Sub ExportTweaks()
        Dim tweakExporter As New TweakExporter
        tweakExporter.MasterTweakExporter(TweakData)
    End Sub

#End Region

#Region "error messages"

    ''' <summary>
    ''' Shows a modal dialog with the caller's message plus the exception's message and stack trace;
    ''' Select(0, 0) puts the caret at the start of the detail box with no text selected.
    ''' </summary>
    Public Sub ShowErrorMessage(ByVal errorMessage As String, ByVal ex As Exception)
        Dim exMessage As String = "Error message:"
        exMessage &= vbNewLine
        exMessage &= ex.Message
        exMessage &= vbNewLine & vbNewLine
        exMessage &= "Exception detail:"
        exMessage &= vbNewLine
        exMessage &= ex.StackTrace

        With ErrorDisplay
            .txtErrorMessage.Text = errorMessage
            .txtErrorDetail.Text = exMessage
            .txtErrorDetail.Select(0, 0)
            .ShowDialog()
        End With
    End Sub

#End Region

#End Region

#Region "things to do at the end"

    ''' <summary>
    ''' Grids whose edits MasterSaveChangesGrid saves; they are also sorted and scrolled in
    ''' DoFinalGridFormattingHandler.
    ''' </summary>
    Private Sub CreateStandardGridsList()
        StandardGridsList.Add(frmMain.panEnterpriseDetail.gridEnterpriseDetails)
        StandardGridsList.Add(frmMain.panHonorOther.gridHonor)
        StandardGridsList.Add(frmMain.panImprovementsBuildingsWFS.gridImprovementsBuildingsWFS)
        StandardGridsList.Add(frmMain.panMerchants.gridMerchants)
        StandardGridsList.Add(frmMain.panReinforcements.gridReinforcements)
        StandardGridsList.Add(frmMain.panRightToRule.gridRightToRule)
        StandardGridsList.Add(frmMain.panBanditMaxParties.gridBanditMaxParties)
        StandardGridsList.Add(frmMain.panResting.gridResting)
        StandardGridsList.Add(frmMain.panQuestsLady.gridQuestsLady)
        StandardGridsList.Add(frmMain.panQuestsLord.gridQuestsLord)
        StandardGridsList.Add(frmMain.panQuestsMayor.gridQuestsGuildMaster)
        StandardGridsList.Add(frmMain.panQuestsVillage.gridQuestsVillage)
        StandardGridsList.Add(frmMain.panReputationLady.gridRelationLady)
        StandardGridsList.Add(frmMain.panReputationLord1.gridRelationLord)
        StandardGridsList.Add(frmMain.panReputationTown.gridRelationTown)
        StandardGridsList.Add(frmMain.panReputationVillage.gridRelationVillage)
    End Sub

    ''' <summary>
    ''' Grids that are sorted and scrolled at the end of loading but are not passed to
    ''' MasterSaveChangesGrid.
    ''' </summary>
    Private Sub CreateSpecialGridsList()
        SpecialGridsList.Add(frmMain.panItemTest.gridAmmo)
        SpecialGridsList.Add(frmMain.panReloadTest.gridReload)
        SpecialGridsList.Add(frmMain.panFactionColors.gridFactionColors)
        SpecialGridsList.Add(frmMain.panPartySizeBandits.gridPartyTemplates)
        SpecialGridsList.Add(frmMain.panSkills.gridSkills)
    End Sub

    Private Sub CreateNonTweakControlsList()
        NonTweakControlsList.Add(frmMain.panSieges.numEngiSkill)
        NonTweakControlsList.Add(frmMain.panFiefIncome.numProsperity)
        NonTweakControlsList.Add(frmMain.panTroopWages.numTroopLevel)
        NonTweakControlsList.Add(frmMain.panTroopWages.numLeadershipSkill)
        NonTweakControlsList.Add(frmMain.panVillageImprovements.numEngiSkillLevel)
        NonTweakControlsList.Add(frmMain.panTroopRecruitment.numSetVillageRelation)
    End Sub

    ''' <summary>
    ''' Gives other modules the ModuleFileHolder from the latest load; each MasterDatabase run
    ''' replaces it with a new instance.
    ''' </summary>
    Public Function GetModuleData() As ModuleFileHolder
        Return ModuleData
    End Function

    Private Sub EnableNonTweakControls()
        For Each curControl In NonTweakControlsList
            curControl.Enabled = True
        Next
    End Sub

    ''' <summary>
    ''' Runs once all data is loaded. It sets the buttons that depend on the mod type, sorts and
    ''' scrolls every listed grid, then runs each panel's DoInitialSetup against its grid.
    ''' </summary>
    Private Sub DoFinalGridFormattingHandler()
        frmMain.panBattlesContinue.ConfigureEnableButton(frmMain.modType)
        frmMain.panChooseQuestFromMenu.ConfigureEnableButton(frmMain.modType)

        'standard grids
        For Each curGrid In StandardGridsList
            DoFinalGridFormatting(curGrid)
        Next

        'special grids
        For Each curGrid In SpecialGridsList
            DoFinalGridFormatting(curGrid)
        Next

        frmMain.panEnterpriseDetail.gridControls.DoInitialSetup(frmMain.panEnterpriseDetail.gridEnterpriseDetails)
        frmMain.panHonorOther.gridControls.DoInitialSetup(frmMain.panHonorOther.gridHonor)
        frmMain.panImprovementsBuildingsWFS.gridControls.DoInitialSetup(frmMain.panImprovementsBuildingsWFS.gridImprovementsBuildingsWFS)
        frmMain.panMerchants.gridControls.DoInitialSetup(frmMain.panMerchants.gridMerchants)
        frmMain.panReinforcements.gridControls.DoInitialSetup(frmMain.panReinforcements.gridReinforcements)
        frmMain.panRightToRule.gridControls.DoInitialSetup(frmMain.panRightToRule.gridRightToRule)
        frmMain.panBanditMaxParties.gridControls.DoInitialSetup(frmMain.panBanditMaxParties.gridBanditMaxParties)
        frmMain.panResting.gridControls.DoInitialSetup(frmMain.panResting.gridResting)
        frmMain.panQuestsLady.gridControls.DoInitialSetup(frmMain.panQuestsLady.gridQuestsLady)
        frmMain.panQuestsLord.gridControls.DoInitialSetup(frmMain.panQuestsLord.gridQuestsLord)
        frmMain.panQuestsMayor.gridControls.DoInitialSetup(frmMain.panQuestsMayor.gridQuestsGuildMaster)
        frmMain.panQuestsVillage.gridControls.DoInitialSetup(frmMain.panQuestsVillage.gridQuestsVillage)
        frmMain.panReputationLady.gridControls.DoInitialSetup(frmMain.panReputationLady.gridRelationLady)
        frmMain.panReputationLord1.gridControls.DoInitialSetup(frmMain.panReputationLord1.gridRelationLord)
        frmMain.panReputationTown.gridControls.DoInitialSetup(frmMain.panReputationTown.gridRelationTown)
        frmMain.panReputationVillage.gridControls.DoInitialSetup(frmMain.panReputationVillage.gridRelationVillage)
        frmMain.panItemTest.gridControls.DoInitialSetup(frmMain.panItemTest.gridAmmo)
        frmMain.panReloadTest.gridControls.DoInitialSetup(frmMain.panReloadTest.gridReload)
        frmMain.panPartySizeBandits.gridControls.DoInitialSetup(frmMain.panPartySizeBandits.gridPartyTemplates)
        frmMain.panSkills.gridControls.DoInitialSetup(frmMain.panSkills.gridSkills)
    End Sub

    ''' <summary>
    ''' Grids with one row or none are left as they are. Otherwise the sort column is the leftmost
    ''' visible column by DisplayIndex, which can differ from column 0 when columns are hidden or
    ''' reordered. After sorting, the selection is cleared and the view is scrolled to the first row
    ''' and that column.
    ''' </summary>
    Private Sub DoFinalGridFormatting(ByVal curGrid As DataGridView)
        If curGrid.Rows.Count > 1 Then
            Dim firstCol As Integer = curGrid.Columns.Cast(Of DataGridViewColumn).Where(Function(col) col.Visible).OrderBy(Function(col) col.DisplayIndex).First().Index
            Dim firstColObject As DataGridViewColumn = curGrid.Columns.Item(firstCol)
            curGrid.Sort(firstColObject, ComponentModel.ListSortDirection.Ascending)

            curGrid.ClearSelection()
            curGrid.FirstDisplayedScrollingRowIndex = 0
            curGrid.FirstDisplayedScrollingColumnIndex = firstCol
        End If
    End Sub

#End Region

End Module
End Namespace
