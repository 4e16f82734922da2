Option Strict Off
Option Explicit On

Namespace TweakMB
Partial Public Class TweakDataDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Add_Meet_To_Menu_TownDataTable
        Inherits Global.System.Data.TypedTableBase(Of Add_Meet_To_Menu_TownRow)
        
        Private columnMod_Name As Global.System.Data.DataColumn
        
        Private columnTweak_Value As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Add Meet To Menu Town"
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
        Public ReadOnly Property Mod_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMod_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tweak_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTweak_Value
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Add_Meet_To_Menu_TownRow
            Get
                Return CType(Me.Rows(index),Add_Meet_To_Menu_TownRow)
            End Get
        End Property
        
        Public Event Add_Meet_To_Menu_TownRowChanging As Add_Meet_To_Menu_TownRowChangeEventHandler
        
        Public Event Add_Meet_To_Menu_TownRowChanged As Add_Meet_To_Menu_TownRowChangeEventHandler
        
        Public Event Add_Meet_To_Menu_TownRowDeleting As Add_Meet_To_Menu_TownRowChangeEventHandler
        
        Public Event Add_Meet_To_Menu_TownRowDeleted As Add_Meet_To_Menu_TownRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAdd_Meet_To_Menu_TownRow(ByVal row As Add_Meet_To_Menu_TownRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAdd_Meet_To_Menu_TownRow(ByVal Mod_Name As String, ByVal Tweak_Value As String) As Add_Meet_To_Menu_TownRow
            Dim rowAdd_Meet_To_Menu_TownRow As Add_Meet_To_Menu_TownRow = CType(Me.NewRow,Add_Meet_To_Menu_TownRow)
            Dim columnValuesArray() As Object = New Object() {Mod_Name, Tweak_Value}
            rowAdd_Meet_To_Menu_TownRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAdd_Meet_To_Menu_TownRow)
            Return rowAdd_Meet_To_Menu_TownRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMod_Name(ByVal Mod_Name As String) As Add_Meet_To_Menu_TownRow
            Return CType(Me.Rows.Find(New Object() {Mod_Name}),Add_Meet_To_Menu_TownRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Add_Meet_To_Menu_TownDataTable = CType(MyBase.Clone,Add_Meet_To_Menu_TownDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Add_Meet_To_Menu_TownDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMod_Name = MyBase.Columns("Mod Name")
            Me.columnTweak_Value = MyBase.Columns("Tweak Value")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMod_Name = New Global.System.Data.DataColumn("Mod Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMod_Name)
            Me.columnTweak_Value = New Global.System.Data.DataColumn("Tweak Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTweak_Value)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMod_Name}, true))
            Me.columnMod_Name.AllowDBNull = false
            Me.columnMod_Name.Unique = true
            Me.columnMod_Name.MaxLength = 255
            Me.columnTweak_Value.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAdd_Meet_To_Menu_TownRow() As Add_Meet_To_Menu_TownRow
            Return CType(Me.NewRow,Add_Meet_To_Menu_TownRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Add_Meet_To_Menu_TownRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Add_Meet_To_Menu_TownRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Add_Meet_To_Menu_TownRowChanged(Me, New Add_Meet_To_Menu_TownRowChangeEvent(CType(e.Row,Add_Meet_To_Menu_TownRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Add_Meet_To_Menu_TownRowChanging(Me, New Add_Meet_To_Menu_TownRowChangeEvent(CType(e.Row,Add_Meet_To_Menu_TownRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Add_Meet_To_Menu_TownRowDeleted(Me, New Add_Meet_To_Menu_TownRowChangeEvent(CType(e.Row,Add_Meet_To_Menu_TownRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Add_Meet_To_Menu_TownRowDeleting(Me, New Add_Meet_To_Menu_TownRowChangeEvent(CType(e.Row,Add_Meet_To_Menu_TownRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAdd_Meet_To_Menu_TownRow(ByVal row As Add_Meet_To_Menu_TownRow)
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
            attribute2.FixedValue = "Add_Meet_To_Menu_TownDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Add_Meet_To_Menu_VillageDataTable
        Inherits Global.System.Data.TypedTableBase(Of Add_Meet_To_Menu_VillageRow)
        
        Private columnMod_Name As Global.System.Data.DataColumn
        
        Private columnTweak_Value As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Add Meet To Menu Village"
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
        Public ReadOnly Property Mod_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMod_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tweak_ValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTweak_Value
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Add_Meet_To_Menu_VillageRow
            Get
                Return CType(Me.Rows(index),Add_Meet_To_Menu_VillageRow)
            End Get
        End Property
        
        Public Event Add_Meet_To_Menu_VillageRowChanging As Add_Meet_To_Menu_VillageRowChangeEventHandler
        
        Public Event Add_Meet_To_Menu_VillageRowChanged As Add_Meet_To_Menu_VillageRowChangeEventHandler
        
        Public Event Add_Meet_To_Menu_VillageRowDeleting As Add_Meet_To_Menu_VillageRowChangeEventHandler
        
        Public Event Add_Meet_To_Menu_VillageRowDeleted As Add_Meet_To_Menu_VillageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAdd_Meet_To_Menu_VillageRow(ByVal row As Add_Meet_To_Menu_VillageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAdd_Meet_To_Menu_VillageRow(ByVal Mod_Name As String, ByVal Tweak_Value As String) As Add_Meet_To_Menu_VillageRow
            Dim rowAdd_Meet_To_Menu_VillageRow As Add_Meet_To_Menu_VillageRow = CType(Me.NewRow,Add_Meet_To_Menu_VillageRow)
            Dim columnValuesArray() As Object = New Object() {Mod_Name, Tweak_Value}
            rowAdd_Meet_To_Menu_VillageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAdd_Meet_To_Menu_VillageRow)
            Return rowAdd_Meet_To_Menu_VillageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMod_Name(ByVal Mod_Name As String) As Add_Meet_To_Menu_VillageRow
            Return CType(Me.Rows.Find(New Object() {Mod_Name}),Add_Meet_To_Menu_VillageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Add_Meet_To_Menu_VillageDataTable = CType(MyBase.Clone,Add_Meet_To_Menu_VillageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Add_Meet_To_Menu_VillageDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMod_Name = MyBase.Columns("Mod Name")
            Me.columnTweak_Value = MyBase.Columns("Tweak Value")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMod_Name = New Global.System.Data.DataColumn("Mod Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMod_Name)
            Me.columnTweak_Value = New Global.System.Data.DataColumn("Tweak Value", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTweak_Value)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMod_Name}, true))
            Me.columnMod_Name.AllowDBNull = false
            Me.columnMod_Name.Unique = true
            Me.columnMod_Name.MaxLength = 255
            Me.columnTweak_Value.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAdd_Meet_To_Menu_VillageRow() As Add_Meet_To_Menu_VillageRow
            Return CType(Me.NewRow,Add_Meet_To_Menu_VillageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Add_Meet_To_Menu_VillageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Add_Meet_To_Menu_VillageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Add_Meet_To_Menu_VillageRowChanged(Me, New Add_Meet_To_Menu_VillageRowChangeEvent(CType(e.Row,Add_Meet_To_Menu_VillageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Add_Meet_To_Menu_VillageRowChanging(Me, New Add_Meet_To_Menu_VillageRowChangeEvent(CType(e.Row,Add_Meet_To_Menu_VillageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Add_Meet_To_Menu_VillageRowDeleted(Me, New Add_Meet_To_Menu_VillageRowChangeEvent(CType(e.Row,Add_Meet_To_Menu_VillageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Add_Meet_To_Menu_VillageRowDeleting(Me, New Add_Meet_To_Menu_VillageRowChangeEvent(CType(e.Row,Add_Meet_To_Menu_VillageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAdd_Meet_To_Menu_VillageRow(ByVal row As Add_Meet_To_Menu_VillageRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
