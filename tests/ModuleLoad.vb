' Sets what Load Module, ModPreLoad and the folder dialog set, on a temp copy of a stand-in module
' from stubs/modules, then runs the program's own load.
Public Module ModuleLoad
    ''' <summary>
    ''' Returns the program's default frmMain and shows it if it is hidden. Every test shares this
    ''' one form, which is why AssemblyInfo turns off parallel test runs.
    ''' </summary>
    Public ReadOnly Property MainForm As frmMain
        Get
            Dim form As frmMain = Global.My.MyProject.Forms.frmMain
            If Not form.Visible Then form.Show()
            Return form
        End Get
    End Property

    Public Function CopyStandIn(ByVal folderName As String) As String
        Dim source As String = Path.Combine(StubsFolder(), "modules", folderName)
        ' A GUID in format N (32 hex digits, no dashes) gives each copy its own folder, so tests
        ' never share or overwrite a module copy.
        Dim target As String = Path.Combine(Path.GetTempPath(), "TweakMBTest_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(target)
        ' Only the top-level files are copied. Subfolders of the source folder are not copied.
        For Each file In Directory.GetFiles(source)
            IO.File.Copy(file, Path.Combine(target, Path.GetFileName(file)))
        Next
        Return target
    End Function

    ''' <summary>
    ''' Sets the frmMain fields that loading a module would set, then runs MasterDatabase. modType
    ''' is copied from modTypeTemp, so modTypeTemp must be set first. moduleLoaded becomes True only
    ''' after MasterDatabase returns.
    ''' </summary>
    Public Sub LoadModule(ByVal modulePath As String, ByVal modType As String, Optional ByVal warband As Boolean = True, Optional ByVal wfas As Boolean = False)
        Dim form As frmMain = MainForm
        form.warbandModule = warband
        form.wfasModule = wfas
        form.modTypeTemp = modType
        form.modType = form.modTypeTemp
        form.modulePath = modulePath
        ' moduleName becomes the temp folder's name, such as TweakMBTest_ followed by 32 hex
        ' digits, not the source folder's name.
        form.moduleName = Path.GetFileName(modulePath)
        DatabaseTest.MasterDatabase(False)
        form.moduleLoaded = True
    End Sub

    Public Function DisabledTweaks() As DataTable
        ' The disabled-tweaks grid must be bound to a DataTable. The cast throws if its DataSource
        ' is another type.
        Return CType(Global.My.MyProject.Forms.LoadingProgress.gridDisabledTweaks.DataSource, DataTable)
    End Function

    ''' <summary>
    ''' Searches the rows one by one for a matching Tweak ID and returns the given column of the
    ''' first match. Nothing means the tweak was not listed as disabled.
    ''' </summary>
    Public Function DisabledReasonOf(ByVal tweakName As String, Optional ByVal column As String = "Disabled Reason") As String
        For Each row As DataRow In DisabledTweaks().Rows
            If row.Item("Tweak ID") = tweakName Then Return row.Item(column)
        Next
        Return Nothing
    End Function

    ' The town reputation grid's row for the looters quest done well.
    Public Function LootersRow(ByVal form As frmMain) As DataRow
        Dim town As DataTable = form.panReputationTown.gridRelationTown.DataSource
        ' Column 1 holds the row's description. Its name is bracketed because column names may
        ' contain spaces. Taking (0) throws if no row matches.
        Return town.Select("[" & town.Columns(1).ColumnName & "] = 'Deal with looters - completed successfully'")(0)
    End Function

    Public Sub ReplaceInFile(ByVal file As String, ByVal oldText As String, ByVal newText As String)
        ' Replaces every occurrence, not only the first, and rewrites the whole file.
        IO.File.WriteAllText(file, IO.File.ReadAllText(file).Replace(oldText, newText))
    End Sub

    ' Runs a private step of the program's own class, the one its dialog-bound caller runs next.
    Public Function CallPrivate(ByVal target As Object, ByVal methodName As String, ParamArray args() As Object) As Object
        ' The method is looked up by name alone on the object's runtime type, so the name must not
        ' be overloaded. The args must match its parameters in order.
        Return target.GetType().GetMethod(methodName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, args)
    End Function

    Public Sub SetPrivate(ByVal target As Object, ByVal fieldName As String, ByVal value As Object)
        ' Writes a private instance field by name on the runtime type. Private fields declared in
        ' a base class are not found with these flags.
        target.GetType().GetField(fieldName, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(target, value)
    End Sub

    ''' <summary>
    ''' Reads a field the way the load does, through the program's own parser. It takes the first
    ''' line containing lineID and moves linesToSkip lines down. For example, (presentations.txt,
    ''' "prsnt_budget_report ", 1, 1237) reads field 1237 of the next line.
    ''' </summary>
    Public Function FieldOfLine(ByVal file As String, ByVal lineID As String, ByVal linesToSkip As Integer, ByVal fieldID As Integer) As String
        Dim lines As String() = IO.File.ReadAllLines(file)
        Dim anchor As Integer = Array.FindIndex(lines, Function(line) line.Contains(lineID))
        Return DatabaseTest.FindTweakValueInLineSpecial(fieldID, lines(anchor + linesToSkip))
    End Function

    ' Answers the program's message boxes (MsgBox) while a step runs, and returns their texts. With an answer,
    ' the box's own button of that name is pressed; else the box is closed.
    Public Function AnswerMessageBoxes(ByVal stepToRun As Action, Optional ByVal answer As DialogResult = DialogResult.None) As List(Of String)
        Dim texts As New List(Of String)
        ' This is a Tick-based WinForms timer, so it fires on the UI thread only while the step
        ' pumps messages, as a modal MsgBox does.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' ToList takes a snapshot of OpenForms, because closing a box
                                   ' while enumerating would change the collection.
                                   For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If openForm.GetType().Name.Contains("MessageBox") Then
                                           ' Joins every private string field of the box form.
                                           ' Callers then look for the message with Contains
                                           ' rather than exact equality.
                                           texts.Add(String.Join(" ", openForm.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) CStr(f.GetValue(openForm)))))
                                           ' A button matches when its text equals the
                                           ' DialogResult's name, e.g. "Yes" for DialogResult.Yes.
                                           ' With the default None, no button matches.
                                           Dim answerButton As Button = openForm.Controls.OfType(Of Button)().FirstOrDefault(Function(b) answer <> DialogResult.None AndAlso b.Text = answer.ToString())
                                           If answerButton Is Nothing Then openForm.Close() Else answerButton.PerformClick()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            stepToRun()
        Finally
            ' The timer is stopped even when the step throws, so it cannot answer boxes during a
            ' later test.
            timer.Stop()
        End Try
        Return texts
    End Function

    Public Sub CopyExtraFilesBesideProgram()
        ' Copies the stubs' Extra Files into the program's appPath, overwriting older copies. The
        ' battle continuation test compares the module file with a file from this folder.
        Dim target As String = Path.Combine(MainForm.panSettings.appPath, "Extra Files")
        Directory.CreateDirectory(target)
        For Each file In Directory.GetFiles(Path.Combine(StubsFolder(), "Extra Files"))
            IO.File.Copy(file, Path.Combine(target, Path.GetFileName(file)), True)
        Next
    End Sub

    Private Function StubsFolder() As String
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the test output folder until a parent holds stubs. BaseDirectory ends with
        ' a separator, so TrimEnd is needed for GetDirectoryName to step up a level. Past the
        ' drive root, folder becomes Nothing and Path.Combine throws.
        Do Until Directory.Exists(Path.Combine(folder, "stubs"))
            folder = Path.GetDirectoryName(folder.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return Path.Combine(folder, "stubs")
    End Function
End Module
