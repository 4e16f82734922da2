' Partial form code that writes tweak results to the log panel and trims numeric text. It also
' fills a sample ammo grid, disables input controls, and copies a folder's files into another
' folder. The tweak viewer, export and import actions run only when the shared moduleLoaded flag
' is True, and show a warning otherwise. The tweak viewer's list is rebuilt from DataGridView1
' rows each time before it is shown.
Imports System.Data.SqlClient
Imports System.IO
Imports System.ComponentModel
Imports System.Windows.Forms.VisualStyles

Namespace TweakMB
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends one comma-separated line to panLog.txtLog. The counts are compared as plain strings,
    ''' so "5" and "05" count as a mismatch, and a mismatched line gets a six-dash prefix.
    ''' </summary>
    Public Sub UpdateLog(ByVal tweakName As String, ByVal tweakValue As String, ByVal expectedFieldCount As String, ByVal actualFieldCount As String, ByVal isEnabled As String)
        If expectedFieldCount = actualFieldCount Then
            panLog.txtLog.Text = panLog.txtLog.Text & tweakName & ", " & tweakValue & ", " & expectedFieldCount & ", " & actualFieldCount & ", " & isEnabled & vbNewLine
        Else
            panLog.txtLog.Text = panLog.txtLog.Text & "------" & tweakName & ", " & tweakValue & ", " & expectedFieldCount & ", " & actualFieldCount & ", " & isEnabled & vbNewLine
        End If
    End Sub

    Public Function RemoveDecimals(ByVal oldVal As String) As String
        Dim c As Integer = 0
        Dim retString As String = ""
        Try
            ' Keeps only the leading run of characters that IsNumeric accepts one at a time. For
            ' example, "12.5" gives "12" and ".5" gives "". Empty or Nothing input skips the loop,
            ' because Len returns 0.
            Do While Not (c >= Len(oldVal) OrElse Not IsNumeric(oldVal.Substring(c, 1)))
                retString += oldVal.Substring(c, 1)
                c += 1
            Loop
            Return retString
        Catch ex As Exception
            ' Any exception during the scan yields an empty string instead of a partial result.
            Return ""
        End Try
    End Function

    Public Function GetMax(ByVal num1 As Integer, ByVal num2 As Integer) As Integer
        ' On a tie num1 is returned, which equals num2 anyway.
        If num1 >= num2 Then
            Return num1
        Else
            Return num2
        End If
    End Function

    Public Sub blah()
        ' Builds three String-typed columns, so the integer 32 in each row is stored as text. Only
        ' the Max Ammo column is left editable in the grid.
        Dim Table As New DataTable
        Table.Columns.Add("Item Name", GetType(String))
        Table.Columns("Item Name").ReadOnly = True
        Table.Columns.Add("Item ID", GetType(String))
        Table.Columns("Item ID").ReadOnly = True
        Table.Columns.Add("Max Ammo", GetType(String))
        Table.Columns("Max Ammo").ReadOnly = False

        Table.Rows.Add("Bow", "itm_bow", 32)
        Table.Rows.Add("Crossbow", "itm_xbow", 32)
        Table.Rows.Add("Throwing Knife", "itm_knife", 32)
        panItemTest.DataTable1 = Table
        panItemTest.gridAmmo.DataSource = panItemTest.DataTable1
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

    End Sub

    Public Sub DisableAllControlsNew()
        ' Searches only three levels: UserControls on the form, their direct children, and
        ' children of GroupBoxes among those. NumericUpDown or CheckBox controls nested deeper
        ' keep their current Enabled state.
        For Each child As Control In Me.Controls
            If TypeOf child Is UserControl Then
                For Each grandChild As Control In child.Controls
                    If TypeOf grandChild Is NumericUpDown Or TypeOf grandChild Is CheckBox Then
                        grandChild.Enabled = False
                    Else
                        If TypeOf grandChild Is GroupBox Then
                            For Each greatgrandChild As Control In grandChild.Controls
                                If TypeOf greatgrandChild Is NumericUpDown Or TypeOf greatgrandChild Is CheckBox Then
                                    greatgrandChild.Enabled = False
                                End If
                            Next
                        End If
                    End If
                Next
            End If
        Next
        ' This label is not reached by the loop above, so it is disabled by name.
        panFactionColors.lblPlayerFactionColor.Enabled = False
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DataGridView1.Visible = False Then
            DataGridView1.Visible = True
            ' BringToFront is called only when showing, so the grid draws above controls that
            ' overlap it.
            DataGridView1.BringToFront()
        Else
            DataGridView1.Visible = False
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim origFolder As String = "E:\Steam\steamapps\common\mountblade warband\Modules\Native\"
        Dim tweakFolder As String = "E:\Steam\steamapps\common\mountblade warband\Modules\Native - TEST 5.0\"
        RestoreOriginalFiles(origFolder, tweakFolder)
    End Sub

    Private Sub RestoreOriginalFiles(ByVal originalFolder As String, ByVal tweakFolder As String)
        ' Directory.GetFiles lists only top-level files, so subfolders are not copied.
        Dim files() As String = Directory.GetFiles(originalFolder)
        Dim filename As String
        Dim i As Integer = 0, n As Integer
        ' i stays 0. An empty folder gives UBound of -1, so the loop body never runs.
        For n = i To UBound(files)
            ' Takes the text after the last backslash, e.g. "C:\a\b.txt" becomes "b.txt".
            ' tweakFolder must end with a separator, because the name is appended directly.
            filename = Mid(files(n), InStrRev(files(n), "\") + 1)
            ' The True argument overwrites files that already exist in tweakFolder.
            File.Copy(files(n), tweakFolder & filename, True)
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenTweakViewer.Click
        If moduleLoaded = True Then
            ' The list must be rebuilt before ShowDialog so it reflects the current grid contents.
            SetupTweakViewer()
            TweakViewer.ShowDialog(Me)
        Else
            MsgBox("No module has been loaded! Please click the ""Load Module"" button in the upper-right of this program and select the module you would like to tweak.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub SetupTweakViewer()
        TweakViewer.lstTweaks.Items.Clear()
        For Each Row As DataGridViewRow In DataGridView1.Rows
            ' Rows whose Original value is DBNull or an empty string are left out of the viewer
            ' list.
            If Not IsDBNull(Row.Cells("Original value").Value) Then
                Dim readString As String = CStr(Row.Cells("Original value").Value)
                If Not readString = "" Then
                    TweakViewer.lstTweaks.Items.Add(Row.Cells("Tweak Name").Value)
                End If
            End If
        Next
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportAll.Click
        If moduleLoaded = True Then
            ' Export runs only after a module is loaded, matching the other guarded actions.
            DatabaseTest.ExportTweaks()
        Else
            MsgBox("No module has been loaded! Please click the ""Load Module"" button in the upper-right of this program and select the module you would like to tweak.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        If moduleLoaded = True Then
            ' A new importer is created on every click, so no importer state carries over between
            ' imports.
            Dim tweakImporter As New TweakImporter
            tweakImporter.MasterTweakImporter()
        Else
            MsgBox("No module has been loaded! Please click the ""Load Module"" button in the upper-right of this program and select the module you would like to tweak.", MsgBoxStyle.Exclamation)
        End If
    End Sub
End Class
End Namespace
