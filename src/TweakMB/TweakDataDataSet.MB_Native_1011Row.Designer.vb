Option Strict Off
Option Explicit On

Namespace TweakMB
Partial Public Class TweakDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Add_Meet_To_Menu_VillageRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mod_Name() As String
            Get
                Return CType(Me(Me.tableAdd_Meet_To_Menu_Village.Mod_NameColumn),String)
            End Get
            Set
                Me(Me.tableAdd_Meet_To_Menu_Village.Mod_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdd_Meet_To_Menu_Village.Tweak_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tweak Value' in table 'Add Meet To Menu Village' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdd_Meet_To_Menu_Village.Tweak_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTweak_ValueNull() As Boolean
            Return Me.IsNull(Me.tableAdd_Meet_To_Menu_Village.Tweak_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTweak_ValueNull()
            Me(Me.tableAdd_Meet_To_Menu_Village.Tweak_ValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Tavern_Keepers_Buy_PrisonersRow
        Inherits Global.System.Data.DataRow
        
        Private tableTavern_Keepers_Buy_Prisoners As Tavern_Keepers_Buy_PrisonersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTavern_Keepers_Buy_Prisoners = CType(Me.Table,Tavern_Keepers_Buy_PrisonersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mod_Name() As String
            Get
                Return CType(Me(Me.tableTavern_Keepers_Buy_Prisoners.Mod_NameColumn),String)
            End Get
            Set
                Me(Me.tableTavern_Keepers_Buy_Prisoners.Mod_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Value() As String
            Get
                Try 
                    Return CType(Me(Me.tableTavern_Keepers_Buy_Prisoners.Tweak_ValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tweak Value' in table 'Tavern Keepers Buy Prisoners' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTavern_Keepers_Buy_Prisoners.Tweak_ValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTweak_ValueNull() As Boolean
            Return Me.IsNull(Me.tableTavern_Keepers_Buy_Prisoners.Tweak_ValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTweak_ValueNull()
            Me(Me.tableTavern_Keepers_Buy_Prisoners.Tweak_ValueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MB_Native_1011Row
        Inherits Global.System.Data.DataRow
        
        Private tableMB_Native_1011 As MB_Native_1011DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMB_Native_1011 = CType(Me.Table,MB_Native_1011DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Tweak_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tweak Name' in table 'MB_Native_1011' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field_IDs_MB_Native_1011() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Field_IDs_MB_Native_1011Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field IDs_MB_Native_1011' in table 'MB_Native_1011' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Field_IDs_MB_Native_1011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expected_Field_Counts_MB_Native_1011() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Expected_Field_Counts_MB_Native_1011Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expected Field Counts_MB_Native_1011' in table 'MB_Native_1"& _ 
                            "011' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Expected_Field_Counts_MB_Native_1011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line_IDs_MB_Native_1011() As String
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Line_IDs_MB_Native_1011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line IDs_MB_Native_1011' in table 'MB_Native_1011' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Line_IDs_MB_Native_1011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Module_Files_MB_Native_1011() As String
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Module_Files_MB_Native_1011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Module Files_MB_Native_1011' in table 'MB_Native_1011' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Module_Files_MB_Native_1011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lines_To_Skip_MB_Native_1011() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Lines_To_Skip_MB_Native_1011Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lines To Skip_MB_Native_1011' in table 'MB_Native_1011' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Lines_To_Skip_MB_Native_1011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default_Values_MB_Native_1011() As String
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Default_Values_MB_Native_1011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default Values_MB_Native_1011' in table 'MB_Native_1011' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Default_Values_MB_Native_1011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Label_Text_MB_Native_1011() As String
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Label_Text_MB_Native_1011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Label Text_MB_Native_1011' in table 'MB_Native_1011' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Label_Text_MB_Native_1011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ignore_Line_IDs() As String
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Ignore_Line_IDsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ignore Line IDs' in table 'MB_Native_1011' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Ignore_Line_IDsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Panel_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Panel_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Panel Name' in table 'MB_Native_1011' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Panel_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Control_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control Name' in table 'MB_Native_1011' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Control_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Row_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Row_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Row Name' in table 'MB_Native_1011' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Row_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Current() As String
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Column_Name_CurrentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Current' in table 'MB_Native_1011' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Column_Name_CurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Column_Name_DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Default' in table 'MB_Native_1011' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Column_Name_DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Is_Special() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011.Is_SpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Is Special' in table 'MB_Native_1011' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011.Is_SpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTweak_NameNull() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Tweak_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTweak_NameNull()
            Me(Me.tableMB_Native_1011.Tweak_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField_IDs_MB_Native_1011Null() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Field_IDs_MB_Native_1011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField_IDs_MB_Native_1011Null()
            Me(Me.tableMB_Native_1011.Field_IDs_MB_Native_1011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpected_Field_Counts_MB_Native_1011Null() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Expected_Field_Counts_MB_Native_1011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpected_Field_Counts_MB_Native_1011Null()
            Me(Me.tableMB_Native_1011.Expected_Field_Counts_MB_Native_1011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine_IDs_MB_Native_1011Null() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Line_IDs_MB_Native_1011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLine_IDs_MB_Native_1011Null()
            Me(Me.tableMB_Native_1011.Line_IDs_MB_Native_1011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModule_Files_MB_Native_1011Null() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Module_Files_MB_Native_1011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModule_Files_MB_Native_1011Null()
            Me(Me.tableMB_Native_1011.Module_Files_MB_Native_1011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLines_To_Skip_MB_Native_1011Null() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Lines_To_Skip_MB_Native_1011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLines_To_Skip_MB_Native_1011Null()
            Me(Me.tableMB_Native_1011.Lines_To_Skip_MB_Native_1011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault_Values_MB_Native_1011Null() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Default_Values_MB_Native_1011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault_Values_MB_Native_1011Null()
            Me(Me.tableMB_Native_1011.Default_Values_MB_Native_1011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabel_Text_MB_Native_1011Null() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Label_Text_MB_Native_1011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabel_Text_MB_Native_1011Null()
            Me(Me.tableMB_Native_1011.Label_Text_MB_Native_1011Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIgnore_Line_IDsNull() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Ignore_Line_IDsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIgnore_Line_IDsNull()
            Me(Me.tableMB_Native_1011.Ignore_Line_IDsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPanel_NameNull() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Panel_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPanel_NameNull()
            Me(Me.tableMB_Native_1011.Panel_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_NameNull() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Control_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_NameNull()
            Me(Me.tableMB_Native_1011.Control_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRow_NameNull() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Row_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRow_NameNull()
            Me(Me.tableMB_Native_1011.Row_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn_Name_CurrentNull() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Column_Name_CurrentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_CurrentNull()
            Me(Me.tableMB_Native_1011.Column_Name_CurrentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn_Name_DefaultNull() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Column_Name_DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_DefaultNull()
            Me(Me.tableMB_Native_1011.Column_Name_DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIs_SpecialNull() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011.Is_SpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIs_SpecialNull()
            Me(Me.tableMB_Native_1011.Is_SpecialColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MB_Native_1011_SpecialRow
        Inherits Global.System.Data.DataRow
        
        Private tableMB_Native_1011_Special As MB_Native_1011_SpecialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMB_Native_1011_Special = CType(Me.Table,MB_Native_1011_SpecialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Return CType(Me(Me.tableMB_Native_1011_Special.Tweak_NameColumn),String)
            End Get
            Set
                Me(Me.tableMB_Native_1011_Special.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MB_Native_1011() As String
            Get
                Try 
                    Return CType(Me(Me.tableMB_Native_1011_Special.MB_Native_1011Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MB_Native_1011' in table 'MB_Native_1011_Special' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableMB_Native_1011_Special.MB_Native_1011Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMB_Native_1011Null() As Boolean
            Return Me.IsNull(Me.tableMB_Native_1011_Special.MB_Native_1011Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMB_Native_1011Null()
            Me(Me.tableMB_Native_1011_Special.MB_Native_1011Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WB_Native_1143Row
        Inherits Global.System.Data.DataRow
        
        Private tableWB_Native_1143 As WB_Native_1143DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWB_Native_1143 = CType(Me.Table,WB_Native_1143DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Tweak_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tweak Name' in table 'WB_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field_IDs_WB_Native_1143() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Field_IDs_WB_Native_1143Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field IDs_WB_Native_1143' in table 'WB_Native_1143' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Field_IDs_WB_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expected_Field_Counts_WB_Native_1143() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Expected_Field_Counts_WB_Native_1143Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expected Field Counts_WB_Native_1143' in table 'WB_Native_1"& _ 
                            "143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Expected_Field_Counts_WB_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line_IDs_WB_Native_1143() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Line_IDs_WB_Native_1143Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line IDs_WB_Native_1143' in table 'WB_Native_1143' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Line_IDs_WB_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Module_Files_WB_Native_1143() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Module_Files_WB_Native_1143Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Module Files_WB_Native_1143' in table 'WB_Native_1143' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Module_Files_WB_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lines_To_Skip_WB_Native_1143() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Lines_To_Skip_WB_Native_1143Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lines To Skip_WB_Native_1143' in table 'WB_Native_1143' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Lines_To_Skip_WB_Native_1143Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
