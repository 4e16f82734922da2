Namespace TweakMB.TweakDataDataSetTableAdapters
'''<summary>
'''Fills the typed tables from TweakData.xml, the tweak database beside the executable, written by
'''TweakDataDataSet.WriteXml. Each adapter below returns its own table of it.
'''</summary>
Public MustInherit Class TweakDataTableAdapter
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Shared and protected, so only the adapter subclasses can call it. It builds the path, parses
    ''' the file and returns the whole data set. Each caller then keeps just one table of it.
    ''' </summary>
    Protected Shared Function ReadTweakData() As TweakDataDataSet
        ' A new data set is made on every call and nothing is cached. Each GetData call therefore
        ' parses the file again and returns rows that no other call shares.
        Dim tweakDataSet As New TweakDataDataSet
        ' The directory comes from the location of the assembly that holds this code, not from the
        ' current working directory, so the file is still found when the program is started from
        ' another folder. The file name is joined with a backslash. If the file is absent or is
        ' not readable XML, ReadXml throws, and the exception passes out through GetData uncaught.
        tweakDataSet.ReadXml(IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location) & "\TweakData.xml")
        ' Edits made to a returned table stay in memory only. Nothing here writes them back to the
        ' file.
        Return tweakDataSet
    End Function
End Class

''' <summary>
''' Every adapter below has the same shape: GetData calls ReadTweakData and returns one table
''' property of the fresh data set. Adding a table needs only another subclass with this two-line
''' body, and its property name must match the data set's member exactly.
''' </summary>
Public Class Add_Meet_To_Menu_TownTableAdapter
    Inherits TweakDataTableAdapter

    ''' <summary>
    ''' GetData takes no arguments and applies no filter, so it returns every row of the table as
    ''' read from the file.
    ''' </summary>
    Public Function GetData() As TweakDataDataSet.Add_Meet_To_Menu_TownDataTable
        ' The returned table stays attached to its data set. The other tables parsed with it
        ' therefore stay in memory for as long as this table is referenced.
        Return ReadTweakData().Add_Meet_To_Menu_Town
    End Function
End Class

Public Class Add_Meet_To_Menu_VillageTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.Add_Meet_To_Menu_VillageDataTable
        Return ReadTweakData().Add_Meet_To_Menu_Village
    End Function
End Class

Public Class Tavern_Keepers_Buy_PrisonersTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.Tavern_Keepers_Buy_PrisonersDataTable
        Return ReadTweakData().Tavern_Keepers_Buy_Prisoners
    End Function
End Class

Public Class MB_Native_1011TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.MB_Native_1011DataTable
        Return ReadTweakData().MB_Native_1011
    End Function
End Class

''' <summary>
''' Each plain table has a Special partner with its own adapter. Loading both calls ReadTweakData
''' twice, so the pair comes from two separate parses of the same file.
''' </summary>
Public Class MB_Native_1011_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.MB_Native_1011_SpecialDataTable
        Return ReadTweakData().MB_Native_1011_Special
    End Function
End Class

Public Class WB_Native_1143TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Native_1143DataTable
        Return ReadTweakData().WB_Native_1143
    End Function
End Class

Public Class WB_Native_1143_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Native_1143_SpecialDataTable
        Return ReadTweakData().WB_Native_1143_Special
    End Function
End Class

Public Class WFS_Native_1143TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WFS_Native_1143DataTable
        Return ReadTweakData().WFS_Native_1143
    End Function
End Class

Public Class WFS_Native_1143_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WFS_Native_1143_SpecialDataTable
        Return ReadTweakData().WFS_Native_1143_Special
    End Function
End Class

Public Class WB_ProphecyOfPendor_342TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_ProphecyOfPendor_342DataTable
        Return ReadTweakData().WB_ProphecyOfPendor_342
    End Function
End Class

Public Class WB_ProphecyOfPendor_342_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_ProphecyOfPendor_342_SpecialDataTable
        Return ReadTweakData().WB_ProphecyOfPendor_342_Special
    End Function
End Class

''' <summary>
''' Reading this table and then WB_Brytenwalda_138_Special means two file reads. Only a subclass can
''' read both from a single ReadTweakData result, since that method is protected.
''' </summary>
Public Class WB_Brytenwalda_138TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Brytenwalda_138DataTable
        Return ReadTweakData().WB_Brytenwalda_138
    End Function
End Class

Public Class WB_Brytenwalda_138_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Brytenwalda_138_SpecialDataTable
        Return ReadTweakData().WB_Brytenwalda_138_Special
    End Function
End Class

Public Class WB_Floris_240TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Floris_240DataTable
        Return ReadTweakData().WB_Floris_240
    End Function
End Class

Public Class WB_Floris_240_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Floris_240_SpecialDataTable
        Return ReadTweakData().WB_Floris_240_Special
    End Function
End Class

Public Class WB_Diplomacy_41TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Diplomacy_41DataTable
        Return ReadTweakData().WB_Diplomacy_41
    End Function
End Class

Public Class WB_Diplomacy_41_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Diplomacy_41_SpecialDataTable
        Return ReadTweakData().WB_Diplomacy_41_Special
    End Function
End Class

Public Class WB_SoD_390TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_SoD_390DataTable
        Return ReadTweakData().WB_SoD_390
    End Function
End Class

''' <summary>
''' This class and its table use the spelling WB_Sod_390, while the plain adapter above uses
''' WB_SoD_390. Each name must match the data set member as written.
''' </summary>
Public Class WB_Sod_390_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Sod_390_SpecialDataTable
        Return ReadTweakData().WB_Sod_390_Special
    End Function
End Class

Public Class WB_1257AD_R65TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_1257AD_R65DataTable
        Return ReadTweakData().WB_1257AD_R65
    End Function
End Class

Public Class WB_1257AD_R65_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_1257AD_R65_SpecialDataTable
        Return ReadTweakData().WB_1257AD_R65_Special
    End Function
End Class

Public Class WB_Diplomacy_42TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Diplomacy_42DataTable
        Return ReadTweakData().WB_Diplomacy_42
    End Function
End Class

Public Class WB_Diplomacy_42_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Diplomacy_42_SpecialDataTable
        Return ReadTweakData().WB_Diplomacy_42_Special
    End Function
End Class

Public Class WB_NE_0586TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_NE_0586DataTable
        Return ReadTweakData().WB_NE_0586
    End Function
End Class

Public Class WB_NE_0586_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_NE_0586_SpecialDataTable
        Return ReadTweakData().WB_NE_0586_Special
    End Function
End Class

Public Class WB_Brytenwalda_139TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Brytenwalda_139DataTable
        Return ReadTweakData().WB_Brytenwalda_139
    End Function
End Class

Public Class WB_Brytenwalda_139_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Brytenwalda_139_SpecialDataTable
        Return ReadTweakData().WB_Brytenwalda_139_Special
    End Function
End Class

Public Class WB_Floris_250TableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Floris_250DataTable
        Return ReadTweakData().WB_Floris_250
    End Function
End Class

Public Class WB_Floris_250_SpecialTableAdapter
    Inherits TweakDataTableAdapter

    Public Function GetData() As TweakDataDataSet.WB_Floris_250_SpecialDataTable
        ' The last adapter works like the rest. Filling every table in this namespace therefore
        ' parses TweakData.xml once per GetData call, not once in total.
        Return ReadTweakData().WB_Floris_250_Special
    End Function
End Class
End Namespace
