Option Strict Off
Option Explicit On

Namespace TweakMB
Partial Public Class TweakDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WB_Diplomacy_41_SpecialDataTable
        Inherits Global.System.Data.TypedTableBase(Of WB_Diplomacy_41_SpecialRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tweak_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTweak_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WB_Diplomacy_41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWB_Diplomacy_41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WB_Diplomacy_41_SpecialRow
            Get
                Return CType(Me.Rows(index),WB_Diplomacy_41_SpecialRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWB_Diplomacy_41_SpecialRow(ByVal row As WB_Diplomacy_41_SpecialRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWB_Diplomacy_41_SpecialRow(ByVal Tweak_Name As String, ByVal WB_Diplomacy_41 As String) As WB_Diplomacy_41_SpecialRow
            Dim rowWB_Diplomacy_41_SpecialRow As WB_Diplomacy_41_SpecialRow = CType(Me.NewRow,WB_Diplomacy_41_SpecialRow)
            Dim columnValuesArray() As Object = New Object() {Tweak_Name, WB_Diplomacy_41}
            rowWB_Diplomacy_41_SpecialRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWB_Diplomacy_41_SpecialRow)
            Return rowWB_Diplomacy_41_SpecialRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTweak_Name(ByVal Tweak_Name As String) As WB_Diplomacy_41_SpecialRow
            Return CType(Me.Rows.Find(New Object() {Tweak_Name}),WB_Diplomacy_41_SpecialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WB_Diplomacy_41_SpecialDataTable = CType(MyBase.Clone,WB_Diplomacy_41_SpecialDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WB_Diplomacy_41_SpecialDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTweak_Name = MyBase.Columns("Tweak Name")
            Me.columnWB_Diplomacy_41 = MyBase.Columns("WB_Diplomacy_41")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTweak_Name = New Global.System.Data.DataColumn("Tweak Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTweak_Name)
            Me.columnWB_Diplomacy_41 = New Global.System.Data.DataColumn("WB_Diplomacy_41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWB_Diplomacy_41)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTweak_Name}, true))
            Me.columnTweak_Name.AllowDBNull = false
            Me.columnTweak_Name.Unique = true
            Me.columnTweak_Name.MaxLength = 255
            Me.columnWB_Diplomacy_41.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWB_Diplomacy_41_SpecialRow() As WB_Diplomacy_41_SpecialRow
            Return CType(Me.NewRow,WB_Diplomacy_41_SpecialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WB_Diplomacy_41_SpecialRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WB_Diplomacy_41_SpecialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent WB_Diplomacy_41_SpecialRowChanged(Me, New WB_Diplomacy_41_SpecialRowChangeEvent(CType(e.Row,WB_Diplomacy_41_SpecialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent WB_Diplomacy_41_SpecialRowChanging(Me, New WB_Diplomacy_41_SpecialRowChangeEvent(CType(e.Row,WB_Diplomacy_41_SpecialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent WB_Diplomacy_41_SpecialRowDeleted(Me, New WB_Diplomacy_41_SpecialRowChangeEvent(CType(e.Row,WB_Diplomacy_41_SpecialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent WB_Diplomacy_41_SpecialRowDeleting(Me, New WB_Diplomacy_41_SpecialRowChangeEvent(CType(e.Row,WB_Diplomacy_41_SpecialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveWB_Diplomacy_41_SpecialRow(ByVal row As WB_Diplomacy_41_SpecialRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TweakDataDataSet = New TweakDataDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "WB_Diplomacy_41_SpecialDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class WB_SoD_390DataTable
        Inherits Global.System.Data.TypedTableBase(Of WB_SoD_390Row)
        
        Private columnTweak_Name As Global.System.Data.DataColumn
        
        Private columnField_IDs_WB_SoD_390 As Global.System.Data.DataColumn
        
        Private columnExpected_Field_Counts_WB_SoD_390 As Global.System.Data.DataColumn
        
        Private columnLine_IDs_WB_SoD_390 As Global.System.Data.DataColumn
        
        Private columnModule_Files_WB_SoD_390 As Global.System.Data.DataColumn
        
        Private columnLines_To_Skip_WB_SoD_390 As Global.System.Data.DataColumn
        
        Private columnDefault_Values_WB_SoD_390 As Global.System.Data.DataColumn
        
        Private columnLabel_Text_WB_SoD_390 As Global.System.Data.DataColumn
        
        Private columnIgnore_Line_IDs As Global.System.Data.DataColumn
        
        Private columnPanel_Name As Global.System.Data.DataColumn
        
        Private columnControl_Name As Global.System.Data.DataColumn
        
        Private columnRow_Name As Global.System.Data.DataColumn
        
        Private columnColumn_Name_Current As Global.System.Data.DataColumn
        
        Private columnColumn_Name_Default As Global.System.Data.DataColumn
        
        Private columnIs_Special As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WB_SoD_390"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tweak_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTweak_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Field_IDs_WB_SoD_390Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField_IDs_WB_SoD_390
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expected_Field_Counts_WB_SoD_390Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpected_Field_Counts_WB_SoD_390
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line_IDs_WB_SoD_390Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine_IDs_WB_SoD_390
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Module_Files_WB_SoD_390Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnModule_Files_WB_SoD_390
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lines_To_Skip_WB_SoD_390Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLines_To_Skip_WB_SoD_390
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Default_Values_WB_SoD_390Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault_Values_WB_SoD_390
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Label_Text_WB_SoD_390Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabel_Text_WB_SoD_390
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ignore_Line_IDsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIgnore_Line_IDs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Panel_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPanel_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Control_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRow_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column_Name_CurrentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn_Name_Current
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Column_Name_DefaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumn_Name_Default
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Is_SpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIs_Special
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As WB_SoD_390Row
            Get
                Return CType(Me.Rows(index),WB_SoD_390Row)
            End Get
        End Property
        
        Public Event WB_SoD_390RowChanging As WB_SoD_390RowChangeEventHandler
        
        Public Event WB_SoD_390RowChanged As WB_SoD_390RowChangeEventHandler
        
        Public Event WB_SoD_390RowDeleting As WB_SoD_390RowChangeEventHandler
        
        Public Event WB_SoD_390RowDeleted As WB_SoD_390RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWB_SoD_390Row(ByVal row As WB_SoD_390Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWB_SoD_390Row( _
                    ByVal Tweak_Name As String,  _
                    ByVal Field_IDs_WB_SoD_390 As Integer,  _
                    ByVal Expected_Field_Counts_WB_SoD_390 As Integer,  _
                    ByVal Line_IDs_WB_SoD_390 As String,  _
                    ByVal Module_Files_WB_SoD_390 As String,  _
                    ByVal Lines_To_Skip_WB_SoD_390 As Double,  _
                    ByVal Default_Values_WB_SoD_390 As String,  _
                    ByVal Label_Text_WB_SoD_390 As String,  _
                    ByVal Ignore_Line_IDs As String,  _
                    ByVal Panel_Name As String,  _
                    ByVal Control_Name As String,  _
                    ByVal Row_Name As String,  _
                    ByVal Column_Name_Current As String,  _
                    ByVal Column_Name_Default As String,  _
                    ByVal Is_Special As Boolean) As WB_SoD_390Row
            Dim rowWB_SoD_390Row As WB_SoD_390Row = CType(Me.NewRow,WB_SoD_390Row)
            Dim columnValuesArray() As Object = New Object() {Tweak_Name, Field_IDs_WB_SoD_390, Expected_Field_Counts_WB_SoD_390, Line_IDs_WB_SoD_390, Module_Files_WB_SoD_390, Lines_To_Skip_WB_SoD_390, Default_Values_WB_SoD_390, Label_Text_WB_SoD_390, Ignore_Line_IDs, Panel_Name, Control_Name, Row_Name, Column_Name_Current, Column_Name_Default, Is_Special}
            rowWB_SoD_390Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowWB_SoD_390Row)
            Return rowWB_SoD_390Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WB_SoD_390DataTable = CType(MyBase.Clone,WB_SoD_390DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WB_SoD_390DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTweak_Name = MyBase.Columns("Tweak Name")
            Me.columnField_IDs_WB_SoD_390 = MyBase.Columns("Field IDs_WB_SoD_390")
            Me.columnExpected_Field_Counts_WB_SoD_390 = MyBase.Columns("Expected Field Counts_WB_SoD_390")
            Me.columnLine_IDs_WB_SoD_390 = MyBase.Columns("Line IDs_WB_SoD_390")
            Me.columnModule_Files_WB_SoD_390 = MyBase.Columns("Module Files_WB_SoD_390")
            Me.columnLines_To_Skip_WB_SoD_390 = MyBase.Columns("Lines To Skip_WB_SoD_390")
            Me.columnDefault_Values_WB_SoD_390 = MyBase.Columns("Default Values_WB_SoD_390")
            Me.columnLabel_Text_WB_SoD_390 = MyBase.Columns("Label Text_WB_SoD_390")
            Me.columnIgnore_Line_IDs = MyBase.Columns("Ignore Line IDs")
            Me.columnPanel_Name = MyBase.Columns("Panel Name")
            Me.columnControl_Name = MyBase.Columns("Control Name")
            Me.columnRow_Name = MyBase.Columns("Row Name")
            Me.columnColumn_Name_Current = MyBase.Columns("Column Name Current")
            Me.columnColumn_Name_Default = MyBase.Columns("Column Name Default")
            Me.columnIs_Special = MyBase.Columns("Is Special")
        End Sub
        
    End Class
    
End Class
End Namespace
