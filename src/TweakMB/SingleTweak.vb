' Wraps one row of the tweak table and finds the form control that edits it. The constructor
' copies each column, whose name it takes from a TweakLibrary, into a private field, putting "",
' -1 or False where the cell is DBNull, and the read-only properties hand those copies back.
' GetCurrentControlValue walks a chain: GetPanelObject finds the UserControl on frmMain named by
' the panel name, GetControlObject finds the named control inside it, and the control's type then
' picks how its value becomes a string, with GetGridValue handling grid rows. The class never
' writes back to the row.
Imports System.Windows.Forms

Namespace TweakMB
Public Class SingleTweak
    Private _tweakRow As DataRow
    Private _tweakName As String
    Private _moduleFile As String
    Private _lineID As String
    Private _fieldID As Integer
    Private _expectedFieldCount As Integer
    Private _linesToSkip As Integer
    Private _panelName As String
    Private _controlName As String
    Private _columnNameCurrent As String
    Private _columnNameDefault As String
    Private _rowName As String
    Private _ignoreLineIDs As String
    Private _isSpecial As Boolean
    ''' <summary>
    ''' These initial values are overwritten, because the constructor sets every field; -1 is the
    ''' marker it uses for a missing number and "" for missing text.
    ''' </summary>
    Private _lineIndex As Integer = -1
    Private _fieldIndex As Integer = -1
    Private _originalValue As String = ""
    Private _originalValueControl As String = ""
    Private _actualFieldCount As Integer = -1

    ''' <summary>
    ''' The library is passed ByRef but only its column-name properties are read. Each assignment
    ''' from Item relies on implicit conversion from Object, so a cell that can't convert to the
    ''' field's type, such as text in an integer column, throws InvalidCastException instead of
    ''' falling back to the default.
    ''' </summary>
    Public Sub New(ByVal tweakDataRow As DataRow, ByRef tweakDataLibrary As TweakLibrary)
        _tweakRow = tweakDataRow
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.TweakNameColumn)) Then
            _tweakName = _tweakRow.Item(tweakDataLibrary.TweakNameColumn)
        Else
            _tweakName = ""
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.LineIDColumn)) Then
            _lineID = _tweakRow.Item(tweakDataLibrary.LineIDColumn)
        Else
            _lineID = ""
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.ModuleFileColumn)) Then
            _moduleFile = _tweakRow.Item(tweakDataLibrary.ModuleFileColumn)
        Else
            _moduleFile = ""
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.FieldIDColumn)) Then
            _fieldID = _tweakRow.Item(tweakDataLibrary.FieldIDColumn)
        Else
            _fieldID = -1
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.ExpectedFieldCountsColumn)) Then
            _expectedFieldCount = _tweakRow.Item(tweakDataLibrary.ExpectedFieldCountsColumn)
        Else
            _expectedFieldCount = -1
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.LinesToSkipColumn)) Then
            _linesToSkip = _tweakRow.Item(tweakDataLibrary.LinesToSkipColumn)
        Else
            _linesToSkip = -1
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.PanelNameColumn)) Then
            _panelName = _tweakRow.Item(tweakDataLibrary.PanelNameColumn)
        Else
            _panelName = ""
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.ControlNameColumn)) Then
            _controlName = _tweakRow.Item(tweakDataLibrary.ControlNameColumn)
        Else
            _controlName = ""
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.ColumnNameInGridCurrentColumn)) Then
            _columnNameCurrent = _tweakRow.Item(tweakDataLibrary.ColumnNameInGridCurrentColumn)
        Else
            _columnNameCurrent = ""
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.ColumnNameInGridDefaultColumn)) Then
            _columnNameDefault = _tweakRow.Item(tweakDataLibrary.ColumnNameInGridDefaultColumn)
        Else
            _columnNameDefault = ""
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.RowNameInGridColumn)) Then
            _rowName = _tweakRow.Item(tweakDataLibrary.RowNameInGridColumn)
        Else
            _rowName = ""
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.IgnoreLineIDsColumn)) Then
            _ignoreLineIDs = _tweakRow.Item(tweakDataLibrary.IgnoreLineIDsColumn)
        Else
            _ignoreLineIDs = ""
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.IsSpecialColumn)) Then
            _isSpecial = _tweakRow.Item(tweakDataLibrary.IsSpecialColumn)
        Else
            _isSpecial = False
        End If
        ' Forces LineID to end in one space: "skl_trade" becomes "skl_trade ", and an empty or
        ' DBNull ID becomes " " because Right("", 1) is "". An ID that already ends in a space is
        ' left as it is, so it never gains a second one. This step must stay after _lineID is
        ' assigned.
        If Right(_lineID, 1) <> " " Then
            _lineID += " "
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.LineIndexColumn)) Then
            _lineIndex = _tweakRow.Item(tweakDataLibrary.LineIndexColumn)
        Else
            _lineIndex = -1
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.FieldIndexColumn)) Then
            _fieldIndex = _tweakRow.Item(tweakDataLibrary.FieldIndexColumn)
        Else
            _fieldIndex = -1
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.OriginalValueColumn)) Then
            _originalValue = _tweakRow.Item(tweakDataLibrary.OriginalValueColumn)
        Else
            _originalValue = ""
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.OriginalValueControlColumn)) Then
            _originalValueControl = _tweakRow.Item(tweakDataLibrary.OriginalValueControlColumn)
        Else
            _originalValueControl = ""
        End If
        If Not IsDBNull(_tweakRow.Item(tweakDataLibrary.ActualFieldCountColumn)) Then
            _actualFieldCount = _tweakRow.Item(tweakDataLibrary.ActualFieldCountColumn)
        Else
            _actualFieldCount = -1
        End If
    End Sub

    Public ReadOnly Property TweakName As String
        Get
            Return _tweakName
        End Get
    End Property

    Public ReadOnly Property LineID As String
        Get
            Return _lineID
        End Get
    End Property

    Public ReadOnly Property ModuleFileName As String
        Get
            Return _moduleFile
        End Get
    End Property

    Public ReadOnly Property FieldID As Integer
        Get
            Return _fieldID
        End Get
    End Property

    Public ReadOnly Property ExpectedFieldCount As Integer
        Get
            Return _expectedFieldCount
        End Get
    End Property

    Public ReadOnly Property LinesToSkip As Integer
        Get
            Return _linesToSkip
        End Get
    End Property

    Public ReadOnly Property PanelName As String
        Get
            Return _panelName
        End Get
    End Property

    Public ReadOnly Property ControlName As String
        Get
            Return _controlName
        End Get
    End Property

    Public ReadOnly Property ColumnNameCurrent As String
        Get
            Return _columnNameCurrent
        End Get
    End Property

    Public ReadOnly Property ColumnNameDefault As String
        Get
            Return _columnNameDefault
        End Get
    End Property

    Public ReadOnly Property IgnoreLineIDList As String
        Get
            Return _ignoreLineIDs
        End Get
    End Property

    Public ReadOnly Property IsSpecial As Boolean
        Get
            Return _isSpecial
        End Get
    End Property

    Public ReadOnly Property RowName As String
        Get
            Return _rowName
        End Get
    End Property

    Public ReadOnly Property LineIndex As Integer
        Get
            Return _lineIndex
        End Get
    End Property

    Public ReadOnly Property FieldIndex As Integer
        Get
            Return _fieldIndex
        End Get
    End Property

    Public ReadOnly Property OriginalValue As String
        Get
            Return _originalValue
        End Get
    End Property

    Public ReadOnly Property OriginalValueControl As String
        Get
            Return _originalValueControl
        End Get
    End Property

    Public ReadOnly Property ActualFieldCount As Integer
        Get
            Return _actualFieldCount
        End Get
    End Property

    ''' <summary>
    ''' Searches only the direct children of frmMain and returns the first UserControl whose Name
    ''' equals PanelName, or Nothing when none does; a panel placed inside another container is not
    ''' found.
    ''' </summary>
    Public Function GetPanelObject() As UserControl
        For Each curPanel In frmMain.Controls
            If TypeOf curPanel Is UserControl Then
                If curPanel.name = _panelName Then
                    Return curPanel
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Looks through the panel's children and one level into each GroupBox, returning the first
    ''' control whose Name equals ControlName. A GroupBox is only searched, never matched by its own
    ''' name, and controls nested deeper than one GroupBox are not reached. Returns Nothing when the
    ''' panel or the control is missing.
    ''' </summary>
    Public Function GetControlObject() As Control
        Dim curPanel As UserControl = GetPanelObject()
        If Not curPanel Is Nothing Then
            For Each tweakControl In curPanel.Controls
                If TypeOf tweakControl Is GroupBox Then
                    For Each panelControl In tweakControl.controls
                        If panelControl.name = _controlName Then
                            Return panelControl
                        End If
                    Next
                Else
                    If tweakControl.name = _controlName Then
                        Return tweakControl
                    End If
                End If
            Next
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns "" unless the control exists, is enabled and the tweak has a non-empty
    ''' OriginalValue, so a tweak with no recorded original never reports a current value. Control
    ''' types other than the four handled here also give "".
    ''' </summary>
    Public Function GetCurrentControlValue() As String
        Dim tweakControl As Control = GetControlObject()
        Dim tweakCurrentValue As String = ""
        If Not tweakControl Is Nothing Then
            If tweakControl.Enabled And _originalValue <> "" Then
                If TypeOf (tweakControl) Is NumericUpDown Then
                    Dim curNumeric As NumericUpDown = tweakControl
                    ' The Decimal becomes text by implicit conversion, so 12.5 gives "12.5"
                    ' written with the current culture's decimal separator.
                    tweakCurrentValue = curNumeric.Value
                ElseIf TypeOf (tweakControl) Is CheckBox Then
                    Dim curCheckbox As CheckBox = tweakControl
                    tweakCurrentValue = GetChecklistValue(curCheckbox)
                ElseIf TypeOf (tweakControl) Is DataGridView Then
                    Dim curGrid As DataGridView = tweakControl
                    tweakCurrentValue = GetGridValue(curGrid)
                ElseIf TypeOf (tweakControl) Is Label Then
                    Dim faction As Label = tweakControl
                    ' The label's back colour is the value; panFactionColors turns it into a
                    ' number, which then becomes a string implicitly.
                    tweakCurrentValue = frmMain.panFactionColors.ConvertColorToInt(faction.BackColor)
                End If
            End If
        End If
        Return tweakCurrentValue

    End Function

    ''' <summary>
    ''' Maps the check state to the fixed words "Checked" or "Unchecked"; a three-state box in the
    ''' Indeterminate state counts as Checked, since Checked is true for that state.
    ''' </summary>
    Private Function GetChecklistValue(ByVal tweakControl As CheckBox) As String
        If tweakControl.Checked Then
            Return "Checked"
        Else
            Return "Unchecked"
        End If
    End Function

    ''' <summary>
    ''' Finds the grid row whose "Tweak ID" cell lists this tweak's name among comma-separated items
    ''' and returns that row's cell in the ColumnNameCurrent column. Items are compared exactly,
    ''' without trimming: in a cell "tweak_a,tweak_b" the name "tweak_b" matches, but in "tweak_a,
    ''' tweak_b" the second item is " tweak_b" and does not. The first matching row wins, and ""
    ''' comes back when no row matches.
    ''' </summary>
    Private Function GetGridValue(ByVal curGrid As DataGridView) As String
        Dim curSplit As String
        For Each curRow As DataGridViewRow In curGrid.Rows
            curSplit = curRow.Cells("Tweak ID").Value
            Dim splitItems() As String = Split(curSplit, ",")
            For i = 0 To UBound(splitItems)
                If splitItems(i) = _tweakName Then
                    Return curRow.Cells(_columnNameCurrent).Value
                End If
            Next
        Next
        Return ""
    End Function

End Class
End Namespace
