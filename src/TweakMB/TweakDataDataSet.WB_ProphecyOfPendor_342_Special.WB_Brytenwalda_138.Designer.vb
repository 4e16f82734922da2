Namespace TweakMB
Partial Public Class TweakDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WB_ProphecyOfPendor_342_SpecialDataTable
        Inherits Global.System.Data.TypedTableBase(Of WB_ProphecyOfPendor_342_SpecialRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWB_ProphecyOfPendor_342_SpecialRow(ByVal Tweak_Name As String, ByVal WB_PoP_342 As String) As WB_ProphecyOfPendor_342_SpecialRow
            Dim rowWB_ProphecyOfPendor_342_SpecialRow As WB_ProphecyOfPendor_342_SpecialRow = CType(Me.NewRow,WB_ProphecyOfPendor_342_SpecialRow)
            Dim columnValuesArray() As Object = New Object() {Tweak_Name, WB_PoP_342}
            rowWB_ProphecyOfPendor_342_SpecialRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWB_ProphecyOfPendor_342_SpecialRow)
            Return rowWB_ProphecyOfPendor_342_SpecialRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTweak_Name(ByVal Tweak_Name As String) As WB_ProphecyOfPendor_342_SpecialRow
            Return CType(Me.Rows.Find(New Object() {Tweak_Name}),WB_ProphecyOfPendor_342_SpecialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WB_ProphecyOfPendor_342_SpecialDataTable = CType(MyBase.Clone,WB_ProphecyOfPendor_342_SpecialDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WB_ProphecyOfPendor_342_SpecialDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTweak_Name = MyBase.Columns("Tweak Name")
            Me.columnWB_PoP_342 = MyBase.Columns("WB_PoP_342")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTweak_Name = New Global.System.Data.DataColumn("Tweak Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTweak_Name)
            Me.columnWB_PoP_342 = New Global.System.Data.DataColumn("WB_PoP_342", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWB_PoP_342)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTweak_Name}, true))
            Me.columnTweak_Name.AllowDBNull = false
            Me.columnTweak_Name.Unique = true
            Me.columnTweak_Name.MaxLength = 255
            Me.columnWB_PoP_342.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWB_ProphecyOfPendor_342_SpecialRow() As WB_ProphecyOfPendor_342_SpecialRow
            Return CType(Me.NewRow,WB_ProphecyOfPendor_342_SpecialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WB_ProphecyOfPendor_342_SpecialRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WB_ProphecyOfPendor_342_SpecialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent WB_ProphecyOfPendor_342_SpecialRowChanged(Me, New WB_ProphecyOfPendor_342_SpecialRowChangeEvent(CType(e.Row,WB_ProphecyOfPendor_342_SpecialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent WB_ProphecyOfPendor_342_SpecialRowChanging(Me, New WB_ProphecyOfPendor_342_SpecialRowChangeEvent(CType(e.Row,WB_ProphecyOfPendor_342_SpecialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent WB_ProphecyOfPendor_342_SpecialRowDeleted(Me, New WB_ProphecyOfPendor_342_SpecialRowChangeEvent(CType(e.Row,WB_ProphecyOfPendor_342_SpecialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent WB_ProphecyOfPendor_342_SpecialRowDeleting(Me, New WB_ProphecyOfPendor_342_SpecialRowChangeEvent(CType(e.Row,WB_ProphecyOfPendor_342_SpecialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveWB_ProphecyOfPendor_342_SpecialRow(ByVal row As WB_ProphecyOfPendor_342_SpecialRow)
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
            attribute2.FixedValue = "WB_ProphecyOfPendor_342_SpecialDataTable"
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
    Partial Public Class WB_Brytenwalda_138DataTable
        Inherits Global.System.Data.TypedTableBase(Of WB_Brytenwalda_138Row)
        
        Private columnTweak_Name As Global.System.Data.DataColumn
        
        Private columnField_IDs_WB_Brytenwalda_138 As Global.System.Data.DataColumn
        
        Private columnExpected_Field_Counts_WB_Brytenwalda_138 As Global.System.Data.DataColumn
        
        Private columnLine_IDs_WB_Brytenwalda_138 As Global.System.Data.DataColumn
        
        Private columnModule_Files_WB_Brytenwalda_138 As Global.System.Data.DataColumn
        
        Private columnLines_To_Skip_WB_Brytenwalda_138 As Global.System.Data.DataColumn
        
        Private columnDefault_Values_WB_Brytenwalda_138 As Global.System.Data.DataColumn
        
        Private columnLabel_Text_WB_Brytenwalda_138 As Global.System.Data.DataColumn
        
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
            Me.TableName = "WB_Brytenwalda_138"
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
        Public ReadOnly Property Field_IDs_WB_Brytenwalda_138Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField_IDs_WB_Brytenwalda_138
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expected_Field_Counts_WB_Brytenwalda_138Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpected_Field_Counts_WB_Brytenwalda_138
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line_IDs_WB_Brytenwalda_138Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine_IDs_WB_Brytenwalda_138
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Module_Files_WB_Brytenwalda_138Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnModule_Files_WB_Brytenwalda_138
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lines_To_Skip_WB_Brytenwalda_138Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLines_To_Skip_WB_Brytenwalda_138
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Default_Values_WB_Brytenwalda_138Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault_Values_WB_Brytenwalda_138
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Label_Text_WB_Brytenwalda_138Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabel_Text_WB_Brytenwalda_138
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As WB_Brytenwalda_138Row
            Get
                Return CType(Me.Rows(index),WB_Brytenwalda_138Row)
            End Get
        End Property
        
        Public Event WB_Brytenwalda_138RowChanging As WB_Brytenwalda_138RowChangeEventHandler
        
        Public Event WB_Brytenwalda_138RowChanged As WB_Brytenwalda_138RowChangeEventHandler
        
        Public Event WB_Brytenwalda_138RowDeleting As WB_Brytenwalda_138RowChangeEventHandler
        
        Public Event WB_Brytenwalda_138RowDeleted As WB_Brytenwalda_138RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWB_Brytenwalda_138Row(ByVal row As WB_Brytenwalda_138Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWB_Brytenwalda_138Row( _
                    ByVal Tweak_Name As String,  _
                    ByVal Field_IDs_WB_Brytenwalda_138 As Double,  _
                    ByVal Expected_Field_Counts_WB_Brytenwalda_138 As Double,  _
                    ByVal Line_IDs_WB_Brytenwalda_138 As String,  _
                    ByVal Module_Files_WB_Brytenwalda_138 As String,  _
                    ByVal Lines_To_Skip_WB_Brytenwalda_138 As Double,  _
                    ByVal Default_Values_WB_Brytenwalda_138 As String,  _
                    ByVal Label_Text_WB_Brytenwalda_138 As String,  _
                    ByVal Ignore_Line_IDs As String,  _
                    ByVal Panel_Name As String,  _
                    ByVal Control_Name As String,  _
                    ByVal Row_Name As String,  _
                    ByVal Column_Name_Current As String,  _
                    ByVal Column_Name_Default As String,  _
                    ByVal Is_Special As Boolean) As WB_Brytenwalda_138Row
            Dim rowWB_Brytenwalda_138Row As WB_Brytenwalda_138Row = CType(Me.NewRow,WB_Brytenwalda_138Row)
            Dim columnValuesArray() As Object = New Object() {Tweak_Name, Field_IDs_WB_Brytenwalda_138, Expected_Field_Counts_WB_Brytenwalda_138, Line_IDs_WB_Brytenwalda_138, Module_Files_WB_Brytenwalda_138, Lines_To_Skip_WB_Brytenwalda_138, Default_Values_WB_Brytenwalda_138, Label_Text_WB_Brytenwalda_138, Ignore_Line_IDs, Panel_Name, Control_Name, Row_Name, Column_Name_Current, Column_Name_Default, Is_Special}
            rowWB_Brytenwalda_138Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowWB_Brytenwalda_138Row)
            Return rowWB_Brytenwalda_138Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WB_Brytenwalda_138DataTable = CType(MyBase.Clone,WB_Brytenwalda_138DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WB_Brytenwalda_138DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTweak_Name = MyBase.Columns("Tweak Name")
            Me.columnField_IDs_WB_Brytenwalda_138 = MyBase.Columns("Field IDs_WB_Brytenwalda_138")
            Me.columnExpected_Field_Counts_WB_Brytenwalda_138 = MyBase.Columns("Expected Field Counts_WB_Brytenwalda_138")
            Me.columnLine_IDs_WB_Brytenwalda_138 = MyBase.Columns("Line IDs_WB_Brytenwalda_138")
            Me.columnModule_Files_WB_Brytenwalda_138 = MyBase.Columns("Module Files_WB_Brytenwalda_138")
            Me.columnLines_To_Skip_WB_Brytenwalda_138 = MyBase.Columns("Lines To Skip_WB_Brytenwalda_138")
            Me.columnDefault_Values_WB_Brytenwalda_138 = MyBase.Columns("Default Values_WB_Brytenwalda_138")
            Me.columnLabel_Text_WB_Brytenwalda_138 = MyBase.Columns("Label Text_WB_Brytenwalda_138")
            Me.columnIgnore_Line_IDs = MyBase.Columns("Ignore Line IDs")
            Me.columnPanel_Name = MyBase.Columns("Panel Name")
            Me.columnControl_Name = MyBase.Columns("Control Name")
            Me.columnRow_Name = MyBase.Columns("Row Name")
            Me.columnColumn_Name_Current = MyBase.Columns("Column Name Current")
            Me.columnColumn_Name_Default = MyBase.Columns("Column Name Default")
            Me.columnIs_Special = MyBase.Columns("Is Special")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTweak_Name = New Global.System.Data.DataColumn("Tweak Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTweak_Name)
            Me.columnField_IDs_WB_Brytenwalda_138 = New Global.System.Data.DataColumn("Field IDs_WB_Brytenwalda_138", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField_IDs_WB_Brytenwalda_138)
            Me.columnExpected_Field_Counts_WB_Brytenwalda_138 = New Global.System.Data.DataColumn("Expected Field Counts_WB_Brytenwalda_138", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpected_Field_Counts_WB_Brytenwalda_138)
            Me.columnLine_IDs_WB_Brytenwalda_138 = New Global.System.Data.DataColumn("Line IDs_WB_Brytenwalda_138", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine_IDs_WB_Brytenwalda_138)
            Me.columnModule_Files_WB_Brytenwalda_138 = New Global.System.Data.DataColumn("Module Files_WB_Brytenwalda_138", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModule_Files_WB_Brytenwalda_138)
            Me.columnLines_To_Skip_WB_Brytenwalda_138 = New Global.System.Data.DataColumn("Lines To Skip_WB_Brytenwalda_138", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLines_To_Skip_WB_Brytenwalda_138)
            Me.columnDefault_Values_WB_Brytenwalda_138 = New Global.System.Data.DataColumn("Default Values_WB_Brytenwalda_138", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault_Values_WB_Brytenwalda_138)
            Me.columnLabel_Text_WB_Brytenwalda_138 = New Global.System.Data.DataColumn("Label Text_WB_Brytenwalda_138", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabel_Text_WB_Brytenwalda_138)
            Me.columnIgnore_Line_IDs = New Global.System.Data.DataColumn("Ignore Line IDs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIgnore_Line_IDs)
            Me.columnPanel_Name = New Global.System.Data.DataColumn("Panel Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPanel_Name)
            Me.columnControl_Name = New Global.System.Data.DataColumn("Control Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControl_Name)
            Me.columnRow_Name = New Global.System.Data.DataColumn("Row Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRow_Name)
            Me.columnColumn_Name_Current = New Global.System.Data.DataColumn("Column Name Current", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn_Name_Current)
            Me.columnColumn_Name_Default = New Global.System.Data.DataColumn("Column Name Default", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumn_Name_Default)
            Me.columnIs_Special = New Global.System.Data.DataColumn("Is Special", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs_Special)
            Me.columnTweak_Name.MaxLength = 255
            Me.columnLine_IDs_WB_Brytenwalda_138.MaxLength = 255
            Me.columnModule_Files_WB_Brytenwalda_138.MaxLength = 255
            Me.columnDefault_Values_WB_Brytenwalda_138.MaxLength = 255
            Me.columnLabel_Text_WB_Brytenwalda_138.MaxLength = 255
            Me.columnIgnore_Line_IDs.MaxLength = 255
            Me.columnPanel_Name.MaxLength = 255
            Me.columnControl_Name.MaxLength = 255
            Me.columnRow_Name.MaxLength = 255
            Me.columnColumn_Name_Current.MaxLength = 255
            Me.columnColumn_Name_Default.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWB_Brytenwalda_138Row() As WB_Brytenwalda_138Row
            Return CType(Me.NewRow,WB_Brytenwalda_138Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WB_Brytenwalda_138Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WB_Brytenwalda_138Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent WB_Brytenwalda_138RowChanged(Me, New WB_Brytenwalda_138RowChangeEvent(CType(e.Row,WB_Brytenwalda_138Row), e.Action))
        End Sub
        
    End Class
    
End Class
End Namespace
