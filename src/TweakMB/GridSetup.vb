' Builds the empty, typed tables behind the editing grids on the main form, binds each one with a
' shared look, and checks numbers typed into those grids. MasterGridSetup runs the per-grid
' routines in a fixed list. Each routine builds its columns through AddNewColumn, adds them to a
' new DataTable, and passes that table to FinishGridSetup for binding and common settings. It then
' adjusts which columns are visible and paints the writable columns yellow. Within this module,
' columns are found by exact name, such as "Tweak ID", "Line Index" and any header containing "
' (original)", so renaming one means changing every lookup. DoGridValidation stands apart and
' checks cell edits on grids already bound this way.
Namespace TweakMB
''' <summary>
''' Being a Module, its members are shared and it keeps no fields; the only state it changes is the
''' grids reached through frmMain.
''' </summary>
Module GridSetup


    ''' <summary>
    ''' Each call gives one grid a brand-new empty table as its DataSource, so running this again
    ''' drops whatever rows those grids showed. No two calls touch the same grid, so their order
    ''' does not change the result.
    ''' </summary>
    Public Sub MasterGridSetup()

        EnterpriseDetails()
        RelationLord()
        RelationLady()
        RelationTown()
        RelationVillage()
        QuestsVillage()
        QuestsGuildMaster()
        QuestsLady()
        QuestsLord()
        Merchants()
        Reinforcements()
        RightToRule()
        Skills()
        FactionColors()
        Honor()
        Ammo()
        Reloadables()
        ImprovementsWFS()
        PartyTemplates()
        BanditMaxParties()
        Resting()

    End Sub

    ''' <summary>
    ''' Returns a column not yet attached to any table; a DataColumn can belong to only one table,
    ''' so each one built here is added exactly once. The ReadOnly flag set here carries through
    ''' data binding to the generated grid column, and the yellow-painting loops test that grid
    ''' flag.
    ''' </summary>
    Private Function AddNewColumn(ByVal colName As String, ByVal datType As Type, ByVal isReadOnly As Boolean) As DataColumn

        Dim tmpColumn As New DataColumn

        tmpColumn.ColumnName = colName
        tmpColumn.DataType = datType
        tmpColumn.ReadOnly = isReadOnly

        Return tmpColumn

    End Function

    ''' <summary>
    ''' Must run before any routine-specific visibility change, because it hides columns by rule and
    ''' a routine may then show some of them again.
    ''' </summary>
    Private Sub FinishGridSetup(ByRef gridToUpdate As DataGridView, ByVal tableToAdd As DataTable)

        With gridToUpdate

            ' With the grid's default column generation, binding creates one grid column per table
            ' column, named after it, which is what makes the by-name lookups below and in the
            ' callers work.
            .DataSource = tableToAdd
            .RowHeadersVisible = False
            ' Single-cell selection with no multi-select means the user edits and validates one
            ' cell at a time.
            .SelectionMode = DataGridViewSelectionMode.CellSelect
            .MultiSelect = False
            .AllowUserToAddRows = False
            .AllowUserToResizeRows = False
            ' Editing starts as soon as a cell gets focus, so the user can type without first
            ' pressing a key to enter edit mode.
            .EditMode = DataGridViewEditMode.EditOnEnter
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells

            ' Each routine in this module defines a "Tweak ID" column; a table without one would
            ' leave this lookup with nothing and the line would fail.
            .Columns("Tweak ID").Visible = False

            For Each column As DataGridViewColumn In gridToUpdate.Columns

                ' Programmatic mode stops a header click from reordering rows; rows are sorted
                ' only when code calls Sort, as PartyTemplates does.
                column.SortMode = DataGridViewColumnSortMode.Programmatic

                ' InStr is 1-based and gives 0 when the text is absent. For example, "Cost
                ' (original)" finds the text at position 5 and is hidden, while "Cost (default)"
                ' stays visible. For generated columns the header text is the column name.
                If InStr(column.HeaderText, " (original)") > 0 Then

                    column.Visible = False

                End If

            Next

        End With

    End Sub

    ''' <summary>
    ''' Each tweakable value gets three columns: a writable one the user edits, a read-only
    ''' "(default)" copy shown beside it, and a writable "(original)" copy that FinishGridSetup
    ''' hides. Only the first kind ends up both visible and yellow.
    ''' </summary>
    Private Sub EnterpriseDetails()

        Dim colList As New List(Of DataColumn)

        ' "Tweak ID" is writable here, so the loop below paints it too, though FinishGridSetup has
        ' hidden it.
        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Enterprise Type", GetType(String), True))
        colList.Add(AddNewColumn("Initial Cost", GetType(Integer), False))
        colList.Add(AddNewColumn("Overhead Cost", GetType(Integer), False))
        colList.Add(AddNewColumn("# of Inputs", GetType(Integer), False))
        colList.Add(AddNewColumn("# of Outputs", GetType(Integer), False))

        ' All editable columns come first and all defaults after, so the grid shows the four
        ' editable values followed by their four defaults.
        colList.Add(AddNewColumn("Initial Cost (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Overhead Cost (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("# of Inputs (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("# of Outputs (default)", GetType(Integer), True))

        colList.Add(AddNewColumn("Initial Cost (original)", GetType(Integer), False))
        colList.Add(AddNewColumn("Overhead Cost (original)", GetType(Integer), False))
        colList.Add(AddNewColumn("# of Inputs (original)", GetType(Integer), False))
        colList.Add(AddNewColumn("# of Outputs (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        ' The table goes to the grid before any styling, because the grid columns the loop below
        ' paints exist only after binding.
        FinishGridSetup(frmMain.panEnterpriseDetail.gridEnterpriseDetails, newTable)

        With frmMain.panEnterpriseDetail.gridEnterpriseDetails
            For Each column As DataGridViewColumn In .Columns
                ' This tests the grid column's ReadOnly, which came from the DataColumn flag, so
                ' it paints exactly the columns created with False, hidden ones included.
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Holds a single signed relation change per action, with the same editable, default and
    ''' original triple. RelationLady, RelationTown and RelationVillage build the identical column
    ''' set and differ only in the grid they bind, so a column change belongs in all four.
    ''' </summary>
    Private Sub RelationLord()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Action", GetType(String), True))
        colList.Add(AddNewColumn("Relation gain/loss", GetType(Integer), False))
        colList.Add(AddNewColumn("Relation gain/loss (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Relation gain/loss (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panReputationLord1.gridRelationLord, newTable)

        With frmMain.panReputationLord1.gridRelationLord
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Same columns as RelationLord, bound to the lady grid.
    ''' </summary>
    Private Sub RelationLady()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Action", GetType(String), True))
        colList.Add(AddNewColumn("Relation gain/loss", GetType(Integer), False))
        colList.Add(AddNewColumn("Relation gain/loss (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Relation gain/loss (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panReputationLady.gridRelationLady, newTable)

        With frmMain.panReputationLady.gridRelationLady
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Same columns as RelationLord, bound to the town grid.
    ''' </summary>
    Private Sub RelationTown()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Action", GetType(String), True))
        colList.Add(AddNewColumn("Relation gain/loss", GetType(Integer), False))
        colList.Add(AddNewColumn("Relation gain/loss (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Relation gain/loss (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panReputationTown.gridRelationTown, newTable)

        With frmMain.panReputationTown.gridRelationTown
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Same columns as RelationLord, bound to the village grid.
    ''' </summary>
    Private Sub RelationVillage()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Action", GetType(String), True))
        colList.Add(AddNewColumn("Relation gain/loss", GetType(Integer), False))
        colList.Add(AddNewColumn("Relation gain/loss (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Relation gain/loss (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panReputationVillage.gridRelationVillage, newTable)

        With frmMain.panReputationVillage.gridRelationVillage
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Holds one day count per quest. QuestsLady, QuestsGuildMaster and QuestsLord build the
    ''' identical column set and differ only in the target grid.
    ''' </summary>
    Private Sub QuestsVillage()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Quest", GetType(String), True))
        colList.Add(AddNewColumn("# of days", GetType(Integer), False))
        colList.Add(AddNewColumn("# of days (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("# of days (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panQuestsVillage.gridQuestsVillage, newTable)

        With frmMain.panQuestsVillage.gridQuestsVillage
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With


    End Sub

    ''' <summary>
    ''' Same quest-day columns as QuestsVillage, bound to the lady quest grid.
    ''' </summary>
    Private Sub QuestsLady()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Quest", GetType(String), True))
        colList.Add(AddNewColumn("# of days", GetType(Integer), False))
        colList.Add(AddNewColumn("# of days (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("# of days (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panQuestsLady.gridQuestsLady, newTable)

        With frmMain.panQuestsLady.gridQuestsLady
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With


    End Sub

    ''' <summary>
    ''' Same quest-day columns as QuestsVillage.
    ''' </summary>
    Private Sub QuestsGuildMaster()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Quest", GetType(String), True))
        colList.Add(AddNewColumn("# of days", GetType(Integer), False))
        colList.Add(AddNewColumn("# of days (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("# of days (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        ' The guild master table is bound to gridQuestsGuildMaster, which sits on panQuestsMayor.
        FinishGridSetup(frmMain.panQuestsMayor.gridQuestsGuildMaster, newTable)

        With frmMain.panQuestsMayor.gridQuestsGuildMaster
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Same quest-day columns as QuestsVillage, bound to the lord quest grid.
    ''' </summary>
    Private Sub QuestsLord()
        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Quest", GetType(String), True))
        colList.Add(AddNewColumn("# of days", GetType(Integer), False))
        colList.Add(AddNewColumn("# of days (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("# of days (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panQuestsLord.gridQuestsLord, newTable)

        With frmMain.panQuestsLord.gridQuestsLord
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Holds three editable numbers per merchant type, each with its own default and hidden
    ''' original, giving ten numeric columns besides the ID and the name.
    ''' </summary>
    Private Sub Merchants()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Merchant type", GetType(String), True))
        colList.Add(AddNewColumn("Threshold", GetType(Integer), False))
        colList.Add(AddNewColumn("Minimum to add", GetType(Integer), False))
        colList.Add(AddNewColumn("Maximum to add", GetType(Integer), False))
        colList.Add(AddNewColumn("Threshold (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Minimum to add (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Maximum to add (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Threshold (original)", GetType(Integer), False))
        colList.Add(AddNewColumn("Minimum to add (original)", GetType(Integer), False))
        colList.Add(AddNewColumn("Maximum to add (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panMerchants.gridMerchants, newTable)

        With frmMain.panMerchants.gridMerchants
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Holds waves and thresholds for attacker and defender per battle type, laid out as four
    ''' editable values, then four defaults, then four hidden originals.
    ''' </summary>
    Private Sub Reinforcements()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Battle type", GetType(String), True))
        colList.Add(AddNewColumn("Attacker waves", GetType(Integer), False))
        colList.Add(AddNewColumn("Attacker threshold", GetType(Integer), False))
        colList.Add(AddNewColumn("Defender waves", GetType(Integer), False))
        colList.Add(AddNewColumn("Defender threshold", GetType(Integer), False))
        colList.Add(AddNewColumn("Attacker waves (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Attacker threshold (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Defender waves (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Defender threshold (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Attacker waves (original)", GetType(Integer), False))
        colList.Add(AddNewColumn("Attacker threshold (original)", GetType(Integer), False))
        colList.Add(AddNewColumn("Defender waves (original)", GetType(Integer), False))
        colList.Add(AddNewColumn("Defender threshold (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panReinforcements.gridReinforcements, newTable)

        With frmMain.panReinforcements.gridReinforcements
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Same single-value layout as the relation grids, for right-to-rule changes per action.
    ''' </summary>
    Private Sub RightToRule()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Action", GetType(String), True))
        colList.Add(AddNewColumn("RTR gain/loss", GetType(Integer), False))
        colList.Add(AddNewColumn("RTR gain/loss (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("RTR gain/loss (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panRightToRule.gridRightToRule, newTable)

        With frmMain.panRightToRule.gridRightToRule
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Same single-value layout as the relation grids, for honor changes per action.
    ''' </summary>
    Private Sub Honor()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Action", GetType(String), True))
        colList.Add(AddNewColumn("Honor gain/loss", GetType(Integer), False))
        colList.Add(AddNewColumn("Honor gain/loss (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Honor gain/loss (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panHonorOther.gridHonor, newTable)

        With frmMain.panHonorOther.gridHonor
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' The names with "(hours)" still follow the rule: "Build time (hours)" has no " (original)"
    ''' and stays visible, while "Build time (hours) (original)" contains it and is hidden.
    ''' </summary>
    Private Sub ImprovementsWFS()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Improvement", GetType(String), True))
        colList.Add(AddNewColumn("Cost", GetType(Integer), False))
        colList.Add(AddNewColumn("Build time (hours)", GetType(Integer), False))
        colList.Add(AddNewColumn("Cost (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Build time (hours) (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Cost (original)", GetType(Integer), False))
        colList.Add(AddNewColumn("Build time (hours) (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panImprovementsBuildingsWFS.gridImprovementsBuildingsWFS, newTable)

        With frmMain.panImprovementsBuildingsWFS.gridImprovementsBuildingsWFS
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' One editable maximum per party name, with a default and a hidden original, in the same
    ''' layout as the relation grids.
    ''' </summary>
    Private Sub BanditMaxParties()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Party name", GetType(String), True))
        colList.Add(AddNewColumn("Max parties", GetType(Integer), False))
        colList.Add(AddNewColumn("Max parties (default)", GetType(Integer), True))
        colList.Add(AddNewColumn("Max parties (original)", GetType(Integer), False))
        
        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panBanditMaxParties.gridBanditMaxParties, newTable)

        With frmMain.panBanditMaxParties.gridBanditMaxParties
            For Each column As DataGridViewColumn In .Columns

                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If

            Next
        End With

    End Sub

    ''' <summary>
    ''' Every column is created read-only, so the grid only displays data, and this routine has no
    ''' yellow-painting loop because it would find nothing to paint.
    ''' </summary>
    Private Sub FactionColors()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Faction Name", GetType(String), True))
        colList.Add(AddNewColumn("Tweak ID", GetType(String), True))
        colList.Add(AddNewColumn("Line Index", GetType(String), True))
        colList.Add(AddNewColumn("Color", GetType(String), True))
        colList.Add(AddNewColumn("Color (original)", GetType(String), True))
        colList.Add(AddNewColumn("Sample", GetType(String), True))
            

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panFactionColors.gridFactionColors, newTable)

        With frmMain.panFactionColors.gridFactionColors

            ' FinishGridSetup hid "Tweak ID"; here it is shown again, read-only.
            .Columns("Tweak ID").Visible = True
            ' "Line Index" has no " (original)" in its name, so the shared rule leaves it visible
            ' and it must be hidden here.
            .Columns("Line Index").Visible = False
            .Columns("Color (original)").Visible = False

            ' The bold font is built from the grid's own font and applies only to the "Sample"
            ' column cells.
            .Columns("Sample").DefaultCellStyle.Font = New Font(.Font, FontStyle.Bold)

        End With

    End Sub

    ''' <summary>
    ''' Has no "(default)" columns. The Boolean "Party skill" column binds as a check box, and "Base
    ''' stat data" is edited through a combo column added after binding instead of its own text
    ''' column.
    ''' </summary>
    Private Sub Skills()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Skill name", GetType(String), True))
        colList.Add(AddNewColumn("Tweak ID", GetType(String), True))
        colList.Add(AddNewColumn("Line Index", GetType(String), True))
        colList.Add(AddNewColumn("Party skill", GetType(Boolean), False))
        colList.Add(AddNewColumn("Party skill (original)", GetType(Boolean), True))
        colList.Add(AddNewColumn("Max level", GetType(Integer), False))
        colList.Add(AddNewColumn("Max level (original)", GetType(Integer), True))
        colList.Add(AddNewColumn("Base stat data", GetType(String), False))
        colList.Add(AddNewColumn("Base stat data (original)", GetType(Integer), True))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        ' Under Mono a binding makes no column of its own for "Base stat data" while the combo bound to
        ' it is on the grid, so the combo comes off first and is added again below.
        If ColumnOnGrid(frmMain.panSkills.gridSkills, "Base stat") Then frmMain.panSkills.gridSkills.Columns.Remove("Base stat")
        ' Rebinding runs only after the combo is gone, so the grid generates a column for "Base
        ' stat data" from the new table.
        FinishGridSetup(frmMain.panSkills.gridSkills, newTable)


        With frmMain.panSkills.gridSkills

            .Columns("Tweak ID").Visible = True

            ' The text column stays bound but hidden; the combo added below shows and edits the
            ' same field.
            .Columns("Base stat data").Visible = False
            .Columns("Line Index").Visible = False

            .Columns("Party skill (original)").Visible = False
            .Columns("Max level (original)").Visible = False
            .Columns("Base stat data (original)").Visible = False

            

        End With


        ' The guard stops a second "Base stat" combo from being added when the grid already holds
        ' one.
        If Not ColumnOnGrid(frmMain.panSkills.gridSkills, "Base stat") Then

            Dim baseStat As New DataGridViewComboBoxColumn()
            ' A bound value must equal one of these four strings for the combo cell to show it;
            ' the DataGridView raises its DataError event for any other value.
            baseStat.Items.AddRange("Strength", "Agility", "Intelligence", "Charisma")
            ' FinishGridSetup has already run, so this column never got the Programmatic setting;
            ' Automatic lets a header click sort by it.
            baseStat.SortMode = DataGridViewColumnSortMode.Automatic
            ' Binding through DataPropertyName makes the combo read and write the hidden "Base
            ' stat data" field of each row.
            baseStat.DataPropertyName = "Base stat data"
            baseStat.Name = "Base stat"

            ' A column added after binding goes to the end of the collection, so the combo appears
            ' as the last column.
            frmMain.panSkills.gridSkills.Columns.Add(baseStat)


        End If

        With frmMain.panSkills.gridSkills

            ' This loop runs after the combo is added, and the combo is writable, so it is painted
            ' yellow along with "Party skill" and "Max level".
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next

        End With

    End Sub

    ''' <summary>
    ''' "Tweak ID" is read-only here and shown. The line and field index columns are kept but
    ''' hidden, so "Max ammo" is the only visible writable column.
    ''' </summary>
    Private Sub Ammo()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Ammo name", GetType(String), True))
        colList.Add(AddNewColumn("Tweak ID", GetType(String), True))
        colList.Add(AddNewColumn("Line Index", GetType(String), True))
        colList.Add(AddNewColumn("Field Index", GetType(String), True))
        colList.Add(AddNewColumn("Ammo type", GetType(String), True))
        colList.Add(AddNewColumn("Max ammo", GetType(Integer), False))
        colList.Add(AddNewColumn("Max ammo (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panItemTest.gridAmmo, newTable)


        With frmMain.panItemTest.gridAmmo

            .Columns("Tweak ID").Visible = True

            .Columns("Line Index").Visible = False
            .Columns("Field Index").Visible = False

            .Columns("Max ammo (original)").Visible = False

            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next

        End With

    End Sub

    ''' <summary>
    ''' Same layout as Ammo, with "Shots/load" as the single editable value.
    ''' </summary>
    Private Sub Reloadables()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Weapon name", GetType(String), True))
        colList.Add(AddNewColumn("Tweak ID", GetType(String), True))
        colList.Add(AddNewColumn("Line Index", GetType(String), True))
        colList.Add(AddNewColumn("Field Index", GetType(String), True))
        colList.Add(AddNewColumn("Weapon type", GetType(String), True))
        colList.Add(AddNewColumn("Shots/load", GetType(Integer), False))
        colList.Add(AddNewColumn("Shots/load (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panReloadTest.gridReload, newTable)

        With frmMain.panReloadTest.gridReload

            .Columns("Tweak ID").Visible = True

            .Columns("Line Index").Visible = False
            .Columns("Field Index").Visible = False

            .Columns("Shots/load (original)").Visible = False

            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next

        End With

    End Sub

    ''' <summary>
    ''' Holds the minimum and maximum troop counts per party, each paired with a hidden original,
    ''' with the index columns hidden as in Ammo.
    ''' </summary>
    Private Sub PartyTemplates()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Party name", GetType(String), True))
        colList.Add(AddNewColumn("Tweak ID", GetType(String), True))
        colList.Add(AddNewColumn("Line Index", GetType(String), True))
        colList.Add(AddNewColumn("Field Index", GetType(String), True))
        colList.Add(AddNewColumn("Min troops", GetType(Integer), False))
        colList.Add(AddNewColumn("Min troops (original)", GetType(Integer), False))
        colList.Add(AddNewColumn("Max troops", GetType(Integer), False))
        colList.Add(AddNewColumn("Max troops (original)", GetType(Integer), False))


        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panPartySizeBandits.gridPartyTemplates, newTable)

        With frmMain.panPartySizeBandits.gridPartyTemplates

            .Columns("Tweak ID").Visible = True

            .Columns("Line Index").Visible = False
            .Columns("Field Index").Visible = False

            .Columns("Min troops (original)").Visible = False
            .Columns("Max troops (original)").Visible = False

            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next

            Dim sortName As String = "Party name"
            Dim sortColumn As DataGridViewColumn = .Columns(sortName)
            ' The table has no rows yet. Because the grid is bound, the order is set on the bound
            ' data rather than by moving grid rows, and since headers are Programmatic this call
            ' is the only place the order comes from.
            .Sort(sortColumn, System.ComponentModel.ListSortDirection.Ascending)

        End With

    End Sub

    ''' <summary>
    ''' Has no "(default)" columns. The yes/no flag is an Integer column, so it binds as a text cell
    ''' rather than a check box and takes numbers such as 1 or 0.
    ''' </summary>
    Private Sub Resting()

        Dim colList As New List(Of DataColumn)

        colList.Add(AddNewColumn("Tweak ID", GetType(String), False))
        colList.Add(AddNewColumn("Type of rest", GetType(String), True))
        colList.Add(AddNewColumn("Max consecutive hours", GetType(Integer), False))
        colList.Add(AddNewColumn("Max consecutive hours (original)", GetType(Integer), False))
        colList.Add(AddNewColumn("Speed multiplier", GetType(Integer), False))
        colList.Add(AddNewColumn("Speed multiplier (original)", GetType(Integer), False))
        colList.Add(AddNewColumn("Can be attacked (1=Yes, 0=No)", GetType(Integer), False))
        colList.Add(AddNewColumn("Can be attacked (1=Yes, 0=No) (original)", GetType(Integer), False))

        Dim newTable As New DataTable

        For Each col As DataColumn In colList
            newTable.Columns.Add(col)
        Next

        FinishGridSetup(frmMain.panResting.gridResting, newTable)

        With frmMain.panResting.gridResting
            For Each column As DataGridViewColumn In .Columns
                If column.ReadOnly = False Then
                    column.DefaultCellStyle.BackColor = Color.Yellow
                End If
            Next
        End With

    End Sub

    ''' <summary>
    ''' Searches by column Name, not header text, and returns False for a grid with no columns.
    ''' </summary>
    Private Function ColumnOnGrid(ByRef gridToCheck As DataGridView, ByVal colName As String) As Boolean

        For Each column As DataGridViewColumn In gridToCheck.Columns
            If column.Name = colName Then
                Return True
            End If
        Next
        Return False

    End Function

    ''' <summary>
    ''' Takes the arguments of a grid's CellValidating event plus an inclusive range, and clamps or
    ''' truncates the typed value before it is stored; read-only cells are left alone. It never sets
    ''' the event's Cancel, so the user can always leave the cell.
    ''' </summary>
    Public Sub DoGridValidation(ByVal curGrid As DataGridView, ByVal eventArgs As DataGridViewCellValidatingEventArgs, _
                                  ByVal minValue As Integer, ByVal maxValue As Integer)
        
        ' ************************************************************************************
        ' Standard numeric input validation
        ' ************************************************************************************

        If Not curGrid.Item(eventArgs.ColumnIndex, eventArgs.RowIndex).ReadOnly Then

            ' FormattedValue holds what is in the editor, usually text, as an Object.
            Dim result = eventArgs.FormattedValue
            Dim message As String = ""

            ' Text that is not a number, including an empty cell, gets a warning, and CancelEdit
            ' brings back the value the cell held before the edit.
            If Not IsNumeric(result) Then
                message = "Amount must be a number!"
                MsgBox(message, MsgBoxStyle.Exclamation)
                curGrid.CancelEdit()
            ElseIf result < minValue Then
                ' The edit is cancelled first so that the value assigned next, not the typed text,
                ' is what the cell keeps.
                curGrid.CancelEdit()
                curGrid.Item(eventArgs.ColumnIndex, eventArgs.RowIndex).Value = minValue
            ElseIf result > maxValue Then
                curGrid.CancelEdit()
                curGrid.Item(eventArgs.ColumnIndex, eventArgs.RowIndex).Value = maxValue
            Else
                curGrid.CancelEdit()
                ' Fix truncates toward zero, so "12.9" is stored as 12 and "-3.7" as -3, not -4.
                curGrid.Item(eventArgs.ColumnIndex, eventArgs.RowIndex).Value = Fix(result)
            End If

        End If


    End Sub

End Module
End Namespace
