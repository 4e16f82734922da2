Namespace TweakMB
Partial Public Class TweakDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WB_Diplomacy_41Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_DefaultNull()
            Me(Me.tableWB_Diplomacy_41.Column_Name_DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIs_SpecialNull() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_41.Is_SpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIs_SpecialNull()
            Me(Me.tableWB_Diplomacy_41.Is_SpecialColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WB_Diplomacy_41_SpecialRow
        Inherits Global.System.Data.DataRow
        
        Private tableWB_Diplomacy_41_Special As WB_Diplomacy_41_SpecialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWB_Diplomacy_41_Special = CType(Me.Table,WB_Diplomacy_41_SpecialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Return CType(Me(Me.tableWB_Diplomacy_41_Special.Tweak_NameColumn),String)
            End Get
            Set
                Me(Me.tableWB_Diplomacy_41_Special.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WB_Diplomacy_41() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_41_Special.WB_Diplomacy_41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WB_Diplomacy_41' in table 'WB_Diplomacy_41_Special' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_41_Special.WB_Diplomacy_41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWB_Diplomacy_41Null() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_41_Special.WB_Diplomacy_41Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWB_Diplomacy_41Null()
            Me(Me.tableWB_Diplomacy_41_Special.WB_Diplomacy_41Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WB_SoD_390Row
        Inherits Global.System.Data.DataRow
        
        Private tableWB_SoD_390 As WB_SoD_390DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWB_SoD_390 = CType(Me.Table,WB_SoD_390DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Tweak_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tweak Name' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field_IDs_WB_SoD_390() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Field_IDs_WB_SoD_390Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field IDs_WB_SoD_390' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Field_IDs_WB_SoD_390Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expected_Field_Counts_WB_SoD_390() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Expected_Field_Counts_WB_SoD_390Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expected Field Counts_WB_SoD_390' in table 'WB_SoD_390' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Expected_Field_Counts_WB_SoD_390Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line_IDs_WB_SoD_390() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Line_IDs_WB_SoD_390Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line IDs_WB_SoD_390' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Line_IDs_WB_SoD_390Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Module_Files_WB_SoD_390() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Module_Files_WB_SoD_390Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Module Files_WB_SoD_390' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Module_Files_WB_SoD_390Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lines_To_Skip_WB_SoD_390() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Lines_To_Skip_WB_SoD_390Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lines To Skip_WB_SoD_390' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Lines_To_Skip_WB_SoD_390Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default_Values_WB_SoD_390() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Default_Values_WB_SoD_390Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default Values_WB_SoD_390' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Default_Values_WB_SoD_390Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Label_Text_WB_SoD_390() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Label_Text_WB_SoD_390Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Label Text_WB_SoD_390' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Label_Text_WB_SoD_390Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ignore_Line_IDs() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Ignore_Line_IDsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ignore Line IDs' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Ignore_Line_IDsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Panel_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Panel_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Panel Name' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Panel_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Control_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control Name' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Control_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Row_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Row_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Row Name' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Row_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Current() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Column_Name_CurrentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Current' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Column_Name_CurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Column_Name_DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Default' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Column_Name_DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Is_Special() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWB_SoD_390.Is_SpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Is Special' in table 'WB_SoD_390' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_SoD_390.Is_SpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTweak_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Tweak_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTweak_NameNull()
            Me(Me.tableWB_SoD_390.Tweak_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField_IDs_WB_SoD_390Null() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Field_IDs_WB_SoD_390Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField_IDs_WB_SoD_390Null()
            Me(Me.tableWB_SoD_390.Field_IDs_WB_SoD_390Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpected_Field_Counts_WB_SoD_390Null() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Expected_Field_Counts_WB_SoD_390Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpected_Field_Counts_WB_SoD_390Null()
            Me(Me.tableWB_SoD_390.Expected_Field_Counts_WB_SoD_390Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine_IDs_WB_SoD_390Null() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Line_IDs_WB_SoD_390Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLine_IDs_WB_SoD_390Null()
            Me(Me.tableWB_SoD_390.Line_IDs_WB_SoD_390Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModule_Files_WB_SoD_390Null() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Module_Files_WB_SoD_390Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModule_Files_WB_SoD_390Null()
            Me(Me.tableWB_SoD_390.Module_Files_WB_SoD_390Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLines_To_Skip_WB_SoD_390Null() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Lines_To_Skip_WB_SoD_390Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLines_To_Skip_WB_SoD_390Null()
            Me(Me.tableWB_SoD_390.Lines_To_Skip_WB_SoD_390Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault_Values_WB_SoD_390Null() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Default_Values_WB_SoD_390Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault_Values_WB_SoD_390Null()
            Me(Me.tableWB_SoD_390.Default_Values_WB_SoD_390Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabel_Text_WB_SoD_390Null() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Label_Text_WB_SoD_390Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabel_Text_WB_SoD_390Null()
            Me(Me.tableWB_SoD_390.Label_Text_WB_SoD_390Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIgnore_Line_IDsNull() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Ignore_Line_IDsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIgnore_Line_IDsNull()
            Me(Me.tableWB_SoD_390.Ignore_Line_IDsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPanel_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Panel_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPanel_NameNull()
            Me(Me.tableWB_SoD_390.Panel_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Control_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_NameNull()
            Me(Me.tableWB_SoD_390.Control_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRow_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Row_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRow_NameNull()
            Me(Me.tableWB_SoD_390.Row_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn_Name_CurrentNull() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Column_Name_CurrentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_CurrentNull()
            Me(Me.tableWB_SoD_390.Column_Name_CurrentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn_Name_DefaultNull() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Column_Name_DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_DefaultNull()
            Me(Me.tableWB_SoD_390.Column_Name_DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIs_SpecialNull() As Boolean
            Return Me.IsNull(Me.tableWB_SoD_390.Is_SpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIs_SpecialNull()
            Me(Me.tableWB_SoD_390.Is_SpecialColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WB_Sod_390_SpecialRow
        Inherits Global.System.Data.DataRow
        
        Private tableWB_Sod_390_Special As WB_Sod_390_SpecialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWB_Sod_390_Special = CType(Me.Table,WB_Sod_390_SpecialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Return CType(Me(Me.tableWB_Sod_390_Special.Tweak_NameColumn),String)
            End Get
            Set
                Me(Me.tableWB_Sod_390_Special.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WB_SoD_390() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Sod_390_Special.WB_SoD_390Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WB_SoD_390' in table 'WB_Sod_390_Special' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Sod_390_Special.WB_SoD_390Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWB_SoD_390Null() As Boolean
            Return Me.IsNull(Me.tableWB_Sod_390_Special.WB_SoD_390Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWB_SoD_390Null()
            Me(Me.tableWB_Sod_390_Special.WB_SoD_390Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WB_1257AD_R65Row
        Inherits Global.System.Data.DataRow
        
        Private tableWB_1257AD_R65 As WB_1257AD_R65DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWB_1257AD_R65 = CType(Me.Table,WB_1257AD_R65DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Tweak_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tweak Name' in table 'WB_1257AD_R65' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field_IDs_WB_1257AD_R65() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Field_IDs_WB_1257AD_R65Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field IDs_WB_1257AD_R65' in table 'WB_1257AD_R65' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Field_IDs_WB_1257AD_R65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expected_Field_Counts_WB_1257AD_R65() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Expected_Field_Counts_WB_1257AD_R65Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expected Field Counts_WB_1257AD_R65' in table 'WB_1257AD_R65' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Expected_Field_Counts_WB_1257AD_R65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line_IDs_WB_1257AD_R65() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Line_IDs_WB_1257AD_R65Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line IDs_WB_1257AD_R65' in table 'WB_1257AD_R65' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Line_IDs_WB_1257AD_R65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Module_Files_WB_1257AD_R65() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Module_Files_WB_1257AD_R65Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Module Files_WB_1257AD_R65' in table 'WB_1257AD_R65' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Module_Files_WB_1257AD_R65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lines_To_Skip_WB_1257AD_R65() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Lines_To_Skip_WB_1257AD_R65Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lines To Skip_WB_1257AD_R65' in table 'WB_1257AD_R65' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Lines_To_Skip_WB_1257AD_R65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default_Values_WB_1257AD_R65() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Default_Values_WB_1257AD_R65Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default Values_WB_1257AD_R65' in table 'WB_1257AD_R65' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Default_Values_WB_1257AD_R65Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
