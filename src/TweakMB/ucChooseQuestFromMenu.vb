' Lets the user swap the module's conversation.txt for a prepared file that matches the selected
' mod. On load, a list pairs each supported mod name with a replacement file name.
' ConfigureEnableButton looks up the chosen mod, stores the matching file name and enables the
' button only on a match. A click backs up the current conversation.txt into a timestamped folder,
' then copies the stored file from the Extra Files folder over it. If ConfigureEnableButton runs
' before Load fills the list, no mod matches and the button stays disabled.
Imports System.Runtime.InteropServices
Imports Microsoft.VisualBasic
Imports System.IO

Namespace TweakMB
Public Class ucChooseQuestFromMenu

    Structure ChooseQuestInfo
        Dim ModName As String
        Dim ChooseQuestFileName As String
    End Structure

    Dim supportedModsList As New Generic.List(Of ChooseQuestInfo)
    Dim curChooseQuestFileName As String = ""

    Public Sub BackupConversation()
        Dim timeStamp As String
        Dim backupDir As String

        ' Periods replace slashes and colons, which Windows forbids in folder names. Two backups
        ' in the same second share one folder.
        timeStamp = Format(DateTime.Now, "MM.dd.yy, HH.mm.ss")
        backupDir = frmMain.modulePath & "\TweakMB backups\" & timeStamp

        If Not Directory.Exists(backupDir) Then Directory.CreateDirectory(backupDir)
        ' The True flag lets a second backup in the same second overwrite the first.
        File.Copy(frmMain.modulePath & "\conversation.txt", backupDir & "\conversation.txt", True)
    End Sub

    Private Sub EnableChooseQuestFromMenu(ByVal tweakFileName As String)
        Dim ex As Exception

        ' The source file is checked first, so no backup folder is made when the tweak file is
        ' missing.
        If File.Exists(frmMain.panSettings.appPath & "\Extra Files\" & tweakFileName) Then
            BackupConversation()
            Try
                FileCopy(frmMain.panSettings.appPath & "\Extra Files\" & tweakFileName, frmMain.modulePath & "\conversation.txt")
                MsgBox("Tweak enabled successfully!" & vbCrLf & vbCrLf & _
                     "If you experience any issues, please restore the backup copy of your conversation.txt file.", _
                     vbInformation)
            Catch ex
                MsgBox("There was an error copying the file.  The tweak has not been enabled.", vbCritical)
            End Try
        Else
            MsgBox(tweakFileName & " not found. Please ensure the ""Extra Files"" folder was extracted along with the TweakMB executable.", vbCritical)
        End If
    End Sub

    Private Sub btnEnableChooseQuestFromMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnableChooseQuestFromMenu.Click
        ' Uses the name set by ConfigureEnableButton, and the button is enabled only when that
        ' name came from a match.
        EnableChooseQuestFromMenu(curChooseQuestFileName)
    End Sub


    Private Sub ucChooseQuestFromMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CreateSupportedModsList()
    End Sub

    Private Sub CreateSupportedModsList()

        AddToSupportedModsList("WARBAND:  Native 1.143", _
                                 "wb_conversation_1143.txt")
    End Sub

    ''' <summary>
    ''' Duplicate mod names are allowed, but ConfigureEnableButton uses only the first match.
    ''' </summary>
    Private Sub AddToSupportedModsList(ByVal modName As String, ByVal battleContinuationFileName As String)
        Dim tmpQuestInfo As New ChooseQuestInfo

        tmpQuestInfo.ModName = modName
        tmpQuestInfo.ChooseQuestFileName = battleContinuationFileName
        supportedModsList.Add(tmpQuestInfo)
    End Sub


    Public Sub ConfigureEnableButton(ByVal modName As String)
        ' Cleared so that an unsupported mod leaves no stale file name from an earlier selection.
        curChooseQuestFileName = ""

        Dim modFound As Boolean = False

        For Each supportedModInfo In supportedModsList
            If supportedModInfo.ModName = modName Then
                modFound = True
                curChooseQuestFileName = supportedModInfo.ChooseQuestFileName
                Exit For
            End If
        Next

        If modFound Then
            ' For "WARBAND:  Native 1.143", the button's second line becomes "(WARBAND:  Native
            ' 1.143)".
            btnEnableChooseQuestFromMenu.Text = Replace("Enable Choose Quest From Menu" & vbCrLf & "(mod name)", "mod name", modName)
            btnEnableChooseQuestFromMenu.Enabled = True
        Else
            btnEnableChooseQuestFromMenu.Text = "(not supported in selected tweak database)"
            btnEnableChooseQuestFromMenu.Enabled = False
        End If
    End Sub


End Class
End Namespace
