' Writes out a module's edited data and holds small helpers for the main form. SaveAllFiles runs
' the backup and then, only when continueSave is True, calls each Create routine, copies every
' TEMP file over its live text file in modulePath, and deletes the TEMP files. The Create routines
' must finish before the copy, and the copy before the delete. The other members load a module
' under one of three flag combinations, convert hex and skill codes, append to the log panel, trim
' numbers and fill the ammo grid.
Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    Public Sub SaveAllFiles(ByVal okToBackupConversation As Boolean)
        BackupFiles(okToBackupConversation)
        ' continueSave is read only after BackupFiles returns; when it is not True, no file is
        ' written and no message appears.
        If continueSave = True Then
            CreateMENUS()
            CreateCONVERSATION()
            CreatePARTY_TEMPLATES()
            CreateSCRIPTS()
            CreateSIMPLE_TRIGGERS()
            CreateTROOPS()
            CreateFACTIONS()
            CreateITEM_KINDS_TEST()
            CreatePRESENTATIONS()
            CreateSCENES()
            CreateTRIGGERS()
            CreateSKILLS()
            CreateMISSION_TEMPLATES()

            ' The TEMP files come from the Create calls above, so copying must follow all of them
            ' and deletion must follow the copy.
            CopyFilesOver()
            DeleteTempFiles()

            MsgBox("储存修改成功！", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Public Sub CopyFilesOver()
        ' FileCopy overwrites the live file; an error here, such as a missing TEMP file, leaves
        ' SaveAllFiles before DeleteTempFiles runs, and files already copied stay replaced.
        FileCopy(modulePath & "\menusTEMP.txt", modulePath & "\menus.txt")
        FileCopy(modulePath & "\conversationTEMP.txt", modulePath & "\conversation.txt")
        FileCopy(modulePath & "\party_templatesTEMP.txt", modulePath & "\party_templates.txt")
        FileCopy(modulePath & "\scriptsTEMP.txt", modulePath & "\scripts.txt")
        FileCopy(modulePath & "\simple_triggersTEMP.txt", modulePath & "\simple_triggers.txt")
        FileCopy(modulePath & "\troopsTEMP.txt", modulePath & "\troops.txt")
        FileCopy(modulePath & "\factionsTEMP.txt", modulePath & "\factions.txt")
        FileCopy(modulePath & "\item_kinds1TEMP.txt", modulePath & "\item_kinds1.txt")
        FileCopy(modulePath & "\presentationsTEMP.txt", modulePath & "\presentations.txt")
        FileCopy(modulePath & "\scenesTEMP.txt", modulePath & "\scenes.txt")
        FileCopy(modulePath & "\triggersTEMP.txt", modulePath & "\triggers.txt")
        FileCopy(modulePath & "\skillsTEMP.txt", modulePath & "\skills.txt")
        FileCopy(modulePath & "\mission_templatesTEMP.txt", modulePath & "\mission_templates.txt")
    End Sub

    Public Sub DeleteTempFiles()
        ' The empty Catch ends the deletions at the first file that fails and discards the error,
        ' so later TEMP files stay on disk without notice.
        Try
            My.Computer.FileSystem.DeleteFile(modulePath & "\menusTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\conversationTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\party_templatesTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\scriptsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\simple_triggersTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\troopsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\factionsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\item_kinds1TEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\presentationsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\scenesTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\triggersTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\skillsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\mission_templatesTEMP.txt")
        Catch
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        About.ShowDialog(Me)
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        About.ShowDialog(Me)
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        treeMenu.SelectedNode = treeMenu.Nodes(0)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MsgBox("对不起！帮助选单仍在工作中！", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub btnLoadModule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadModuleVanilla.Click
        warbandModule = False
        wfasModule = False

        ' The flags are set before LoadModule runs, so each button leaves a distinct combination:
        ' neither, Warband only, or WFAS only. The result is kept in loadSuccessful.
        loadSuccessful = panSettings.LoadModule()
    End Sub

    Private Sub btnLoadModuleWarband_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadModuleWarband.Click
        warbandModule = True
        wfasModule = False

        loadSuccessful = panSettings.LoadModule()
    End Sub

    Private Sub btnLoadModuleWFAS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadModuleWFAS.Click
        warbandModule = False
        wfasModule = True

        loadSuccessful = panSettings.LoadModule()
    End Sub

    Public Function ConvertHexToDecimal(ByVal hex As String) As Integer

        ' Parses base 16, so "1F" gives 31; text that is not hex throws rather than returning a
        ' value.
        Return Convert.ToInt32(hex, 16)

    End Function

    Public Function ConvertDecimalToHex(ByVal int As Integer) As String

        ' The result is uppercase with no prefix or padding, so 31 gives "1F"; a negative value
        ' gives its two's complement form, -1 giving "FFFFFFFF".
        Return int.ToString("X")

    End Function

    Public Function ConvertSkillNumToText(ByVal skillNum As String) As String
        ' Two ranges map to the same four labels, 0 to 3 and 16 to 19, so "1" and "17" both return
        ' the second label; any other input, including an empty string, returns an empty string.
        If skillNum = "0" Or skillNum = "16" Then
            Return "力量"
        ElseIf skillNum = "1" Or skillNum = "17" Then
            Return "敏捷"
        ElseIf skillNum = "2" Or skillNum = "18" Then
            Return "智力"
        ElseIf skillNum = "3" Or skillNum = "19" Then
            Return "魅力"
        Else
            Return ""
        End If
    End Function

    Public Function ConvertSkillTextToNum(ByVal skillText As String, ByVal isPartySkill As Boolean) As Integer
        ' Inverse of ConvertSkillNumToText: isPartySkill picks the 16 to 19 range instead of 0 to
        ' 3, so the second label with True gives 17.
        If skillText = "力量" Then
            If Not isPartySkill Then
                Return 0
            Else
                Return 16
            End If
        ElseIf skillText = "敏捷" Then
            If Not isPartySkill Then
                Return 1
            Else
                Return 17
            End If
        ElseIf skillText = "智力" Then
            If Not isPartySkill Then
                Return 2
            Else
                Return 18
            End If
        ElseIf skillText = "魅力" Then
            If Not isPartySkill Then
                Return 3
            Else
                Return 19
            End If
        Else
            Return 0 'Whoops, the default. Hopefully this never occurs.
        End If
    End Function

    Public Sub UpdateLog(ByVal tweakName As String, ByVal tweakValue As String, ByVal expectedFieldCount As String, ByVal actualFieldCount As String, ByVal isEnabled As String)
        ' The counts are compared as strings, so "5" and "05" count as a mismatch; a mismatched
        ' line is prefixed with six dashes so it stands out in the log.
        If expectedFieldCount = actualFieldCount Then
            panLog.txtLog.Text = panLog.txtLog.Text + tweakName + ", " + tweakValue + ", " + expectedFieldCount + ", " + actualFieldCount + ", " + isEnabled + vbCrLf
        Else
            panLog.txtLog.Text = panLog.txtLog.Text + "------" + tweakName + ", " + tweakValue + ", " + expectedFieldCount + ", " + actualFieldCount + ", " + isEnabled + vbCrLf
        End If
    End Sub

    Public Function RemoveDecimals(ByVal oldVal As String) As String
        Dim pos As Integer

        pos = 0

        Dim newVal As String

        newVal = ""

        ' Copies leading characters while each is numeric and stops at the first that is not, so
        ' "45.0" gives "45", and "x5" or an empty string gives an empty string.
        Do Until pos >= Len(oldVal) OrElse IsNumeric(oldVal.Substring(pos, 1)) = False
            newVal = newVal + oldVal.Substring(pos, 1)
            pos = pos + 1
        Loop

        Return newVal
    End Function

    Public Function GetMax(ByVal num1 As Integer, ByVal num2 As Integer) As Integer
        ' On a tie num1 is returned.
        If num1 >= num2 Then
            Return num1
        Else
            Return num2
        End If
    End Function

    Public Sub blah()
        ' Builds a three-column table in which only the ammo column is editable, seeds three rows
        ' with 32 each, stores it in panItemTest.DataTable1 and binds it to the ammo grid.
        Dim DataTable1 As New DataTable

        DataTable1.Columns.Add("物品名称", GetType(String))
        DataTable1.Columns("物品名称").ReadOnly = True

        DataTable1.Columns.Add("物品ID", GetType(String))
        DataTable1.Columns("物品ID").ReadOnly = True

        DataTable1.Columns.Add("弹药上限", GetType(String))
        DataTable1.Columns("弹药上限").ReadOnly = False
        DataTable1.Rows.Add("弓", "itm_bow", 32)
        DataTable1.Rows.Add("弩", "itm_xbow", 32)
        DataTable1.Rows.Add("飞刀", "itm_knife", 32)

        panItemTest.DataTable1 = DataTable1
        panItemTest.gridAmmo.DataSource = panItemTest.DataTable1
    End Sub
End Class
End Namespace
