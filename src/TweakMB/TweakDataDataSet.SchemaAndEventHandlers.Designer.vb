Namespace TweakMB
Partial Public Class TweakDataDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAdd_Meet_To_Menu_Town = CType(MyBase.Tables("Add Meet To Menu Town"),Add_Meet_To_Menu_TownDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdd_Meet_To_Menu_Town) Is Nothing) Then
                Me.tableAdd_Meet_To_Menu_Town.InitVars
            End If
        End If
        Me.tableAdd_Meet_To_Menu_Village = CType(MyBase.Tables("Add Meet To Menu Village"),Add_Meet_To_Menu_VillageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdd_Meet_To_Menu_Village) Is Nothing) Then
                Me.tableAdd_Meet_To_Menu_Village.InitVars
            End If
        End If
        Me.tableTavern_Keepers_Buy_Prisoners = CType(MyBase.Tables("Tavern Keepers Buy Prisoners"),Tavern_Keepers_Buy_PrisonersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTavern_Keepers_Buy_Prisoners) Is Nothing) Then
                Me.tableTavern_Keepers_Buy_Prisoners.InitVars
            End If
        End If
        Me.tableMB_Native_1011 = CType(MyBase.Tables("MB_Native_1011"),MB_Native_1011DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMB_Native_1011) Is Nothing) Then
                Me.tableMB_Native_1011.InitVars
            End If
        End If
        Me.tableMB_Native_1011_Special = CType(MyBase.Tables("MB_Native_1011_Special"),MB_Native_1011_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMB_Native_1011_Special) Is Nothing) Then
                Me.tableMB_Native_1011_Special.InitVars
            End If
        End If
        Me.tableWB_Native_1143 = CType(MyBase.Tables("WB_Native_1143"),WB_Native_1143DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Native_1143) Is Nothing) Then
                Me.tableWB_Native_1143.InitVars
            End If
        End If
        Me.tableWB_Native_1143_Special = CType(MyBase.Tables("WB_Native_1143_Special"),WB_Native_1143_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Native_1143_Special) Is Nothing) Then
                Me.tableWB_Native_1143_Special.InitVars
            End If
        End If
        Me.tableWFS_Native_1143 = CType(MyBase.Tables("WFS_Native_1143"),WFS_Native_1143DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWFS_Native_1143) Is Nothing) Then
                Me.tableWFS_Native_1143.InitVars
            End If
        End If
        Me.tableWFS_Native_1143_Special = CType(MyBase.Tables("WFS_Native_1143_Special"),WFS_Native_1143_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWFS_Native_1143_Special) Is Nothing) Then
                Me.tableWFS_Native_1143_Special.InitVars
            End If
        End If
        Me.tableWB_ProphecyOfPendor_342 = CType(MyBase.Tables("WB_ProphecyOfPendor_342"),WB_ProphecyOfPendor_342DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_ProphecyOfPendor_342) Is Nothing) Then
                Me.tableWB_ProphecyOfPendor_342.InitVars
            End If
        End If
        Me.tableWB_ProphecyOfPendor_342_Special = CType(MyBase.Tables("WB_ProphecyOfPendor_342_Special"),WB_ProphecyOfPendor_342_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_ProphecyOfPendor_342_Special) Is Nothing) Then
                Me.tableWB_ProphecyOfPendor_342_Special.InitVars
            End If
        End If
        Me.tableWB_Brytenwalda_138 = CType(MyBase.Tables("WB_Brytenwalda_138"),WB_Brytenwalda_138DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Brytenwalda_138) Is Nothing) Then
                Me.tableWB_Brytenwalda_138.InitVars
            End If
        End If
        Me.tableWB_Brytenwalda_138_Special = CType(MyBase.Tables("WB_Brytenwalda_138_Special"),WB_Brytenwalda_138_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Brytenwalda_138_Special) Is Nothing) Then
                Me.tableWB_Brytenwalda_138_Special.InitVars
            End If
        End If
        Me.tableWB_Floris_240 = CType(MyBase.Tables("WB_Floris_240"),WB_Floris_240DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Floris_240) Is Nothing) Then
                Me.tableWB_Floris_240.InitVars
            End If
        End If
        Me.tableWB_Floris_240_Special = CType(MyBase.Tables("WB_Floris_240_Special"),WB_Floris_240_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Floris_240_Special) Is Nothing) Then
                Me.tableWB_Floris_240_Special.InitVars
            End If
        End If
        Me.tableWB_Diplomacy_41 = CType(MyBase.Tables("WB_Diplomacy_41"),WB_Diplomacy_41DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Diplomacy_41) Is Nothing) Then
                Me.tableWB_Diplomacy_41.InitVars
            End If
        End If
        Me.tableWB_Diplomacy_41_Special = CType(MyBase.Tables("WB_Diplomacy_41_Special"),WB_Diplomacy_41_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Diplomacy_41_Special) Is Nothing) Then
                Me.tableWB_Diplomacy_41_Special.InitVars
            End If
        End If
        Me.tableWB_SoD_390 = CType(MyBase.Tables("WB_SoD_390"),WB_SoD_390DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_SoD_390) Is Nothing) Then
                Me.tableWB_SoD_390.InitVars
            End If
        End If
        Me.tableWB_Sod_390_Special = CType(MyBase.Tables("WB_Sod_390_Special"),WB_Sod_390_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Sod_390_Special) Is Nothing) Then
                Me.tableWB_Sod_390_Special.InitVars
            End If
        End If
        Me.tableWB_1257AD_R65 = CType(MyBase.Tables("WB_1257AD_R65"),WB_1257AD_R65DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_1257AD_R65) Is Nothing) Then
                Me.tableWB_1257AD_R65.InitVars
            End If
        End If
        Me.tableWB_1257AD_R65_Special = CType(MyBase.Tables("WB_1257AD_R65_Special"),WB_1257AD_R65_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_1257AD_R65_Special) Is Nothing) Then
                Me.tableWB_1257AD_R65_Special.InitVars
            End If
        End If
        Me.tableWB_Diplomacy_42 = CType(MyBase.Tables("WB_Diplomacy_42"),WB_Diplomacy_42DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Diplomacy_42) Is Nothing) Then
                Me.tableWB_Diplomacy_42.InitVars
            End If
        End If
        Me.tableWB_Diplomacy_42_Special = CType(MyBase.Tables("WB_Diplomacy_42_Special"),WB_Diplomacy_42_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Diplomacy_42_Special) Is Nothing) Then
                Me.tableWB_Diplomacy_42_Special.InitVars
            End If
        End If
        Me.tableWB_NE_0586 = CType(MyBase.Tables("WB_NE_0586"),WB_NE_0586DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_NE_0586) Is Nothing) Then
                Me.tableWB_NE_0586.InitVars
            End If
        End If
        Me.tableWB_NE_0586_Special = CType(MyBase.Tables("WB_NE_0586_Special"),WB_NE_0586_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_NE_0586_Special) Is Nothing) Then
                Me.tableWB_NE_0586_Special.InitVars
            End If
        End If
        Me.tableWB_Brytenwalda_139 = CType(MyBase.Tables("WB_Brytenwalda_139"),WB_Brytenwalda_139DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Brytenwalda_139) Is Nothing) Then
                Me.tableWB_Brytenwalda_139.InitVars
            End If
        End If
        Me.tableWB_Brytenwalda_139_Special = CType(MyBase.Tables("WB_Brytenwalda_139_Special"),WB_Brytenwalda_139_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Brytenwalda_139_Special) Is Nothing) Then
                Me.tableWB_Brytenwalda_139_Special.InitVars
            End If
        End If
        Me.tableWB_Floris_250 = CType(MyBase.Tables("WB_Floris_250"),WB_Floris_250DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Floris_250) Is Nothing) Then
                Me.tableWB_Floris_250.InitVars
            End If
        End If
        Me.tableWB_Floris_250_Special = CType(MyBase.Tables("WB_Floris_250_Special"),WB_Floris_250_SpecialDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWB_Floris_250_Special) Is Nothing) Then
                Me.tableWB_Floris_250_Special.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TweakDataDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TweakDataDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAdd_Meet_To_Menu_Town = New Add_Meet_To_Menu_TownDataTable
        MyBase.Tables.Add(Me.tableAdd_Meet_To_Menu_Town)
        Me.tableAdd_Meet_To_Menu_Village = New Add_Meet_To_Menu_VillageDataTable
        MyBase.Tables.Add(Me.tableAdd_Meet_To_Menu_Village)
        Me.tableTavern_Keepers_Buy_Prisoners = New Tavern_Keepers_Buy_PrisonersDataTable
        MyBase.Tables.Add(Me.tableTavern_Keepers_Buy_Prisoners)
        Me.tableMB_Native_1011 = New MB_Native_1011DataTable
        MyBase.Tables.Add(Me.tableMB_Native_1011)
        Me.tableMB_Native_1011_Special = New MB_Native_1011_SpecialDataTable
        MyBase.Tables.Add(Me.tableMB_Native_1011_Special)
        Me.tableWB_Native_1143 = New WB_Native_1143DataTable
        MyBase.Tables.Add(Me.tableWB_Native_1143)
        Me.tableWB_Native_1143_Special = New WB_Native_1143_SpecialDataTable
        MyBase.Tables.Add(Me.tableWB_Native_1143_Special)
        Me.tableWFS_Native_1143 = New WFS_Native_1143DataTable
        MyBase.Tables.Add(Me.tableWFS_Native_1143)
        Me.tableWFS_Native_1143_Special = New WFS_Native_1143_SpecialDataTable
        MyBase.Tables.Add(Me.tableWFS_Native_1143_Special)
        Me.tableWB_ProphecyOfPendor_342 = New WB_ProphecyOfPendor_342DataTable
        MyBase.Tables.Add(Me.tableWB_ProphecyOfPendor_342)
        Me.tableWB_ProphecyOfPendor_342_Special = New WB_ProphecyOfPendor_342_SpecialDataTable
        MyBase.Tables.Add(Me.tableWB_ProphecyOfPendor_342_Special)
        Me.tableWB_Brytenwalda_138 = New WB_Brytenwalda_138DataTable
        MyBase.Tables.Add(Me.tableWB_Brytenwalda_138)
        Me.tableWB_Brytenwalda_138_Special = New WB_Brytenwalda_138_SpecialDataTable
        MyBase.Tables.Add(Me.tableWB_Brytenwalda_138_Special)
        Me.tableWB_Floris_240 = New WB_Floris_240DataTable
        MyBase.Tables.Add(Me.tableWB_Floris_240)
        Me.tableWB_Floris_240_Special = New WB_Floris_240_SpecialDataTable
        MyBase.Tables.Add(Me.tableWB_Floris_240_Special)
        Me.tableWB_Diplomacy_41 = New WB_Diplomacy_41DataTable
        MyBase.Tables.Add(Me.tableWB_Diplomacy_41)
        Me.tableWB_Diplomacy_41_Special = New WB_Diplomacy_41_SpecialDataTable
        MyBase.Tables.Add(Me.tableWB_Diplomacy_41_Special)
        Me.tableWB_SoD_390 = New WB_SoD_390DataTable
        MyBase.Tables.Add(Me.tableWB_SoD_390)
        Me.tableWB_Sod_390_Special = New WB_Sod_390_SpecialDataTable
        MyBase.Tables.Add(Me.tableWB_Sod_390_Special)
        Me.tableWB_1257AD_R65 = New WB_1257AD_R65DataTable
        MyBase.Tables.Add(Me.tableWB_1257AD_R65)
        Me.tableWB_1257AD_R65_Special = New WB_1257AD_R65_SpecialDataTable
        MyBase.Tables.Add(Me.tableWB_1257AD_R65_Special)
        Me.tableWB_Diplomacy_42 = New WB_Diplomacy_42DataTable
        MyBase.Tables.Add(Me.tableWB_Diplomacy_42)
        Me.tableWB_Diplomacy_42_Special = New WB_Diplomacy_42_SpecialDataTable
        MyBase.Tables.Add(Me.tableWB_Diplomacy_42_Special)
        Me.tableWB_NE_0586 = New WB_NE_0586DataTable
        MyBase.Tables.Add(Me.tableWB_NE_0586)
        Me.tableWB_NE_0586_Special = New WB_NE_0586_SpecialDataTable
        MyBase.Tables.Add(Me.tableWB_NE_0586_Special)
        Me.tableWB_Brytenwalda_139 = New WB_Brytenwalda_139DataTable
        MyBase.Tables.Add(Me.tableWB_Brytenwalda_139)
        Me.tableWB_Brytenwalda_139_Special = New WB_Brytenwalda_139_SpecialDataTable
        MyBase.Tables.Add(Me.tableWB_Brytenwalda_139_Special)
        Me.tableWB_Floris_250 = New WB_Floris_250DataTable
        MyBase.Tables.Add(Me.tableWB_Floris_250)
        Me.tableWB_Floris_250_Special = New WB_Floris_250_SpecialDataTable
        MyBase.Tables.Add(Me.tableWB_Floris_250_Special)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAdd_Meet_To_Menu_Town() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAdd_Meet_To_Menu_Village() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTavern_Keepers_Buy_Prisoners() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMB_Native_1011() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMB_Native_1011_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Native_1143() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Native_1143_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWFS_Native_1143() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWFS_Native_1143_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_ProphecyOfPendor_342() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_ProphecyOfPendor_342_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Brytenwalda_138() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Brytenwalda_138_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Floris_240() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Floris_240_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Diplomacy_41() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Diplomacy_41_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_SoD_390() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Sod_390_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_1257AD_R65() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_1257AD_R65_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Diplomacy_42() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Diplomacy_42_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_NE_0586() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_NE_0586_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Brytenwalda_139() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Brytenwalda_139_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Floris_250() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeWB_Floris_250_Special() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As TweakDataDataSet = New TweakDataDataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub Add_Meet_To_Menu_TownRowChangeEventHandler(ByVal sender As Object, ByVal e As Add_Meet_To_Menu_TownRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub Add_Meet_To_Menu_VillageRowChangeEventHandler(ByVal sender As Object, ByVal e As Add_Meet_To_Menu_VillageRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub Tavern_Keepers_Buy_PrisonersRowChangeEventHandler(ByVal sender As Object, ByVal e As Tavern_Keepers_Buy_PrisonersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub MB_Native_1011RowChangeEventHandler(ByVal sender As Object, ByVal e As MB_Native_1011RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub MB_Native_1011_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As MB_Native_1011_SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Native_1143RowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Native_1143RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Native_1143_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Native_1143_SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WFS_Native_1143RowChangeEventHandler(ByVal sender As Object, ByVal e As WFS_Native_1143RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WFS_Native_1143_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As WFS_Native_1143_SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_ProphecyOfPendor_342RowChangeEventHandler(ByVal sender As Object, ByVal e As WB_ProphecyOfPendor_342RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_ProphecyOfPendor_342_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As WB_ProphecyOfPendor_342_SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Brytenwalda_138RowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Brytenwalda_138RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Brytenwalda_138_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Brytenwalda_138_SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Floris_240RowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Floris_240RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Floris_240_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Floris_240_SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Diplomacy_41RowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Diplomacy_41RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Diplomacy_41_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Diplomacy_41_SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_SoD_390RowChangeEventHandler(ByVal sender As Object, ByVal e As WB_SoD_390RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Sod_390_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Sod_390_SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_1257AD_R65RowChangeEventHandler(ByVal sender As Object, ByVal e As WB_1257AD_R65RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_1257AD_R65_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As WB_1257AD_R65_SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Diplomacy_42RowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Diplomacy_42RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Diplomacy_42_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Diplomacy_42_SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_NE_0586RowChangeEventHandler(ByVal sender As Object, ByVal e As WB_NE_0586RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_NE_0586_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As WB_NE_0586_SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Brytenwalda_139RowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Brytenwalda_139RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Brytenwalda_139_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Brytenwalda_139_SpecialRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Floris_250RowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Floris_250RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub WB_Floris_250_SpecialRowChangeEventHandler(ByVal sender As Object, ByVal e As WB_Floris_250_SpecialRowChangeEvent)
End Class
End Namespace
