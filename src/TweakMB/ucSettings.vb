' Picks a game module folder, checks that it holds the thirteen text files the tool reads, and
' hands the path to frmMain, which then resets and reloads its values. LoadModule is the main
' path. It needs TweakData.xml beside the program and proposes a starting folder from TweakMB.ini,
' or failing that from the Windows uninstall entries in the registry. It then lets the user browse
' and, after a successful check, writes the chosen path back to the ini file. The three lastPath
' fields are shared state: GetStartingPath fills them and UpdateINIFile rewrites the other game
' types' entries from them, and frmMain.warbandModule and frmMain.wfasModule decide which entry
' applies.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.IO

Namespace TweakMB
Public Class ucSettings

    ''' <summary>
    ''' Last module folders for each game type, as read from TweakMB.ini by GetStartingPath; they
    ''' stay empty when the file or entry is absent and are written back by UpdateINIFile.
    ''' </summary>
    Public lastPathVanilla As String = ""
    Public lastPathWarband As String = ""
    Public lastPathWFAS As String = ""
    ''' <summary>
    ''' The folder being checked; CheckForTxtFiles reads this field rather than a parameter, so it
    ''' has to be set before every call.
    ''' </summary>
    Public modulePath As String

    ''' <summary>
    ''' Starts False; LoadModule reads it right after the ModPreLoad dialog closes.
    ''' </summary>
    Public okToLoad As Boolean = False

    Public indexLastSelectedModWarband As Integer = 0
    Public indexLastSelectedModVanilla As Integer = 0
    Public indexLastSelectedModWFAS As Integer = 0

    ''' <summary>
    ''' Names of required files that were not found, each preceded by a line break; rebuilt by every
    ''' CheckForTxtFiles call and shown by both load paths.
    ''' </summary>
    Public missingFilesList As String
    ''' <summary>
    ''' Folder of the running executable; TweakData.xml and TweakMB.ini are looked up here, not in
    ''' the current directory.
    ''' </summary>
    Public appPath As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click

        ' After Cancel, SelectedPath still holds the path set here, so writing it back leaves the
        ' text box as it was.
        FolderBrowserDialog1.SelectedPath = txtFolderPath.Text
        FolderBrowserDialog1.ShowDialog()
        If FolderBrowserDialog1.SelectedPath <> "" Then
            txtFolderPath.Text = FolderBrowserDialog1.SelectedPath
        End If

    End Sub

    ''' <summary>
    ''' Manual load from the typed path: unlike LoadModule it skips the database check, registry
    ''' lookup and ini update, and only refreshes frmMain's state and controls.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        ' Must be assigned before CheckForTxtFiles, which reads this field.
        modulePath = txtFolderPath.Text

        If CheckForTxtFiles() = True Then
            frmMain.modulePath = modulePath
            frmMain.moduleName = GetFolderNameFromPath(modulePath)
            frmMain.lblCurrentModule.Text = "Current Module: " & frmMain.moduleName
            frmMain.panLog.txtLog.Text = ""
            frmMain.DisableAllControls()
            frmMain.ResetAllControlValues()
            frmMain.ResetAllTweakValues()
            frmMain.SetInitialValues()
            frmMain.DisplayInitialValuesTEST()
            lblLoadStatus.Text = "Module loaded successfully!"
        Else
            ' missingFilesList already starts with a line break, so the list appears after a blank
            ' line.
            lblLoadStatus.Text = "The following files were not located within the selected module:" & vbNewLine & missingFilesList
        End If

    End Sub


    ''' <summary>
    ''' Returns True only if all thirteen required .txt files exist directly in modulePath;
    ''' otherwise returns False with the missing names in missingFilesList, e.g. a folder lacking
    ''' only menus.txt and troops.txt gives a newline, "menus.txt", a newline, "troops.txt".
    ''' </summary>
    Private Function CheckForTxtFiles() As Boolean

        Dim totalList As Boolean

        ' Cleared first so names from an earlier failed check do not carry over.
        missingFilesList = ""

        Dim conversationFound As Boolean = File.Exists(modulePath & "\conversation.txt")
        Dim menusFound As Boolean = File.Exists(modulePath & "\menus.txt")
        Dim troopsFound As Boolean = File.Exists(modulePath & "\troops.txt")
        Dim scriptsFound As Boolean = File.Exists(modulePath & "\scripts.txt")
        Dim simple_triggersFound As Boolean = File.Exists(modulePath & "\simple_triggers.txt")
        Dim party_templatesFound As Boolean = File.Exists(modulePath & "\party_templates.txt")
        Dim factionsFound As Boolean = File.Exists(modulePath & "\factions.txt")
        Dim item_kinds1Found As Boolean = File.Exists(modulePath & "\item_kinds1.txt")
        Dim presentationsFound As Boolean = File.Exists(modulePath & "\presentations.txt")
        Dim scenesFound As Boolean = File.Exists(modulePath & "\scenes.txt")
        Dim triggersFound As Boolean = File.Exists(modulePath & "\triggers.txt")
        Dim skillsFound As Boolean = File.Exists(modulePath & "\skills.txt")
        Dim missionTemplatesFound As Boolean = File.Exists(modulePath & "\mission_templates.txt")

        ' Plain And, which does not short-circuit, costs nothing here because every flag has
        ' already been computed.
        totalList = conversationFound And menusFound And troopsFound And _
                    scriptsFound And simple_triggersFound And party_templatesFound And _
                    factionsFound And item_kinds1Found And presentationsFound And _
                    scenesFound And triggersFound And skillsFound And _
                    missionTemplatesFound

        If totalList = True Then
            Return True
        Else
            ' Missing names are added in alphabetical order, not in the order they were tested.
            If conversationFound = False Then
                missingFilesList = missingFilesList & vbNewLine & "conversation.txt"
            End If
            If factionsFound = False Then
                missingFilesList = missingFilesList & vbNewLine & "factions.txt"
            End If
            If item_kinds1Found = False Then
                missingFilesList = missingFilesList & vbNewLine & "item_kinds1.txt"
            End If
            If menusFound = False Then
                missingFilesList = missingFilesList & vbNewLine & "menus.txt"
            End If
            If missionTemplatesFound = False Then
                missingFilesList = missingFilesList & vbNewLine & "mission_templates.txt"
            End If
            If party_templatesFound = False Then
                missingFilesList = missingFilesList & vbNewLine & "party_templates.txt"
            End If
            If presentationsFound = False Then
                missingFilesList = missingFilesList & vbNewLine & "presentations.txt"
            End If
            If scenesFound = False Then
                missingFilesList = missingFilesList & vbNewLine & "scenes.txt"
            End If
            If scriptsFound = False Then
                missingFilesList = missingFilesList & vbNewLine & "scripts.txt"
            End If
            If simple_triggersFound = False Then
                missingFilesList = missingFilesList & vbNewLine & "simple_triggers.txt"
            End If
            If skillsFound = False Then
                missingFilesList = missingFilesList & vbNewLine & "skills.txt"
            End If
            If triggersFound = False Then
                missingFilesList = missingFilesList & vbNewLine & "triggers.txt"
            End If
            If troopsFound = False Then
                missingFilesList = missingFilesList & vbNewLine & "troops.txt"
            End If

            Return False
        End If
    End Function

    ''' <summary>
    ''' Shows in lblFieldCount whatever frmMain.DefineFields returns for the text;
    ''' txtField_TextChanged makes the same call on every edit.
    ''' </summary>
    Private Sub btnCountFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountFields.Click

        lblFieldCount.Text = frmMain.DefineFields(txtField.Text, 9999)


    End Sub

    ''' <summary>
    ''' Walks back from the end, collecting characters until it has taken a backslash (or the
    ''' system's own separator, "/" under Mono), then drops it. For example, "C:\Mods\Native" gives
    ''' "Native". A path ending in a separator gives an empty name. The path must contain one, or Mid
    ''' is reached with position 0 and throws.
    ''' </summary>
    Public Function GetFolderNameFromPath(ByVal filePath As String) As String

        Dim i As Integer
        Dim strPiece As String
        Dim folderName As String

        i = Len(filePath)
        folderName = ""
        Do
            strPiece = Mid(filePath, i, 1)
            folderName = strPiece & folderName
            i = i - 1
        Loop Until strPiece = "\" Or strPiece = IO.Path.DirectorySeparatorChar
        folderName = folderName.Substring(1, Len(folderName) - 1)


        Return folderName

    End Function

    ''' <summary>
    ''' Requires TweakData.xml beside the executable. Loading continues only if okToLoad is True
    ''' once ModPreLoad closes, and only if a folder is chosen. modType is taken from modTypeTemp
    ''' only after a folder is picked, so cancelling keeps the previous type.
    ''' </summary>
    Public Function LoadModule() As Boolean
        Dim databaseFilePath As String = appPath & "\TweakData.xml"
        If File.Exists(databaseFilePath) = True Then
            ModPreLoad.ShowDialog(Me)
            If okToLoad = True Then

                ' Computed before the browser opens; this also fills the lastPath fields that
                ' UpdateINIFile later writes back.
                Dim startingPath As String = GetStartingPath()
                Dim newPath As String = GetFolderPath(FolderBrowserDialog1, startingPath)
                ' An empty string means the browser was cancelled; this branch and a False
                ' okToLoad end without a Return, so the function yields False, the default for
                ' Boolean.
                If newPath <> "" Then
                    modulePath = newPath
                    frmMain.modType = frmMain.modTypeTemp
                    ' frmMain's path and name are set only after the check passes, so a failed
                    ' check leaves frmMain.modulePath and moduleName unchanged, though modType has
                    ' already been replaced.
                    If CheckForTxtFiles() = True Then
                        frmMain.modulePath = modulePath
                        frmMain.moduleName = GetFolderNameFromPath(modulePath)
                        frmMain.panLog.txtLog.Text = ""
                        DatabaseTest.MasterDatabase(False)
                        ' The ini is updated only after a successful check, so a folder missing
                        ' required files is never remembered as a starting path.
                        UpdateINIFile(newPath)
                        frmMain.moduleLoaded = True
                        If frmMain.warbandModule = True Then
                            ModLoadInfo.lblModName.Text = "WARBAND:  " & frmMain.moduleName
                        Else
                            If frmMain.wfasModule = True Then
                                ModLoadInfo.lblModName.Text = "WF&S:  " & frmMain.moduleName
                            Else
                                ModLoadInfo.lblModName.Text = "M&B:  " & frmMain.moduleName
                            End If
                        End If
                        ' Doubles each ampersand so the label shows it literally instead of
                        ' treating it as a mnemonic prefix; a type named "A&B" becomes "A&&B" and
                        ' displays as "A&B".
                        ModLoadInfo.lblTweakDBName.Text = Replace(frmMain.modType, "&", "&&")
                        ModLoadInfo.txtModNotes.Text = frmMain.Tweaks.ModNotes(frmMain.modType)
                        ' Moves the caret to the end of the notes so the text does not appear
                        ' selected.
                        ModLoadInfo.txtModNotes.Select(ModLoadInfo.txtModNotes.TextLength, 1)

                        ' The same three-way choice as above, now for frmMain's label;
                        ' warbandModule is tested first, so it wins if both flags are set.
                        If frmMain.warbandModule = True Then
                            frmMain.lblCurrentModuleName.Text = "WARBAND:  " & frmMain.moduleName
                        Else
                            If frmMain.wfasModule = True Then
                                frmMain.lblCurrentModuleName.Text = "WF&S:  " & frmMain.moduleName
                            Else
                                frmMain.lblCurrentModuleName.Text = "M&B:  " & frmMain.moduleName
                            End If
                        End If
                        frmMain.lblCurrentTweakDBName.Text = Replace(frmMain.modType, "&", "&&")
                        Return True
                    Else
                        MsgBox("Load failed: The following files were not found within the selected module:" & vbNewLine & missingFilesList, MsgBoxStyle.Critical)
                        Return False
                    End If
                End If
            End If
        Else
            MsgBox("Error: Tweak database file not found.  Please verify that all TweakMB files have been extracted to the same folder, and that the TweakData.xml file is present in the same folder as the TweakMB application (" & appPath & ").  Also verify that TweakMB is not being run directly out of the ZIP file.", MsgBoxStyle.Critical)
        End If

    End Function

    ''' <summary>
    ''' Reads the three LastModulePath entries from TweakMB.ini, then returns the remembered folder
    ''' for the current game type if it still exists, otherwise the registry guess. Any exception
    ''' while reading gives an empty string.
    ''' </summary>
    Public Function GetStartingPath() As String

        Dim line As String
        Dim reader As StreamReader
        Dim result As String
        Dim ex As Exception
        Try
            If File.Exists(appPath & "\TweakMB.ini") = True Then
                reader = New StreamReader(appPath & "\TweakMB.ini")
                line = reader.ReadLine()
                Do While Not (line Is Nothing)
                    ' The offsets 23 and 20 are the key lengths including " =", so Trim only has
                    ' to remove the following space: "LastModulePathWFAS = D:\Mods" gives
                    ' "D:\Mods". The substring assumes the key starts the line.
                    If InStr(line, "LastModulePathVanilla =") > 0 Then
                        lastPathVanilla = Trim(line.Substring(23, Len(line) - 23))
                    Else
                        If InStr(line, "LastModulePathWarband =") > 0 Then
                            lastPathWarband = Trim(line.Substring(23, Len(line) - 23))
                        Else
                            If InStr(line, "LastModulePathWFAS =") > 0 Then
                                lastPathWFAS = Trim(line.Substring(20, Len(line) - 20))
                            End If
                        End If
                    End If
                    line = reader.ReadLine()
                Loop
                reader.Close()

                ' An empty or no longer existing remembered folder falls back to the registry.
                If frmMain.warbandModule = True Then
                    If lastPathWarband <> "" And FolderExists(lastPathWarband) = True Then
                        result = lastPathWarband
                    Else
                        result = GetInstallPathFromRegistry()
                    End If
                Else
                    If frmMain.wfasModule = True Then
                        If lastPathWFAS <> "" And FolderExists(lastPathWFAS) = True Then
                            result = lastPathWFAS
                        Else
                            result = GetInstallPathFromRegistry()
                        End If
                    Else
                        If lastPathVanilla <> "" And FolderExists(lastPathVanilla) = True Then
                            result = lastPathVanilla
                        Else
                            result = GetInstallPathFromRegistry()
                        End If

                    End If
                End If
            Else
                result = GetInstallPathFromRegistry()
            End If
        Catch ex
            result = ""
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Reads all four uninstall entries up front, then picks by game type: first the Steam entry's
    ''' InstallLocation plus "\Modules", then the folder of the other entry's UninstallString plus
    ''' "\Modules". Each candidate is returned only if that folder exists, otherwise an empty
    ''' string.
    ''' </summary>
    Public Function GetInstallPathFromRegistry() As String

        Dim oValue As Object = Nothing
        Dim regKeyValue1 As String
        Dim regKeyValue2 As String
        Dim regKeyValue3 As String
        Dim regKeyValueWarband1 As String
        Dim regKeyValueWarband2 As String


        regKeyValue1 = ReadRegistryValue(Registry.LocalMachine, "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Steam App 22100", "InstallLocation", oValue)

        regKeyValueWarband1 = ReadRegistryValue(Registry.LocalMachine, "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Steam App 48700", "InstallLocation", oValue)
        ' UninstallString points at an uninstaller file, so RemoveFileNameFromPath is applied
        ' below to get its folder.
        regKeyValue2 = ReadRegistryValue(Registry.LocalMachine, "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Mount&Blade", "UninstallString", oValue)
        regKeyValueWarband2 = ReadRegistryValue(Registry.LocalMachine, "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Mount&Blade Warband", "UninstallString", oValue)

        oValue = vbNullString

        ' M&B Warband
        If frmMain.warbandModule = True Then
            ' With plain And, FolderExists also runs on "\Modules" when the value is empty, but
            ' the combined result is still False.
            If regKeyValueWarband1 <> "" And FolderExists(regKeyValueWarband1 & "\Modules") = True Then
                Return regKeyValueWarband1 & "\Modules"

            Else
                ' AndAlso matters here: RemoveFileNameFromPath throws on an empty string, so it
                ' must not run when the value was not found.
                If regKeyValueWarband2 <> "" AndAlso FolderExists(RemoveFileNameFromPath(regKeyValueWarband2) & "\Modules") = True Then
                    Return RemoveFileNameFromPath(regKeyValueWarband2) & "\Modules"
                Else
                    Return ""
                End If
            End If

        Else
            ' WF&S: there is no installer for WF&S so there is no registry entry.
            If frmMain.wfasModule = True Then

                Return ""
            Else
                ' M&B Vanilla
                If regKeyValue1 <> "" And FolderExists(regKeyValue1 & "\Modules") = True Then
                    Return regKeyValue1 & "\Modules"
                Else
                    If regKeyValue2 <> "" AndAlso FolderExists(RemoveFileNameFromPath(regKeyValue2) & "\Modules") = True Then
                        Return RemoveFileNameFromPath(regKeyValue2) & "\Modules"
                    Else
                        Return ""
                    End If
                End If
            End If

        End If

    End Function

    ''' <summary>
    ''' Returns the chosen folder on OK and an empty string on any other result, which LoadModule
    ''' treats as cancellation.
    ''' </summary>
    Public Function GetFolderPath(ByVal fd As FolderBrowserDialog, ByVal startingPath As String) As String

        fd.SelectedPath = startingPath

        Dim result As DialogResult = fd.ShowDialog()

        If result = Windows.Forms.DialogResult.OK Then
            Return fd.SelectedPath
        Else
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Rewrites the whole file (append False) with all three entries in the "key = value" form
    ''' GetStartingPath parses. The current game type's entry gets folderPath; the other two come
    ''' from the lastPath fields, so those must already hold the ini's values or they are saved
    ''' empty.
    ''' </summary>
    Public Sub UpdateINIFile(ByVal folderPath As String)
        Dim writer As New StreamWriter(appPath & "\TweakMB.ini", False)
        If frmMain.warbandModule = True Then
            writer.WriteLine("LastModulePathVanilla = " & lastPathVanilla)
            writer.WriteLine("LastModulePathWarband = " & folderPath)
            writer.WriteLine("LastModulePathWFAS = " & lastPathWFAS)
        Else
            If frmMain.wfasModule = True Then
                writer.WriteLine("LastModulePathVanilla = " & lastPathVanilla)
                writer.WriteLine("LastModulePathWarband = " & lastPathWarband)
                writer.WriteLine("LastModulePathWFAS = " & folderPath)
            Else
                writer.WriteLine("LastModulePathVanilla = " & folderPath)
                writer.WriteLine("LastModulePathWarband = " & lastPathWarband)
                writer.WriteLine("LastModulePathWFAS = " & lastPathWFAS)
            End If
        End If
        writer.Close()
    End Sub

    ''' <summary>
    ''' Returns the named value as text, or an empty string if the subkey or value is missing. A
    ''' missing subkey throws on purpose, and a missing value makes GetValue return Nothing so
    ''' ToString throws; both land in the Catch. The key is opened read-only and closed in Finally.
    ''' oNameValue gets the raw value, or Nothing for a missing value.
    ''' </summary>
    Public Function ReadRegistryValue(ByVal MainKey As RegistryKey, ByVal sKey As String, ByVal sKeyName As String, ByRef oNameValue As Object) As String

        Dim oRegKey As Microsoft.Win32.RegistryKey = Nothing
        Dim keyValue As String = ""

        Try
            oRegKey = MainKey.OpenSubKey(sKey, False)

            If oRegKey Is Nothing Then Throw New Exception("The Registry SubKey provided doesnt exist!")

            oNameValue = oRegKey.GetValue(sKeyName)
            keyValue = oNameValue.ToString

        Catch ex As Exception
            'Return the empty string!
        Finally
            If oRegKey IsNot Nothing Then oRegKey.Close()
        End Try

        Return keyValue

    End Function

    ''' <summary>
    ''' Any exception from DirectoryInfo, such as for an empty string or illegal characters, is
    ''' reported as False.
    ''' </summary>
    Public Function FolderExists(ByVal FolderPath As String) As Boolean
        Try
            Dim folder As New DirectoryInfo(FolderPath)
            Return folder.Exists
        Catch
            Return False
        End Try
    End Function

    Public Function RemoveFileNameFromPath(ByVal path As String) As String
        Dim i As Integer

        If path.Substring(path.Length - 1) = "\" Then
            path = path.Substring(0, path.Length - 1)
        End If
        For i = Len(path) To 1 Step -1
            If Mid(path, i, 1) = "\" Then Exit For
        Next
        Return path.Substring(0, i - 1)
    End Function

    Private Sub txtField_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtField.TextChanged
        lblFieldCount.Text = frmMain.DefineFields(txtField.Text, 9999)
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' When the text differs, setting it raises TextChanged, which refreshes lblFieldCount
        ' before the next line copies that label to the clipboard.
        txtField.Text = GetClipboardText()
        My.Computer.Clipboard.SetText(lblFieldCount.Text, TextDataFormat.Text)
    End Sub

    ''' <summary>
    ''' Select Case True runs the first Case whose expression is True, so clipboard text is returned
    ''' and any other content gives an empty string.
    ''' </summary>
    Public Function GetClipboardText() As String

        Dim iData As IDataObject
        iData = Clipboard.GetDataObject()

        Select Case True
            Case iData.GetDataPresent(DataFormats.Text)
                Return CStr(iData.GetData(DataFormats.Text))


            Case Else
                Return ""

        End Select

    End Function

End Class
End Namespace
