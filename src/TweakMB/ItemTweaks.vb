Namespace TweakMB
''' <summary>
''' Loads the lines of the "Item_Kinds" module file into the DataTables behind gridAmmo and
''' gridReload, as frmMain.GetITEM_KINDSValuesTEST did for the older grids.
''' </summary>
Public Class ItemTweaks

    ''' <summary>
    ''' Each ammo or reload item line becomes one row. The row stores the line index i and the raw
    ''' Split(" ") index of the amount, which is where AmmoTweaksWriter writes a changed amount.
    ''' </summary>
    Public Sub MasterItems(ByVal moduleLines() As String)

        Dim itemData As Item
        Dim i As Integer
        Dim lineIn As String

        Dim ammoTable As DataTable = frmMain.panItemTest.gridAmmo.DataSource
        Dim reloadTable As DataTable = frmMain.panReloadTest.gridReload.DataSource
        For i = 0 To UBound(moduleLines)
            lineIn = moduleLines(i)
            If InStr(lineIn, "itm_") > 0 Then
                itemData = GetItemData(lineIn)
                ' The type is the low byte of item_props. Other types add no row.
                Select Case itemData.TypeFlag
                    Case 5, 6, 10, 18
                        ammoTable.Rows.Add(itemData.ItemName, itemData.ItemID, i, itemData.FieldIndex, GetItemType(itemData.TypeFlag), itemData.Amount, itemData.Amount)
                    Case 9, 16, 17
                        reloadTable.Rows.Add(itemData.ItemName, itemData.ItemID, i, itemData.FieldIndex, GetItemType(itemData.TypeFlag), itemData.Amount, itemData.Amount)
                End Select
            End If
        Next
    End Sub

    ''' <summary>
    ''' Fields 1 and 2 give ID and name. item_props lies two fields after the last field that is
    ''' not numeric, and the amount (max ammo or shots per load) is the third field from the end.
    ''' TypeFlag stays 0 on a line with no such field.
    ''' </summary>
    Private Function GetItemData(ByVal line As String) As Item
        Dim itemData As Item
        Dim fieldCount As Integer = DatabaseTest.GetActualFieldCountSpecial(line)
        Dim curField As Integer = fieldCount

        While curField >= 1
            If IsNumeric(DatabaseTest.FindTweakValueInLineSpecial(curField, line)) = False Then
                ' And 255 keeps the low 8 bits, e.g. 261 gives 5.
                itemData.TypeFlag = CLng(DatabaseTest.FindTweakValueInLineSpecial(curField + 2, line)) And 255
                Exit While
            End If
            curField -= 1
        End While

        itemData.ItemID = DatabaseTest.FindTweakValueInLineSpecial(1, line)
        itemData.ItemName = Replace(DatabaseTest.FindTweakValueInLineSpecial(2, line), "_", " ")
        itemData.Amount = DatabaseTest.FindTweakValueInLineSpecial(fieldCount - 2, line)
        itemData.FieldIndex = DatabaseTest.FindFieldIDInLineSpecial(line, fieldCount - 2)
        Return itemData
    End Function

    Private Function GetItemType(ByVal typeFlag As Integer) As String
        Select Case typeFlag
            Case 5
                Return "Arrow"
            Case 6
                Return "Bolt"
            Case 10
                Return "Thrown"
            Case 18
                Return "Bullet"
            Case 9
                Return "Crossbow"
            Case 16
                Return "Pistol"
            Case 17
                Return "Musket"
            Case Else
                Return "Unknown"
        End Select
    End Function

    Public Structure Item
        Dim ItemID As String
        Dim ItemName As String
        Dim TypeFlag As Integer
        Dim Amount As String
        Dim FieldIndex As Integer
    End Structure
End Class
End Namespace
