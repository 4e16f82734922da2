Imports System.IO
Imports Microsoft.Win32

Namespace MB_test
Public Class ucSettings

    Public lastPathVanilla As String = ""
    Public lastPathWarband As String = ""
    Public lastPathWFAS As String = ""
    Public modulePath As String
    Public okToLoad As Boolean = False
    Public indexLastSelectedModWarband As Integer = 0
    Public indexLastSelectedModVanilla As Integer = 0
    Public indexLastSelectedModWFAS As Integer = 0
    Public missingFilesList As String
    ''' <summary>
    ''' The folder of the running assembly; TweakMB.ini is read from and written to this folder.
    ''' </summary>
    Public appPath As String = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)


    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click

        FolderBrowserDialog1.SelectedPath = txtFolderPath.Text
        FolderBrowserDialog1.ShowDialog()

        ' On cancel SelectedPath keeps the value preset above, so the box is left unchanged.
        If FolderBrowserDialog1.SelectedPath <> "" Then
            txtFolderPath.Text = FolderBrowserDialog1.SelectedPath
        End If

    End Sub

    ''' <summary>
    ''' Runs the same reset sequence as LoadModule, but does not write the ini file or set
    ''' moduleLoaded.
    ''' </summary>
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click

        modulePath = txtFolderPath.Text

        If CheckForTxtFiles() Then
            frmMain.modulePath = modulePath
            frmMain.moduleName = GetFolderNameFromPath(modulePath)
            frmMain.lblCurrentModule.Text = "目前剧本： " & frmMain.moduleName
            frmMain.panLog.txtLog.Text = ""
            frmMain.DisableAllControls()
            frmMain.ResetAllControlValues()
            frmMain.ResetAllTweakValues()
            frmMain.SetInitialValues()
            frmMain.DisplayInitialValuesTEST()
            lblLoadStatus.Text = "剧本载入成功！"
        Else
            lblLoadStatus.Text = "所选的剧本中没有下列文件：" & vbCrLf & missingFilesList
        End If

    End Sub

    ''' <summary>
    ''' All thirteen files must exist. On failure the list is built in alphabetical order, and each
    ''' name is preceded by a line break.
    ''' </summary>
    Private Function CheckForTxtFiles() As Boolean

        ' Cleared on every call so names from an earlier failed check do not carry over.
        missingFilesList = ""

        Dim file1 As Boolean = File.Exists(modulePath & "\conversation.txt")
        Dim file2 As Boolean = (File.Exists(modulePath & "\menus.txt"))
        Dim file3 As Boolean = (File.Exists(modulePath & "\troops.txt"))
        Dim file4 As Boolean = (File.Exists(modulePath & "\scripts.txt"))
        Dim file5 As Boolean = (File.Exists(modulePath & "\simple_triggers.txt"))
        Dim file6 As Boolean = (File.Exists(modulePath & "\party_templates.txt"))
        Dim file7 As Boolean = (File.Exists(modulePath & "\factions.txt"))
        Dim file8 As Boolean = (File.Exists(modulePath & "\item_kinds1.txt"))
        Dim file9 As Boolean = (File.Exists(modulePath & "\presentations.txt"))
        Dim file10 As Boolean = (File.Exists(modulePath & "\scenes.txt"))
        Dim file11 As Boolean = (File.Exists(modulePath & "\triggers.txt"))
        Dim file12 As Boolean = (File.Exists(modulePath & "\skills.txt"))
        Dim file13 As Boolean = (File.Exists(modulePath & "\mission_templates.txt"))

        Dim output As Boolean = file1 And file2 And file3 And file4 And file5 And file6 And _
                                file7 And file8 And file9 And file10 And file11 And file12 And file13

        If output = True Then
            Return True
        Else
            If file1 = False Then missingFilesList = missingFilesList & vbCrLf & "conversation.txt"
            If file7 = False Then missingFilesList = missingFilesList & vbCrLf & "factions.txt"
            If file8 = False Then missingFilesList = missingFilesList & vbCrLf & "item_kinds1.txt"
            If file2 = False Then missingFilesList = missingFilesList & vbCrLf & "menus.txt"
            If file13 = False Then missingFilesList = missingFilesList & vbCrLf & "mission_templates.txt"
            If file6 = False Then missingFilesList = missingFilesList & vbCrLf & "party_templates.txt"
            If file9 = False Then missingFilesList = missingFilesList & vbCrLf & "presentations.txt"
            If file10 = False Then missingFilesList = missingFilesList & vbCrLf & "scenes.txt"
            If file4 = False Then missingFilesList = missingFilesList & vbCrLf & "scripts.txt"
            If file5 = False Then missingFilesList = missingFilesList & vbCrLf & "simple_triggers.txt"
            If file12 = False Then missingFilesList = missingFilesList & vbCrLf & "skills.txt"
            If file11 = False Then missingFilesList = missingFilesList & vbCrLf & "triggers.txt"
            If file3 = False Then missingFilesList = missingFilesList & vbCrLf & "troops.txt"

            Return False
        End If

    End Function


    Private Sub btnCountFields_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCountFields.Click
        lblFieldCount.Text = frmMain.DefineFields(txtField.Text, 9999)
    End Sub

    Public Function GetFolderNameFromPath(ByVal filePath As String) As String
        ' Walks back from the last character until it reaches a backslash, then drops that
        ' backslash. Example: "C:\Mods\Native" gives "Native". The path must contain a backslash,
        ' and a trailing backslash gives an empty result.
        Dim textLength As Integer = Len(filePath)
        Dim charHolder As String
        Dim index As Integer
        Dim output As String = ""
        Do
            charHolder = Mid(filePath, textLength - index, 1)
            output = charHolder & output
            index = index + 1
        Loop Until charHolder = "\"
        Return output.Substring(1, Len(output) - 1)
    End Function

    ''' <summary>
    ''' Returns False when okToLoad is False or the folder dialog is cancelled.
    ''' </summary>
    Public Function LoadModule() As Boolean

        ModPreLoad.ShowDialog(Me)

        If okToLoad = True Then
            Dim modPathTemp As String
            Dim startingPath As String = GetStartingPath()
            modPathTemp = GetFolderPath(FolderBrowserDialog1, startingPath)
            If modPathTemp <> "" Then
                modulePath = modPathTemp
                ' modType is taken from modTypeTemp only after a folder has been chosen.
                frmMain.modType = frmMain.modTypeTemp
                If CheckForTxtFiles() Then
                    frmMain.modulePath = modulePath
                    frmMain.moduleName = GetFolderNameFromPath(modulePath)
                    frmMain.panLog.txtLog.Text = ""

                    frmMain.DisableAllControls()
                    frmMain.ResetAllControlValues()
                    frmMain.ResetAllTweakValues()
                    frmMain.SetInitialValues()
                    frmMain.DisplayInitialValuesTEST()
                    ' The ini file is written only after the file check passes, so a folder that
                    ' fails is never remembered.
                    UpdateINIFile(modPathTemp)
                    frmMain.moduleLoaded = True
                    If frmMain.warbandModule = True Then
                        ModLoadInfo.lblModName.Text = "战团：  " & frmMain.moduleName
                    ElseIf frmMain.wfasModule = True Then
                        ModLoadInfo.lblModName.Text = "火与剑：  " & frmMain.moduleName
                    Else
                        ModLoadInfo.lblModName.Text = "原版：  " & frmMain.moduleName
                    End If
                    ModLoadInfo.lblTweakDBName.Text = frmMain.modType
                    ModLoadInfo.txtModNotes.Text = frmMain.Tweaks.ModNotes(frmMain.modType)
                    ' Puts the caret at the end of the notes.
                    ModLoadInfo.txtModNotes.Select(ModLoadInfo.txtModNotes.TextLength, 1)
                    ModLoadInfo.ShowDialog(Me)
                    If frmMain.warbandModule = True Then
                        frmMain.lblCurrentModuleName.Text = "战团：  " & frmMain.moduleName
                    ElseIf frmMain.wfasModule = True Then
                        frmMain.lblCurrentModuleName.Text = "火与剑：  " & frmMain.moduleName
                    Else
                        frmMain.lblCurrentModuleName.Text = "原版：  " & frmMain.moduleName
                    End If
                    frmMain.lblCurrentTweakDBName.Text = frmMain.modType
                    Return True
                Else
                    MsgBox("载入失败：所选的剧本中未发现下列文件：" & vbCrLf & missingFilesList, MsgBoxStyle.Critical)
                    Return False
                End If
            End If
        End If

    End Function

    Public Function GetStartingPath() As String

        If System.IO.File.Exists(appPath & "\TweakMB.ini") Then
            Dim sr As New StreamReader(appPath & "\TweakMB.ini")
            Dim list As String
            list = sr.ReadLine()
            Do Until list Is Nothing
                ' The offsets are the key lengths including " =": 23 for Vanilla and Warband, 20
                ' for WFAS. Trim removes the space after the equals sign. A key that is missing
                ' leaves the field with its earlier value.
                If InStr(list, "LastModulePathVanilla =") > 0 Then
                    lastPathVanilla = Trim(list.Substring(23, Len(list) - 23))
                ElseIf InStr(list, "LastModulePathWarband =") > 0 Then
                    lastPathWarband = Trim(list.Substring(23, Len(list) - 23))
                ElseIf InStr(list, "LastModulePathWFAS =") > 0 Then
                    lastPathWFAS = Trim(list.Substring(20, Len(list) - 20))
                End If
                list = sr.ReadLine()
            Loop
            sr.Close()
            ' warbandModule is tested before wfasModule, so if both are True the module is treated
            ' as Warband.
            If frmMain.warbandModule = True Then
                If lastPathWarband <> "" And FolderExists(lastPathWarband) Then
                    Return lastPathWarband
                Else
                    Return GetInstallPathFromRegistry()
                End If
            ElseIf frmMain.wfasModule = True Then
                If lastPathWFAS <> "" And FolderExists(lastPathWFAS) Then
                    Return lastPathWFAS
                Else
                    Return GetInstallPathFromRegistry()
                End If
            Else
                If lastPathVanilla <> "" And FolderExists(lastPathVanilla) Then
                    Return lastPathVanilla
                Else
                    Return GetInstallPathFromRegistry()
                End If
            End If

        Else
            Return GetInstallPathFromRegistry()
        End If

    End Function

    Public Function GetInstallPathFromRegistry() As String

        Dim warbandPath As String
        Dim vanillaPath As String
        Dim wfasPath As String
        Dim oreg As Object = Nothing
        vanillaPath = ReadRegistryValue(Registry.LocalMachine, "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Steam App 22100", "InstallLocation", oreg)
        wfasPath = ReadRegistryValue(Registry.LocalMachine, "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Steam App 48700", "InstallLocation", oreg)
        warbandPath = ReadRegistryValue(Registry.LocalMachine, "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Mount&Blade", "UninstallString", oreg)
        Dim warbandPath2 As String = ReadRegistryValue(Registry.LocalMachine, "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\Mount&Blade Warband", "UninstallString", oreg)
        ' oreg only carries each raw value back from ReadRegistryValue, so it is cleared once the
        ' paths are read.
        oreg = Nothing

        If frmMain.warbandModule = True Then
            If wfasPath <> "" And FolderExists(wfasPath & "\Modules") Then
                Return wfasPath & "\Modules"
            ElseIf warbandPath2 <> "" AndAlso FolderExists(RemoveFileNameFromPath(warbandPath2) & "\Modules") Then
                Return RemoveFileNameFromPath(warbandPath2) & "\Modules"
            Else
                Return ""
            End If
        ElseIf frmMain.wfasModule = True Then
            Return ""
        Else
            If vanillaPath <> "" And FolderExists(vanillaPath & "\Modules") Then
                Return vanillaPath & "\Modules"
            ElseIf warbandPath <> "" AndAlso FolderExists(RemoveFileNameFromPath(warbandPath) & "\Modules") Then
                Return RemoveFileNameFromPath(warbandPath) & "\Modules"
            Else
                Return ""
            End If
        End If

    End Function

    Public Function GetFolderPath(ByVal fd As FolderBrowserDialog, ByVal startingPath As String) As String
        fd.SelectedPath = startingPath
        Dim result As DialogResult = fd.ShowDialog()
        If (result = DialogResult.OK) Then
            Return fd.SelectedPath
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' The whole file is rewritten. Only the current module type's line takes folderPath; the other
    ''' two come from the fields that GetStartingPath filled. GetStartingPath must run first, or
    ''' those lines are written blank.
    ''' </summary>
    Public Sub UpdateINIFile(ByVal folderPath As String)

        Dim sw As New StreamWriter(appPath & "\TweakMB.ini", False)
        If frmMain.warbandModule = True Then
            sw.WriteLine("LastModulePathVanilla = " & lastPathVanilla)
            sw.WriteLine("LastModulePathWarband = " & folderPath)
            sw.WriteLine("LastModulePathWFAS = " & lastPathWFAS)
        ElseIf frmMain.wfasModule = True Then
            sw.WriteLine("LastModulePathVanilla = " & lastPathVanilla)
            sw.WriteLine("LastModulePathWarband = " & lastPathWarband)
            sw.WriteLine("LastModulePathWFAS = " & folderPath)
        Else
            sw.WriteLine("LastModulePathVanilla = " & folderPath)
            sw.WriteLine("LastModulePathWarband = " & lastPathWarband)
            sw.WriteLine("LastModulePathWFAS = " & lastPathWFAS)
        End If
        sw.Close()

    End Sub

    ''' <summary>
    ''' Any failure, such as a missing key, a missing value (ToString on Nothing) or a read error,
    ''' is swallowed and "" is returned. The Throw only jumps to the empty Catch.
    ''' </summary>
    Public Function ReadRegistryValue(ByVal MainKey As RegistryKey, ByVal sKey As String, ByVal sKeyName As String, ByRef oNameValue As Object) As String

        Dim regKey As RegistryKey = Nothing
        Dim sOutput As String = ""
        Try
            regKey = MainKey.OpenSubKey(sKey, False)
            If regKey Is Nothing Then
                Throw New Exception("提供的注册码不存在！")
            Else
                oNameValue = regKey.GetValue(sKeyName)
                sOutput = oNameValue.ToString
            End If
        Catch
        Finally
            If regKey IsNot Nothing Then regKey.Close()
        End Try
        Return sOutput

    End Function

    ''' <summary>
    ''' An empty or malformed path makes DirectoryInfo throw, and that is reported as a missing
    ''' folder.
    ''' </summary>
    Public Function FolderExists(ByVal FolderPath As String) As Boolean

        Try
            Dim di As New IO.DirectoryInfo(FolderPath)
            Return di.Exists
        Catch
            Return False
        End Try

    End Function

    Public Function RemoveFileNameFromPath(ByVal path As String) As String

        ' One trailing backslash is removed first, so "C:\Games\" and "C:\Games" both give "C:".
        ' The path must be non-empty and contain a backslash.
        If path.Substring(path.Length - 1) = "\" Then path = path.Substring(0, path.Length - 1)
        Dim itemName As Integer
        For itemName = Len(path) To 1 Step -1
            If Mid(path, itemName, 1) = "\" Then Exit For
        Next
        ' itemName is the 1-based position of the last backslash, so this keeps everything before
        ' it. Example: "C:\Games\MB\setup.exe" gives "C:\Games\MB".
        Return path.Substring(0, itemName - 1)

    End Function

    Private Sub txtField_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtField.TextChanged
        lblFieldCount.Text = frmMain.DefineFields(txtField.Text, 9999)
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click

        ' Setting the text fires txtField_TextChanged, which recounts into lblFieldCount before
        ' the next line copies that count to the clipboard.
        txtField.Text = GetClipboardText()
        My.Computer.Clipboard.SetText(lblFieldCount.Text, TextDataFormat.Text)

    End Sub

    ''' <summary>
    ''' Returns "" when the clipboard holds no text.
    ''' </summary>
    Public Function GetClipboardText() As String

        Dim iData As IDataObject
        iData = Clipboard.GetDataObject()

        With iData
            If .GetDataPresent(DataFormats.Text) Then
                Return CStr(.GetData(DataFormats.Text))
            Else
                Return ""
            End If
        End With

    End Function

End Class
End Namespace
