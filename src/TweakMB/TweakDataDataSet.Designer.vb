Namespace TweakMB
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TweakDataDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class TweakDataDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAdd_Meet_To_Menu_Town As Add_Meet_To_Menu_TownDataTable
    
    Private tableAdd_Meet_To_Menu_Village As Add_Meet_To_Menu_VillageDataTable
    
    Private tableTavern_Keepers_Buy_Prisoners As Tavern_Keepers_Buy_PrisonersDataTable
    
    Private tableMB_Native_1011 As MB_Native_1011DataTable
    
    Private tableMB_Native_1011_Special As MB_Native_1011_SpecialDataTable
    
    Private tableWB_Native_1143 As WB_Native_1143DataTable
    
    Private tableWB_Native_1143_Special As WB_Native_1143_SpecialDataTable
    
    Private tableWFS_Native_1143 As WFS_Native_1143DataTable
    
    Private tableWFS_Native_1143_Special As WFS_Native_1143_SpecialDataTable
    
    Private tableWB_ProphecyOfPendor_342 As WB_ProphecyOfPendor_342DataTable
    
    Private tableWB_ProphecyOfPendor_342_Special As WB_ProphecyOfPendor_342_SpecialDataTable
    
    Private tableWB_Brytenwalda_138 As WB_Brytenwalda_138DataTable
    
    Private tableWB_Brytenwalda_138_Special As WB_Brytenwalda_138_SpecialDataTable
    
    Private tableWB_Floris_240 As WB_Floris_240DataTable
    
    Private tableWB_Floris_240_Special As WB_Floris_240_SpecialDataTable
    
    Private tableWB_Diplomacy_41 As WB_Diplomacy_41DataTable
    
    Private tableWB_Diplomacy_41_Special As WB_Diplomacy_41_SpecialDataTable
    
    Private tableWB_SoD_390 As WB_SoD_390DataTable
    
    Private tableWB_Sod_390_Special As WB_Sod_390_SpecialDataTable
    
    Private tableWB_1257AD_R65 As WB_1257AD_R65DataTable
    
    Private tableWB_1257AD_R65_Special As WB_1257AD_R65_SpecialDataTable
    
    Private tableWB_Diplomacy_42 As WB_Diplomacy_42DataTable
    
    Private tableWB_Diplomacy_42_Special As WB_Diplomacy_42_SpecialDataTable
    
    Private tableWB_NE_0586 As WB_NE_0586DataTable
    
    Private tableWB_NE_0586_Special As WB_NE_0586_SpecialDataTable
    
    Private tableWB_Brytenwalda_139 As WB_Brytenwalda_139DataTable
    
    Private tableWB_Brytenwalda_139_Special As WB_Brytenwalda_139_SpecialDataTable
    
    Private tableWB_Floris_250 As WB_Floris_250DataTable
    
    Private tableWB_Floris_250_Special As WB_Floris_250_SpecialDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Add Meet To Menu Town")) Is Nothing) Then
                MyBase.Tables.Add(New Add_Meet_To_Menu_TownDataTable(ds.Tables("Add Meet To Menu Town")))
            End If
            If (Not (ds.Tables("Add Meet To Menu Village")) Is Nothing) Then
                MyBase.Tables.Add(New Add_Meet_To_Menu_VillageDataTable(ds.Tables("Add Meet To Menu Village")))
            End If
            If (Not (ds.Tables("Tavern Keepers Buy Prisoners")) Is Nothing) Then
                MyBase.Tables.Add(New Tavern_Keepers_Buy_PrisonersDataTable(ds.Tables("Tavern Keepers Buy Prisoners")))
            End If
            If (Not (ds.Tables("MB_Native_1011")) Is Nothing) Then
                MyBase.Tables.Add(New MB_Native_1011DataTable(ds.Tables("MB_Native_1011")))
            End If
            If (Not (ds.Tables("MB_Native_1011_Special")) Is Nothing) Then
                MyBase.Tables.Add(New MB_Native_1011_SpecialDataTable(ds.Tables("MB_Native_1011_Special")))
            End If
            If (Not (ds.Tables("WB_Native_1143")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Native_1143DataTable(ds.Tables("WB_Native_1143")))
            End If
            If (Not (ds.Tables("WB_Native_1143_Special")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Native_1143_SpecialDataTable(ds.Tables("WB_Native_1143_Special")))
            End If
            If (Not (ds.Tables("WFS_Native_1143")) Is Nothing) Then
                MyBase.Tables.Add(New WFS_Native_1143DataTable(ds.Tables("WFS_Native_1143")))
            End If
            If (Not (ds.Tables("WFS_Native_1143_Special")) Is Nothing) Then
                MyBase.Tables.Add(New WFS_Native_1143_SpecialDataTable(ds.Tables("WFS_Native_1143_Special")))
            End If
            If (Not (ds.Tables("WB_ProphecyOfPendor_342")) Is Nothing) Then
                MyBase.Tables.Add(New WB_ProphecyOfPendor_342DataTable(ds.Tables("WB_ProphecyOfPendor_342")))
            End If
            If (Not (ds.Tables("WB_ProphecyOfPendor_342_Special")) Is Nothing) Then
                MyBase.Tables.Add(New WB_ProphecyOfPendor_342_SpecialDataTable(ds.Tables("WB_ProphecyOfPendor_342_Special")))
            End If
            If (Not (ds.Tables("WB_Brytenwalda_138")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Brytenwalda_138DataTable(ds.Tables("WB_Brytenwalda_138")))
            End If
            If (Not (ds.Tables("WB_Brytenwalda_138_Special")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Brytenwalda_138_SpecialDataTable(ds.Tables("WB_Brytenwalda_138_Special")))
            End If
            If (Not (ds.Tables("WB_Floris_240")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Floris_240DataTable(ds.Tables("WB_Floris_240")))
            End If
            If (Not (ds.Tables("WB_Floris_240_Special")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Floris_240_SpecialDataTable(ds.Tables("WB_Floris_240_Special")))
            End If
            If (Not (ds.Tables("WB_Diplomacy_41")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Diplomacy_41DataTable(ds.Tables("WB_Diplomacy_41")))
            End If
            If (Not (ds.Tables("WB_Diplomacy_41_Special")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Diplomacy_41_SpecialDataTable(ds.Tables("WB_Diplomacy_41_Special")))
            End If
            If (Not (ds.Tables("WB_SoD_390")) Is Nothing) Then
                MyBase.Tables.Add(New WB_SoD_390DataTable(ds.Tables("WB_SoD_390")))
            End If
            If (Not (ds.Tables("WB_Sod_390_Special")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Sod_390_SpecialDataTable(ds.Tables("WB_Sod_390_Special")))
            End If
            If (Not (ds.Tables("WB_1257AD_R65")) Is Nothing) Then
                MyBase.Tables.Add(New WB_1257AD_R65DataTable(ds.Tables("WB_1257AD_R65")))
            End If
            If (Not (ds.Tables("WB_1257AD_R65_Special")) Is Nothing) Then
                MyBase.Tables.Add(New WB_1257AD_R65_SpecialDataTable(ds.Tables("WB_1257AD_R65_Special")))
            End If
            If (Not (ds.Tables("WB_Diplomacy_42")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Diplomacy_42DataTable(ds.Tables("WB_Diplomacy_42")))
            End If
            If (Not (ds.Tables("WB_Diplomacy_42_Special")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Diplomacy_42_SpecialDataTable(ds.Tables("WB_Diplomacy_42_Special")))
            End If
            If (Not (ds.Tables("WB_NE_0586")) Is Nothing) Then
                MyBase.Tables.Add(New WB_NE_0586DataTable(ds.Tables("WB_NE_0586")))
            End If
            If (Not (ds.Tables("WB_NE_0586_Special")) Is Nothing) Then
                MyBase.Tables.Add(New WB_NE_0586_SpecialDataTable(ds.Tables("WB_NE_0586_Special")))
            End If
            If (Not (ds.Tables("WB_Brytenwalda_139")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Brytenwalda_139DataTable(ds.Tables("WB_Brytenwalda_139")))
            End If
            If (Not (ds.Tables("WB_Brytenwalda_139_Special")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Brytenwalda_139_SpecialDataTable(ds.Tables("WB_Brytenwalda_139_Special")))
            End If
            If (Not (ds.Tables("WB_Floris_250")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Floris_250DataTable(ds.Tables("WB_Floris_250")))
            End If
            If (Not (ds.Tables("WB_Floris_250_Special")) Is Nothing) Then
                MyBase.Tables.Add(New WB_Floris_250_SpecialDataTable(ds.Tables("WB_Floris_250_Special")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Add_Meet_To_Menu_Town() As Add_Meet_To_Menu_TownDataTable
        Get
            Return Me.tableAdd_Meet_To_Menu_Town
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Add_Meet_To_Menu_Village() As Add_Meet_To_Menu_VillageDataTable
        Get
            Return Me.tableAdd_Meet_To_Menu_Village
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tavern_Keepers_Buy_Prisoners() As Tavern_Keepers_Buy_PrisonersDataTable
        Get
            Return Me.tableTavern_Keepers_Buy_Prisoners
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MB_Native_1011() As MB_Native_1011DataTable
        Get
            Return Me.tableMB_Native_1011
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MB_Native_1011_Special() As MB_Native_1011_SpecialDataTable
        Get
            Return Me.tableMB_Native_1011_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Native_1143() As WB_Native_1143DataTable
        Get
            Return Me.tableWB_Native_1143
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Native_1143_Special() As WB_Native_1143_SpecialDataTable
        Get
            Return Me.tableWB_Native_1143_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WFS_Native_1143() As WFS_Native_1143DataTable
        Get
            Return Me.tableWFS_Native_1143
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WFS_Native_1143_Special() As WFS_Native_1143_SpecialDataTable
        Get
            Return Me.tableWFS_Native_1143_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_ProphecyOfPendor_342() As WB_ProphecyOfPendor_342DataTable
        Get
            Return Me.tableWB_ProphecyOfPendor_342
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_ProphecyOfPendor_342_Special() As WB_ProphecyOfPendor_342_SpecialDataTable
        Get
            Return Me.tableWB_ProphecyOfPendor_342_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Brytenwalda_138() As WB_Brytenwalda_138DataTable
        Get
            Return Me.tableWB_Brytenwalda_138
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Brytenwalda_138_Special() As WB_Brytenwalda_138_SpecialDataTable
        Get
            Return Me.tableWB_Brytenwalda_138_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Floris_240() As WB_Floris_240DataTable
        Get
            Return Me.tableWB_Floris_240
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Floris_240_Special() As WB_Floris_240_SpecialDataTable
        Get
            Return Me.tableWB_Floris_240_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Diplomacy_41() As WB_Diplomacy_41DataTable
        Get
            Return Me.tableWB_Diplomacy_41
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Diplomacy_41_Special() As WB_Diplomacy_41_SpecialDataTable
        Get
            Return Me.tableWB_Diplomacy_41_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_SoD_390() As WB_SoD_390DataTable
        Get
            Return Me.tableWB_SoD_390
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Sod_390_Special() As WB_Sod_390_SpecialDataTable
        Get
            Return Me.tableWB_Sod_390_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_1257AD_R65() As WB_1257AD_R65DataTable
        Get
            Return Me.tableWB_1257AD_R65
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_1257AD_R65_Special() As WB_1257AD_R65_SpecialDataTable
        Get
            Return Me.tableWB_1257AD_R65_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Diplomacy_42() As WB_Diplomacy_42DataTable
        Get
            Return Me.tableWB_Diplomacy_42
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Diplomacy_42_Special() As WB_Diplomacy_42_SpecialDataTable
        Get
            Return Me.tableWB_Diplomacy_42_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_NE_0586() As WB_NE_0586DataTable
        Get
            Return Me.tableWB_NE_0586
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_NE_0586_Special() As WB_NE_0586_SpecialDataTable
        Get
            Return Me.tableWB_NE_0586_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Brytenwalda_139() As WB_Brytenwalda_139DataTable
        Get
            Return Me.tableWB_Brytenwalda_139
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Brytenwalda_139_Special() As WB_Brytenwalda_139_SpecialDataTable
        Get
            Return Me.tableWB_Brytenwalda_139_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Floris_250() As WB_Floris_250DataTable
        Get
            Return Me.tableWB_Floris_250
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WB_Floris_250_Special() As WB_Floris_250_SpecialDataTable
        Get
            Return Me.tableWB_Floris_250_Special
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TweakDataDataSet = CType(MyBase.Clone,TweakDataDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
End Namespace
