Namespace TweakMB
Partial Public Class TweakDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WB_Diplomacy_42Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLines_To_Skip_WB_Diplomacy_42Null()
            Me(Me.tableWB_Diplomacy_42.Lines_To_Skip_WB_Diplomacy_42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault_Values_WB_Diplomacy_42Null() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Default_Values_WB_Diplomacy_42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault_Values_WB_Diplomacy_42Null()
            Me(Me.tableWB_Diplomacy_42.Default_Values_WB_Diplomacy_42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabel_Text_WB_Diplomacy_42Null() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Label_Text_WB_Diplomacy_42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabel_Text_WB_Diplomacy_42Null()
            Me(Me.tableWB_Diplomacy_42.Label_Text_WB_Diplomacy_42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIgnore_Line_IDsNull() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Ignore_Line_IDsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIgnore_Line_IDsNull()
            Me(Me.tableWB_Diplomacy_42.Ignore_Line_IDsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPanel_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Panel_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPanel_NameNull()
            Me(Me.tableWB_Diplomacy_42.Panel_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Control_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_NameNull()
            Me(Me.tableWB_Diplomacy_42.Control_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRow_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Row_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRow_NameNull()
            Me(Me.tableWB_Diplomacy_42.Row_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn_Name_CurrentNull() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Column_Name_CurrentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_CurrentNull()
            Me(Me.tableWB_Diplomacy_42.Column_Name_CurrentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn_Name_DefaultNull() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Column_Name_DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_DefaultNull()
            Me(Me.tableWB_Diplomacy_42.Column_Name_DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIs_SpecialNull() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Is_SpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIs_SpecialNull()
            Me(Me.tableWB_Diplomacy_42.Is_SpecialColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WB_Diplomacy_42_SpecialRow
        Inherits Global.System.Data.DataRow
        
        Private tableWB_Diplomacy_42_Special As WB_Diplomacy_42_SpecialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWB_Diplomacy_42_Special = CType(Me.Table,WB_Diplomacy_42_SpecialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Return CType(Me(Me.tableWB_Diplomacy_42_Special.Tweak_NameColumn),String)
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42_Special.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WB_Diplomacy_42() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42_Special.WB_Diplomacy_42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WB_Diplomacy_42' in table 'WB_Diplomacy_42_Special' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42_Special.WB_Diplomacy_42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWB_Diplomacy_42Null() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42_Special.WB_Diplomacy_42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWB_Diplomacy_42Null()
            Me(Me.tableWB_Diplomacy_42_Special.WB_Diplomacy_42Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WB_NE_0586Row
        Inherits Global.System.Data.DataRow
        
        Private tableWB_NE_0586 As WB_NE_0586DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWB_NE_0586 = CType(Me.Table,WB_NE_0586DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Tweak_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tweak Name' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field_IDs_WB_NE_0586() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Field_IDs_WB_NE_0586Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field IDs_WB_NE_0586' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Field_IDs_WB_NE_0586Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expected_Field_Counts_WB_NE_0586() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Expected_Field_Counts_WB_NE_0586Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expected Field Counts_WB_NE_0586' in table 'WB_NE_0586' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Expected_Field_Counts_WB_NE_0586Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line_IDs_WB_NE_0586() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Line_IDs_WB_NE_0586Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line IDs_WB_NE_0586' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Line_IDs_WB_NE_0586Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Module_Files_WB_NE_0586() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Module_Files_WB_NE_0586Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Module Files_WB_NE_0586' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Module_Files_WB_NE_0586Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lines_To_Skip_WB_NE_0586() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Lines_To_Skip_WB_NE_0586Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lines To Skip_WB_NE_0586' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Lines_To_Skip_WB_NE_0586Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default_Values_WB_NE_0586() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Default_Values_WB_NE_0586Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default Values_WB_NE_0586' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Default_Values_WB_NE_0586Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Label_Text_WB_NE_0586() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Label_Text_WB_NE_0586Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Label Text_WB_NE_0586' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Label_Text_WB_NE_0586Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ignore_Line_IDs() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Ignore_Line_IDsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ignore Line IDs' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Ignore_Line_IDsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Panel_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Panel_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Panel Name' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Panel_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Control_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control Name' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Control_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Row_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Row_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Row Name' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Row_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Current() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Column_Name_CurrentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Current' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Column_Name_CurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Column_Name_DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Default' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Column_Name_DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Is_Special() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586.Is_SpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Is Special' in table 'WB_NE_0586' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586.Is_SpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTweak_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Tweak_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTweak_NameNull()
            Me(Me.tableWB_NE_0586.Tweak_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField_IDs_WB_NE_0586Null() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Field_IDs_WB_NE_0586Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField_IDs_WB_NE_0586Null()
            Me(Me.tableWB_NE_0586.Field_IDs_WB_NE_0586Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpected_Field_Counts_WB_NE_0586Null() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Expected_Field_Counts_WB_NE_0586Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpected_Field_Counts_WB_NE_0586Null()
            Me(Me.tableWB_NE_0586.Expected_Field_Counts_WB_NE_0586Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine_IDs_WB_NE_0586Null() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Line_IDs_WB_NE_0586Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLine_IDs_WB_NE_0586Null()
            Me(Me.tableWB_NE_0586.Line_IDs_WB_NE_0586Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModule_Files_WB_NE_0586Null() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Module_Files_WB_NE_0586Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModule_Files_WB_NE_0586Null()
            Me(Me.tableWB_NE_0586.Module_Files_WB_NE_0586Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLines_To_Skip_WB_NE_0586Null() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Lines_To_Skip_WB_NE_0586Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLines_To_Skip_WB_NE_0586Null()
            Me(Me.tableWB_NE_0586.Lines_To_Skip_WB_NE_0586Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault_Values_WB_NE_0586Null() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Default_Values_WB_NE_0586Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault_Values_WB_NE_0586Null()
            Me(Me.tableWB_NE_0586.Default_Values_WB_NE_0586Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabel_Text_WB_NE_0586Null() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Label_Text_WB_NE_0586Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabel_Text_WB_NE_0586Null()
            Me(Me.tableWB_NE_0586.Label_Text_WB_NE_0586Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIgnore_Line_IDsNull() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Ignore_Line_IDsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIgnore_Line_IDsNull()
            Me(Me.tableWB_NE_0586.Ignore_Line_IDsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPanel_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Panel_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPanel_NameNull()
            Me(Me.tableWB_NE_0586.Panel_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Control_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_NameNull()
            Me(Me.tableWB_NE_0586.Control_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRow_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Row_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRow_NameNull()
            Me(Me.tableWB_NE_0586.Row_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn_Name_CurrentNull() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Column_Name_CurrentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_CurrentNull()
            Me(Me.tableWB_NE_0586.Column_Name_CurrentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn_Name_DefaultNull() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Column_Name_DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_DefaultNull()
            Me(Me.tableWB_NE_0586.Column_Name_DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIs_SpecialNull() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586.Is_SpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIs_SpecialNull()
            Me(Me.tableWB_NE_0586.Is_SpecialColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WB_NE_0586_SpecialRow
        Inherits Global.System.Data.DataRow
        
        Private tableWB_NE_0586_Special As WB_NE_0586_SpecialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWB_NE_0586_Special = CType(Me.Table,WB_NE_0586_SpecialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Return CType(Me(Me.tableWB_NE_0586_Special.Tweak_NameColumn),String)
            End Get
            Set
                Me(Me.tableWB_NE_0586_Special.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WB_NE_0586() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_NE_0586_Special.WB_NE_0586Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WB_NE_0586' in table 'WB_NE_0586_Special' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_NE_0586_Special.WB_NE_0586Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWB_NE_0586Null() As Boolean
            Return Me.IsNull(Me.tableWB_NE_0586_Special.WB_NE_0586Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWB_NE_0586Null()
            Me(Me.tableWB_NE_0586_Special.WB_NE_0586Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WB_Brytenwalda_139Row
        Inherits Global.System.Data.DataRow
        
        Private tableWB_Brytenwalda_139 As WB_Brytenwalda_139DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWB_Brytenwalda_139 = CType(Me.Table,WB_Brytenwalda_139DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Brytenwalda_139.Tweak_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tweak Name' in table 'WB_Brytenwalda_139' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Brytenwalda_139.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field_IDs_WB_Brytenwalda_139() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_Brytenwalda_139.Field_IDs_WB_Brytenwalda_139Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field IDs_WB_Brytenwalda_139' in table 'WB_Brytenwalda_139' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Brytenwalda_139.Field_IDs_WB_Brytenwalda_139Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
