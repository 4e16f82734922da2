' Swaps the current module's mission_templates.txt for one of several prepared versions kept in
' the application's "Extra Files" folder. Each button handler passes its own file name to
' EnableBattleContinuation. That method checks the module flags on frmMain and confirms the source
' file exists. It then backs up the current file into a timestamped folder and copies the chosen
' version over it.
Imports System.Windows.Forms

Namespace MB_test
Public Class ucBattlesContinue

    Public Sub BackupMissionTemplates()
        ' The timestamp has one-second resolution, so two backups in the same second share a
        ' folder and the later copy overwrites the earlier one.
        Dim tmpCurrentDateTime As String = Format(Date.Now, "MM.dd.yy, HH.mm.ss")
        Dim lcXBackupsPath As String = frmMain.modulePath & "\TweakMB backups\" & tmpCurrentDateTime

        If Not IO.Directory.Exists(lcXBackupsPath) Then IO.Directory.CreateDirectory(lcXBackupsPath)

        IO.File.Copy(frmMain.modulePath & "\mission_templates.txt", lcXBackupsPath & "\mission_templates.txt", True)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBatCont1113.Click
        EnableBattleContinuation("wb_mission_templates_1113.txt")
    End Sub

    Private Sub cmdBatCont1134_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBatCont1134.Click
        EnableBattleContinuation("wb_mission_templates_1134.txt")
    End Sub

    Private Sub cmdBatCont1143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBatCont1143.Click
        EnableBattleContinuation("wb_mission_templates_1143.txt")
    End Sub

    Private Sub btnBatCont1138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBatCont1138.Click
        EnableBattleContinuation("wfs_mission_templates_1138.txt")
    End Sub

    Private Sub EnableBattleContinuation(ByVal tweakFileName As String)
        ' The tweak runs only if either the warbandModule or wfasModule flag is set; otherwise it
        ' only shows a warning.
        If Not (frmMain.warbandModule Or frmMain.wfasModule) Then
            MsgBox("对不起！这项修改仅适用于战团！", MsgBoxStyle.Exclamation)
        Else
            If IO.File.Exists(frmMain.panSettings.appPath & "\Extra Files\" & tweakFileName) Then
                ' Backup comes before the overwrite so the old file can be restored, as the
                ' success message advises; it runs outside the Try below.
                BackupMissionTemplates()

                Try
                    ' If this copy fails, the backup already exists and the error message says the
                    ' tweak was not applied.
                    FileCopy(frmMain.panSettings.appPath & "\Extra Files\" & tweakFileName, frmMain.modulePath & "\mission_templates.txt")
                    MsgBox("修改启用成功！如果您遇到任何问题， 请恢复备份档案里的 ""mission_templates.txt""文件。", MsgBoxStyle.Information)
                Catch ex As Exception
                    MsgBox("有一个错误的复制文件。修改尚未启用。", MsgBoxStyle.Critical)
                End Try
            Else
                MsgBox(tweakFileName & " 未发现。 请确认 ""Extra Files"" 资料夹与 TweakMB 放在一起。", MsgBoxStyle.Critical)
            End If
        End If
    End Sub
End Class
End Namespace
