Option Strict Off
Option Explicit On

Namespace TweakMB
Partial Public Class TweakDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Add_Meet_To_Menu_VillageDataTable
        Inherits Global.System.Data.TypedTableBase(Of Add_Meet_To_Menu_VillageRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TweakDataDataSet = New TweakDataDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Add_Meet_To_Menu_VillageDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class Tavern_Keepers_Buy_PrisonersDataTable
        Inherits Global.System.Data.TypedTableBase(Of Tavern_Keepers_Buy_PrisonersRow)
        
        Private columnMod_Name As Global.System.Data.DataColumn
        
        Private columnTweak_Value As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tavern Keepers Buy Prisoners"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Tavern_Keepers_Buy_PrisonersRow
            Get
                Return CType(Me.Rows(index),Tavern_Keepers_Buy_PrisonersRow)
            End Get
        End Property
        
        Public Event Tavern_Keepers_Buy_PrisonersRowChanging As Tavern_Keepers_Buy_PrisonersRowChangeEventHandler
        
        Public Event Tavern_Keepers_Buy_PrisonersRowChanged As Tavern_Keepers_Buy_PrisonersRowChangeEventHandler
        
        Public Event Tavern_Keepers_Buy_PrisonersRowDeleting As Tavern_Keepers_Buy_PrisonersRowChangeEventHandler
        
        Public Event Tavern_Keepers_Buy_PrisonersRowDeleted As Tavern_Keepers_Buy_PrisonersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTavern_Keepers_Buy_PrisonersRow(ByVal row As Tavern_Keepers_Buy_PrisonersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTavern_Keepers_Buy_PrisonersRow(ByVal Mod_Name As String, ByVal Tweak_Value As String) As Tavern_Keepers_Buy_PrisonersRow
            Dim rowTavern_Keepers_Buy_PrisonersRow As Tavern_Keepers_Buy_PrisonersRow = CType(Me.NewRow,Tavern_Keepers_Buy_PrisonersRow)
            Dim columnValuesArray() As Object = New Object() {Mod_Name, Tweak_Value}
            rowTavern_Keepers_Buy_PrisonersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTavern_Keepers_Buy_PrisonersRow)
            Return rowTavern_Keepers_Buy_PrisonersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByMod_Name(ByVal Mod_Name As String) As Tavern_Keepers_Buy_PrisonersRow
            Return CType(Me.Rows.Find(New Object() {Mod_Name}),Tavern_Keepers_Buy_PrisonersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Tavern_Keepers_Buy_PrisonersDataTable = CType(MyBase.Clone,Tavern_Keepers_Buy_PrisonersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Tavern_Keepers_Buy_PrisonersDataTable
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
        Public Function NewTavern_Keepers_Buy_PrisonersRow() As Tavern_Keepers_Buy_PrisonersRow
            Return CType(Me.NewRow,Tavern_Keepers_Buy_PrisonersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tavern_Keepers_Buy_PrisonersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tavern_Keepers_Buy_PrisonersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Tavern_Keepers_Buy_PrisonersRowChangedEvent) Is Nothing) Then
                RaiseEvent Tavern_Keepers_Buy_PrisonersRowChanged(Me, New Tavern_Keepers_Buy_PrisonersRowChangeEvent(CType(e.Row,Tavern_Keepers_Buy_PrisonersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Tavern_Keepers_Buy_PrisonersRowChangingEvent) Is Nothing) Then
                RaiseEvent Tavern_Keepers_Buy_PrisonersRowChanging(Me, New Tavern_Keepers_Buy_PrisonersRowChangeEvent(CType(e.Row,Tavern_Keepers_Buy_PrisonersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Tavern_Keepers_Buy_PrisonersRowDeletedEvent) Is Nothing) Then
                RaiseEvent Tavern_Keepers_Buy_PrisonersRowDeleted(Me, New Tavern_Keepers_Buy_PrisonersRowChangeEvent(CType(e.Row,Tavern_Keepers_Buy_PrisonersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Tavern_Keepers_Buy_PrisonersRowDeletingEvent) Is Nothing) Then
                RaiseEvent Tavern_Keepers_Buy_PrisonersRowDeleting(Me, New Tavern_Keepers_Buy_PrisonersRowChangeEvent(CType(e.Row,Tavern_Keepers_Buy_PrisonersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTavern_Keepers_Buy_PrisonersRow(ByVal row As Tavern_Keepers_Buy_PrisonersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TweakDataDataSet = New TweakDataDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Tavern_Keepers_Buy_PrisonersDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MB_Native_1011DataTable
        Inherits Global.System.Data.TypedTableBase(Of MB_Native_1011Row)
        
        Private columnTweak_Name As Global.System.Data.DataColumn
        
        Private columnField_IDs_MB_Native_1011 As Global.System.Data.DataColumn
        
        Private columnExpected_Field_Counts_MB_Native_1011 As Global.System.Data.DataColumn
        
        Private columnLine_IDs_MB_Native_1011 As Global.System.Data.DataColumn
        
        Private columnModule_Files_MB_Native_1011 As Global.System.Data.DataColumn
        
        Private columnLines_To_Skip_MB_Native_1011 As Global.System.Data.DataColumn
        
        Private columnDefault_Values_MB_Native_1011 As Global.System.Data.DataColumn
        
        Private columnLabel_Text_MB_Native_1011 As Global.System.Data.DataColumn
        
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
            Me.TableName = "MB_Native_1011"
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
        Public ReadOnly Property Field_IDs_MB_Native_1011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField_IDs_MB_Native_1011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expected_Field_Counts_MB_Native_1011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpected_Field_Counts_MB_Native_1011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line_IDs_MB_Native_1011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine_IDs_MB_Native_1011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Module_Files_MB_Native_1011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnModule_Files_MB_Native_1011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lines_To_Skip_MB_Native_1011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLines_To_Skip_MB_Native_1011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Default_Values_MB_Native_1011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault_Values_MB_Native_1011
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Label_Text_MB_Native_1011Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabel_Text_MB_Native_1011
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MB_Native_1011Row
            Get
                Return CType(Me.Rows(index),MB_Native_1011Row)
            End Get
        End Property
        
        Public Event MB_Native_1011RowChanging As MB_Native_1011RowChangeEventHandler
        
        Public Event MB_Native_1011RowChanged As MB_Native_1011RowChangeEventHandler
        
        Public Event MB_Native_1011RowDeleting As MB_Native_1011RowChangeEventHandler
        
    End Class
    
End Class
End Namespace
