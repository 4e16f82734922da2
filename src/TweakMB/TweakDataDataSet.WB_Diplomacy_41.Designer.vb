Option Strict Off
Option Explicit On

Namespace TweakMB
Partial Public Class TweakDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WB_Floris_240_SpecialDataTable
        Inherits Global.System.Data.TypedTableBase(Of WB_Floris_240_SpecialRow)
        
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
            attribute2.FixedValue = "WB_Floris_240_SpecialDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class WB_Diplomacy_41DataTable
        Inherits Global.System.Data.TypedTableBase(Of WB_Diplomacy_41Row)
        
        Private columnTweak_Name As Global.System.Data.DataColumn
        
        Private columnField_IDs_WB_Diplomacy_41 As Global.System.Data.DataColumn
        
        Private columnExpected_Field_Counts_WB_Diplomacy_41 As Global.System.Data.DataColumn
        
        Private columnLine_IDs_WB_Diplomacy_41 As Global.System.Data.DataColumn
        
        Private columnModule_Files_WB_Diplomacy_41 As Global.System.Data.DataColumn
        
        Private columnLines_To_Skip_WB_Diplomacy_41 As Global.System.Data.DataColumn
        
        Private columnDefault_Values_WB_Diplomacy_41 As Global.System.Data.DataColumn
        
        Private columnLabel_Text_WB_Diplomacy_41 As Global.System.Data.DataColumn
        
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
            Me.TableName = "WB_Diplomacy_41"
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
        Public ReadOnly Property Field_IDs_WB_Diplomacy_41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField_IDs_WB_Diplomacy_41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expected_Field_Counts_WB_Diplomacy_41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpected_Field_Counts_WB_Diplomacy_41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Line_IDs_WB_Diplomacy_41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLine_IDs_WB_Diplomacy_41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Module_Files_WB_Diplomacy_41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnModule_Files_WB_Diplomacy_41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lines_To_Skip_WB_Diplomacy_41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLines_To_Skip_WB_Diplomacy_41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Default_Values_WB_Diplomacy_41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefault_Values_WB_Diplomacy_41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Label_Text_WB_Diplomacy_41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabel_Text_WB_Diplomacy_41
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As WB_Diplomacy_41Row
            Get
                Return CType(Me.Rows(index),WB_Diplomacy_41Row)
            End Get
        End Property
        
        Public Event WB_Diplomacy_41RowChanging As WB_Diplomacy_41RowChangeEventHandler
        
        Public Event WB_Diplomacy_41RowChanged As WB_Diplomacy_41RowChangeEventHandler
        
        Public Event WB_Diplomacy_41RowDeleting As WB_Diplomacy_41RowChangeEventHandler
        
        Public Event WB_Diplomacy_41RowDeleted As WB_Diplomacy_41RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWB_Diplomacy_41Row(ByVal row As WB_Diplomacy_41Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWB_Diplomacy_41Row(ByVal Tweak_Name As String, ByVal Field_IDs_WB_Diplomacy_41 As Double, ByVal Expected_Field_Counts_WB_Diplomacy_41 As Double, ByVal Line_IDs_WB_Diplomacy_41 As String, ByVal Module_Files_WB_Diplomacy_41 As String, ByVal Lines_To_Skip_WB_Diplomacy_41 As Double, ByVal Default_Values_WB_Diplomacy_41 As String, ByVal Label_Text_WB_Diplomacy_41 As String, ByVal Ignore_Line_IDs As String, ByVal Panel_Name As String, ByVal Control_Name As String, ByVal Row_Name As String, ByVal Column_Name_Current As String, ByVal Column_Name_Default As String, ByVal Is_Special As Boolean) As WB_Diplomacy_41Row
            Dim rowWB_Diplomacy_41Row As WB_Diplomacy_41Row = CType(Me.NewRow,WB_Diplomacy_41Row)
            Dim columnValuesArray() As Object = New Object() {Tweak_Name, Field_IDs_WB_Diplomacy_41, Expected_Field_Counts_WB_Diplomacy_41, Line_IDs_WB_Diplomacy_41, Module_Files_WB_Diplomacy_41, Lines_To_Skip_WB_Diplomacy_41, Default_Values_WB_Diplomacy_41, Label_Text_WB_Diplomacy_41, Ignore_Line_IDs, Panel_Name, Control_Name, Row_Name, Column_Name_Current, Column_Name_Default, Is_Special}
            rowWB_Diplomacy_41Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowWB_Diplomacy_41Row)
            Return rowWB_Diplomacy_41Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WB_Diplomacy_41DataTable = CType(MyBase.Clone,WB_Diplomacy_41DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WB_Diplomacy_41DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTweak_Name = MyBase.Columns("Tweak Name")
            Me.columnField_IDs_WB_Diplomacy_41 = MyBase.Columns("Field IDs_WB_Diplomacy_41")
            Me.columnExpected_Field_Counts_WB_Diplomacy_41 = MyBase.Columns("Expected Field Counts_WB_Diplomacy_41")
            Me.columnLine_IDs_WB_Diplomacy_41 = MyBase.Columns("Line IDs_WB_Diplomacy_41")
            Me.columnModule_Files_WB_Diplomacy_41 = MyBase.Columns("Module Files_WB_Diplomacy_41")
            Me.columnLines_To_Skip_WB_Diplomacy_41 = MyBase.Columns("Lines To Skip_WB_Diplomacy_41")
            Me.columnDefault_Values_WB_Diplomacy_41 = MyBase.Columns("Default Values_WB_Diplomacy_41")
            Me.columnLabel_Text_WB_Diplomacy_41 = MyBase.Columns("Label Text_WB_Diplomacy_41")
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
            Me.columnField_IDs_WB_Diplomacy_41 = New Global.System.Data.DataColumn("Field IDs_WB_Diplomacy_41", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField_IDs_WB_Diplomacy_41)
            Me.columnExpected_Field_Counts_WB_Diplomacy_41 = New Global.System.Data.DataColumn("Expected Field Counts_WB_Diplomacy_41", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpected_Field_Counts_WB_Diplomacy_41)
            Me.columnLine_IDs_WB_Diplomacy_41 = New Global.System.Data.DataColumn("Line IDs_WB_Diplomacy_41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLine_IDs_WB_Diplomacy_41)
            Me.columnModule_Files_WB_Diplomacy_41 = New Global.System.Data.DataColumn("Module Files_WB_Diplomacy_41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModule_Files_WB_Diplomacy_41)
            Me.columnLines_To_Skip_WB_Diplomacy_41 = New Global.System.Data.DataColumn("Lines To Skip_WB_Diplomacy_41", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLines_To_Skip_WB_Diplomacy_41)
            Me.columnDefault_Values_WB_Diplomacy_41 = New Global.System.Data.DataColumn("Default Values_WB_Diplomacy_41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefault_Values_WB_Diplomacy_41)
            Me.columnLabel_Text_WB_Diplomacy_41 = New Global.System.Data.DataColumn("Label Text_WB_Diplomacy_41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabel_Text_WB_Diplomacy_41)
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
            Me.columnLine_IDs_WB_Diplomacy_41.MaxLength = 255
            Me.columnModule_Files_WB_Diplomacy_41.MaxLength = 255
            Me.columnDefault_Values_WB_Diplomacy_41.MaxLength = 255
            Me.columnLabel_Text_WB_Diplomacy_41.MaxLength = 255
            Me.columnIgnore_Line_IDs.MaxLength = 255
            Me.columnPanel_Name.MaxLength = 255
            Me.columnControl_Name.MaxLength = 255
            Me.columnRow_Name.MaxLength = 255
            Me.columnColumn_Name_Current.MaxLength = 255
            Me.columnColumn_Name_Default.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWB_Diplomacy_41Row() As WB_Diplomacy_41Row
            Return CType(Me.NewRow,WB_Diplomacy_41Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WB_Diplomacy_41Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WB_Diplomacy_41Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.WB_Diplomacy_41RowChangedEvent) Is Nothing) Then
                RaiseEvent WB_Diplomacy_41RowChanged(Me, New WB_Diplomacy_41RowChangeEvent(CType(e.Row,WB_Diplomacy_41Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WB_Diplomacy_41RowChangingEvent) Is Nothing) Then
                RaiseEvent WB_Diplomacy_41RowChanging(Me, New WB_Diplomacy_41RowChangeEvent(CType(e.Row,WB_Diplomacy_41Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WB_Diplomacy_41RowDeletedEvent) Is Nothing) Then
                RaiseEvent WB_Diplomacy_41RowDeleted(Me, New WB_Diplomacy_41RowChangeEvent(CType(e.Row,WB_Diplomacy_41Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WB_Diplomacy_41RowDeletingEvent) Is Nothing) Then
                RaiseEvent WB_Diplomacy_41RowDeleting(Me, New WB_Diplomacy_41RowChangeEvent(CType(e.Row,WB_Diplomacy_41Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveWB_Diplomacy_41Row(ByVal row As WB_Diplomacy_41Row)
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
            attribute2.FixedValue = "WB_Diplomacy_41DataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class WB_Diplomacy_41_SpecialDataTable
        Inherits Global.System.Data.TypedTableBase(Of WB_Diplomacy_41_SpecialRow)
        
        Private columnTweak_Name As Global.System.Data.DataColumn
        
        Private columnWB_Diplomacy_41 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "WB_Diplomacy_41_Special"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event WB_Diplomacy_41_SpecialRowChanging As WB_Diplomacy_41_SpecialRowChangeEventHandler
        
        Public Event WB_Diplomacy_41_SpecialRowChanged As WB_Diplomacy_41_SpecialRowChangeEventHandler
        
        Public Event WB_Diplomacy_41_SpecialRowDeleting As WB_Diplomacy_41_SpecialRowChangeEventHandler
        
        Public Event WB_Diplomacy_41_SpecialRowDeleted As WB_Diplomacy_41_SpecialRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
