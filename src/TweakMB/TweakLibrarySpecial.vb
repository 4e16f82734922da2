' Holds a two-column table of special tweak values loaded from a data adapter and keyed on its
' first column. Columns are taken by position: the first is the tweak name and the second is the
' value.
Namespace TweakMB
Public Class TweakLibrarySpecial
    Private _specialTable As New DataTable

    Public Sub New(adapter As Object)
        _specialTable = adapter.getdata()
        _specialTable.PrimaryKey = {TweakNameColumn}

    End Sub

    Public ReadOnly Property SpecialTable As DataTable
        Get
            Return _specialTable
        End Get
    End Property

    Public ReadOnly Property TweakNameColumn As DataColumn
        Get
            Return _specialTable.Columns.Item(0)
        End Get
    End Property

    Public ReadOnly Property SpecialValueColumn As DataColumn
        Get
            Return _specialTable.Columns.Item(1)
        End Get
    End Property

End Class
End Namespace
