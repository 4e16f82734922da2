' Lets the user replace the game module's mission_templates.txt with a prepared copy for the
' selected mod, after first backing up the current file. On load, a fixed list pairs mod names
' with file names in the application's Extra Files folder. ConfigureEnableButton must then be
' called with the selected mod name to pick the matching file and set up the button, and clicking
' the button runs the copy. The chosen file name is kept in curBattleContinuationFileName between
' those two steps.
Namespace TweakMB
Public Class ucBattlesContinue

    ''' <summary>
    ''' Filled on Load; lookups compare ModName by exact string equality, and the first match wins.
    ''' </summary>
    Private supportedModsList As New List(Of BattleContinuationInfo)
    ''' <summary>
    ''' Cleared at the start of every ConfigureEnableButton call, so a name from a previous mod does
    ''' not carry over when the new mod has no entry.
    ''' </summary>
    Private curBattleContinuationFileName As String = ""

    Public Structure BattleContinuationInfo
        Dim ModName As String
        Dim BattleContinuationFileName As String
    End Structure

    Public Sub BackupMissionTemplates()
        Dim formattedDate As String
        Dim backupFolder As String

        ' Dots replace colons because colons are not allowed in Windows folder names. Two backups
        ' in the same second share a folder, and the second overwrites the first.
        formattedDate = Format(Date.Now, "MM.dd.yy, HH.mm.ss")
        backupFolder = frmMain.modulePath & "\TweakMB backups\" & formattedDate

        If Not IO.Directory.Exists(backupFolder) Then IO.Directory.CreateDirectory(backupFolder)

        IO.File.Copy(frmMain.modulePath & "\mission_templates.txt", backupFolder & "\mission_templates.txt", True)
    End Sub

    Private Sub EnableBattleContinuation(ByVal tweakFileName As String)

        If IO.File.Exists(frmMain.panSettings.appPath & "\Extra Files\" & tweakFileName) = True Then

            ' The backup is taken before the copy, so the old file is saved even if the copy then
            ' fails.
            BackupMissionTemplates()

            Try
                ' Overwrites the module's existing mission_templates.txt with the prepared
                ' version.
                FileCopy(frmMain.panSettings.appPath & "\Extra Files\" & tweakFileName, frmMain.modulePath & "\mission_templates.txt")

                MsgBox("Tweak enabled successfully!" & vbCrLf & vbCrLf & _
                       "If you experience any issues, please restore the backup copy of your mission_templates.txt file.", MsgBoxStyle.Information)
            Catch ex As Exception
                MsgBox("There was an error copying the file.  The tweak has not been enabled.", MsgBoxStyle.Critical)
            End Try
        Else
            MsgBox(tweakFileName & " not found. Please ensure the ""Extra Files"" folder was extracted along with the TweakMB executable.", MsgBoxStyle.Critical)
        End If

    End Sub

    Private Sub btnEnableBattleContinuation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnableBattleContinuation.Click
        ' The button is only enabled after a lookup has set the file name.
        EnableBattleContinuation(curBattleContinuationFileName)
    End Sub

    Private Sub ucBattlesContinue_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreateSupportedModsList()
    End Sub

    Private Sub CreateSupportedModsList()

        AddToSupportedModsList("WARBAND:  Native 1.143", "wb_mission_templates_1143.txt")
        AddToSupportedModsList("WF&S:  Native 1.143", "wfs_mission_templates_1143.txt")

    End Sub

    Private Sub AddToSupportedModsList(ByVal modName As String, ByVal battleContinuationFileName As String)
        Dim tempModInfo As BattleContinuationInfo

        tempModInfo = New BattleContinuationInfo
        tempModInfo.ModName = modName
        tempModInfo.BattleContinuationFileName = battleContinuationFileName

        supportedModsList.Add(tempModInfo)
    End Sub

    Public Sub ConfigureEnableButton(ByVal modName As String)
        Dim curModInfo As BattleContinuationInfo
        Dim isModSupported As Boolean = False

        curBattleContinuationFileName = ""

        For Each curModInfo In supportedModsList
            If curModInfo.ModName = modName Then
                isModSupported = True
                curBattleContinuationFileName = curModInfo.BattleContinuationFileName
                Exit For
            End If
        Next

        If isModSupported = True Then
            ' Ampersands are doubled so the button shows them literally instead of treating them
            ' as mnemonic markers; "WF&S:  Native 1.143" becomes "WF&&S:  Native 1.143" in the
            ' text.
            btnEnableBattleContinuation.Text = Replace("Enable Battle Continuation" & vbCrLf & "(mod name)", "mod name", Replace(modName, "&", "&&"))
            btnEnableBattleContinuation.Enabled = True
        Else
            btnEnableBattleContinuation.Text = "(not supported in selected tweak database)"
            btnEnableBattleContinuation.Enabled = False
        End If

    End Sub

End Class
End Namespace
