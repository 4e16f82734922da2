' Wraps the tweak definition table loaded from a data adapter and gives access to its columns by
' name. The constructor fills the table, keys it on the tweak name column and appends five working
' columns. Each column property then resolves its column by name through FindColumn every time it
' is read. Other code reaches the rows through TweakTable and the columns through these
' properties.
Namespace TweakMB
Public Class TweakLibrary
    Private _tweakTable As New DataTable

    ''' <summary>
    ''' adapter is late-bound, so any object whose getdata returns a DataTable works. The key is set
    ''' before the extra columns are added, so only Tweak Name has to come from the adapter;
    ''' duplicate tweak names make setting the key throw.
    ''' </summary>
    Public Sub New(adapter As Object)
        _tweakTable = adapter.getdata()
        _tweakTable.PrimaryKey = {TweakNameColumn}
        Call AddNewTweakDataColumns()
    End Sub

    Public ReadOnly Property TweakTable As DataTable
        Get
            Return _tweakTable
        End Get
    End Property

    Public ReadOnly Property ControlNameColumn As DataColumn
        Get
            Return FindColumn("Control Name")
        End Get
    End Property

    Public ReadOnly Property DefaultValueColumn As DataColumn
        Get
            Return FindColumn("Default Values")
        End Get
    End Property

    Public ReadOnly Property ExpectedFieldCountsColumn As DataColumn
        Get
            Return FindColumn("Expected Field Counts")
        End Get
    End Property

    Public ReadOnly Property FieldIDColumn As DataColumn
        Get
            Return FindColumn("Field IDs")
        End Get
    End Property

    Public ReadOnly Property LabelNameColumn As DataColumn
        Get
            Return FindColumn("Label Name")
        End Get
    End Property

    Public ReadOnly Property LabelTextColumn As DataColumn
        Get
            Return FindColumn("Label Text")
        End Get
    End Property

    ''' <summary>
    ''' FindColumn matches substrings, and Ignore Line IDs also contains Line IDs, so this returns
    ''' whichever of the two comes first in the adapter's column order.
    ''' </summary>
    Public ReadOnly Property LineIDColumn As DataColumn
        Get
            Return FindColumn("Line IDs")
        End Get
    End Property

    Public ReadOnly Property ModuleFileColumn As DataColumn
        Get
            Return FindColumn("Module Files")
        End Get
    End Property

    Public ReadOnly Property PanelNameColumn As DataColumn
        Get
            Return FindColumn("Panel Name")
        End Get
    End Property

    Public ReadOnly Property TweakNameColumn As DataColumn
        Get
            Return FindColumn("Tweak Name")
        End Get
    End Property

    ''' <summary>
    ''' FindColumn("Original Value") also matches Original Value Control, but it returns Original
    ''' Value because AddNewTweakDataColumns adds that column first.
    ''' </summary>
    Public ReadOnly Property OriginalValueColumn As DataColumn
        Get
            Return FindColumn("Original Value")
        End Get
    End Property

    Public ReadOnly Property OriginalValueControlColumn As DataColumn
        Get
            Return FindColumn("Original Value Control")
        End Get
    End Property

    Public ReadOnly Property LineIndexColumn As DataColumn
        Get
            Return FindColumn("Line Index")
        End Get
    End Property

    Public ReadOnly Property FieldIndexColumn As DataColumn
        Get
            Return FindColumn("Field Index")
        End Get
    End Property

    Public ReadOnly Property LinesToSkipColumn As DataColumn
        Get
            Return FindColumn("Lines To Skip")
        End Get
    End Property

    Public ReadOnly Property ActualFieldCountColumn As DataColumn
        Get
            Return FindColumn("Actual Field Count")
        End Get
    End Property

    Public ReadOnly Property ColumnNameInGridCurrentColumn As DataColumn
        Get
            Return FindColumn("Column Name Current")
        End Get
    End Property

    Public ReadOnly Property ColumnNameInGridDefaultColumn As DataColumn
        Get
            Return FindColumn("Column Name Default")
        End Get
    End Property

    Public ReadOnly Property RowNameInGridColumn As DataColumn
        Get
            Return FindColumn("Row Name")
        End Get
    End Property

    Public ReadOnly Property IgnoreLineIDsColumn As DataColumn
        Get
            Return FindColumn("Ignore Line IDs")
        End Get
    End Property

    Public ReadOnly Property IsSpecialColumn As DataColumn
        Get
            Return FindColumn("Is Special")
        End Get
    End Property

    ''' <summary>
    ''' Columns added by name alone are String columns; they start empty on every row and sit after
    ''' the adapter's columns.
    ''' </summary>
    Private Sub AddNewTweakDataColumns()
        _tweakTable.Columns.Add("Line Index")
        _tweakTable.Columns.Add("Field Index")
        _tweakTable.Columns.Add("Actual Field Count")
        _tweakTable.Columns.Add("Original Value")
        _tweakTable.Columns.Add("Original Value Control")
    End Sub

    ''' <summary>
    ''' A linear scan that returns the first column whose name contains the text, or Nothing when no
    ''' column does.
    ''' </summary>
    Private Function FindColumn(ByVal nameOfColumn As String) As DataColumn

        For Each curColumn As DataColumn In _tweakTable.Columns
            If InStr(curColumn.ColumnName, nameOfColumn) > 0 Then

                Return curColumn
            End If
        Next

        Return Nothing
    End Function

End Class
End Namespace
