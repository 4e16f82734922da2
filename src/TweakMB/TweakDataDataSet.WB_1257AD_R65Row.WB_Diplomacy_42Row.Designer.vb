Namespace TweakMB
Partial Public Class TweakDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WB_1257AD_R65Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Label_Text_WB_1257AD_R65() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Label_Text_WB_1257AD_R65Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Label Text_WB_1257AD_R65' in table 'WB_1257AD_R65' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Label_Text_WB_1257AD_R65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ignore_Line_IDs() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Ignore_Line_IDsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ignore Line IDs' in table 'WB_1257AD_R65' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Ignore_Line_IDsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Panel_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Panel_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Panel Name' in table 'WB_1257AD_R65' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Panel_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Control_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control Name' in table 'WB_1257AD_R65' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Control_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Row_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Row_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Row Name' in table 'WB_1257AD_R65' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Row_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Current() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Column_Name_CurrentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Current' in table 'WB_1257AD_R65' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Column_Name_CurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Column_Name_DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Default' in table 'WB_1257AD_R65' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Column_Name_DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Is_Special() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65.Is_SpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Is Special' in table 'WB_1257AD_R65' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65.Is_SpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTweak_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Tweak_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTweak_NameNull()
            Me(Me.tableWB_1257AD_R65.Tweak_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField_IDs_WB_1257AD_R65Null() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Field_IDs_WB_1257AD_R65Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField_IDs_WB_1257AD_R65Null()
            Me(Me.tableWB_1257AD_R65.Field_IDs_WB_1257AD_R65Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpected_Field_Counts_WB_1257AD_R65Null() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Expected_Field_Counts_WB_1257AD_R65Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpected_Field_Counts_WB_1257AD_R65Null()
            Me(Me.tableWB_1257AD_R65.Expected_Field_Counts_WB_1257AD_R65Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine_IDs_WB_1257AD_R65Null() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Line_IDs_WB_1257AD_R65Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLine_IDs_WB_1257AD_R65Null()
            Me(Me.tableWB_1257AD_R65.Line_IDs_WB_1257AD_R65Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModule_Files_WB_1257AD_R65Null() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Module_Files_WB_1257AD_R65Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModule_Files_WB_1257AD_R65Null()
            Me(Me.tableWB_1257AD_R65.Module_Files_WB_1257AD_R65Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLines_To_Skip_WB_1257AD_R65Null() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Lines_To_Skip_WB_1257AD_R65Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLines_To_Skip_WB_1257AD_R65Null()
            Me(Me.tableWB_1257AD_R65.Lines_To_Skip_WB_1257AD_R65Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault_Values_WB_1257AD_R65Null() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Default_Values_WB_1257AD_R65Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault_Values_WB_1257AD_R65Null()
            Me(Me.tableWB_1257AD_R65.Default_Values_WB_1257AD_R65Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabel_Text_WB_1257AD_R65Null() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Label_Text_WB_1257AD_R65Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabel_Text_WB_1257AD_R65Null()
            Me(Me.tableWB_1257AD_R65.Label_Text_WB_1257AD_R65Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIgnore_Line_IDsNull() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Ignore_Line_IDsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIgnore_Line_IDsNull()
            Me(Me.tableWB_1257AD_R65.Ignore_Line_IDsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPanel_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Panel_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPanel_NameNull()
            Me(Me.tableWB_1257AD_R65.Panel_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Control_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_NameNull()
            Me(Me.tableWB_1257AD_R65.Control_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRow_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Row_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRow_NameNull()
            Me(Me.tableWB_1257AD_R65.Row_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn_Name_CurrentNull() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Column_Name_CurrentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_CurrentNull()
            Me(Me.tableWB_1257AD_R65.Column_Name_CurrentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn_Name_DefaultNull() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Column_Name_DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_DefaultNull()
            Me(Me.tableWB_1257AD_R65.Column_Name_DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIs_SpecialNull() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65.Is_SpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIs_SpecialNull()
            Me(Me.tableWB_1257AD_R65.Is_SpecialColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WB_1257AD_R65_SpecialRow
        Inherits Global.System.Data.DataRow
        
        Private tableWB_1257AD_R65_Special As WB_1257AD_R65_SpecialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWB_1257AD_R65_Special = CType(Me.Table,WB_1257AD_R65_SpecialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Return CType(Me(Me.tableWB_1257AD_R65_Special.Tweak_NameColumn),String)
            End Get
            Set
                Me(Me.tableWB_1257AD_R65_Special.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WB_1257AD_R65() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_1257AD_R65_Special.WB_1257AD_R65Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WB_1257AD_R65' in table 'WB_1257AD_R65_Special' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_1257AD_R65_Special.WB_1257AD_R65Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWB_1257AD_R65Null() As Boolean
            Return Me.IsNull(Me.tableWB_1257AD_R65_Special.WB_1257AD_R65Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWB_1257AD_R65Null()
            Me(Me.tableWB_1257AD_R65_Special.WB_1257AD_R65Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WB_Diplomacy_42Row
        Inherits Global.System.Data.DataRow
        
        Private tableWB_Diplomacy_42 As WB_Diplomacy_42DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWB_Diplomacy_42 = CType(Me.Table,WB_Diplomacy_42DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Tweak_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tweak Name' in table 'WB_Diplomacy_42' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field_IDs_WB_Diplomacy_42() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Field_IDs_WB_Diplomacy_42Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field IDs_WB_Diplomacy_42' in table 'WB_Diplomacy_42' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Field_IDs_WB_Diplomacy_42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expected_Field_Counts_WB_Diplomacy_42() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Expected_Field_Counts_WB_Diplomacy_42Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expected Field Counts_WB_Diplomacy_42' in table 'WB_Diplom"& _ 
                            "acy_42' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Expected_Field_Counts_WB_Diplomacy_42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line_IDs_WB_Diplomacy_42() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Line_IDs_WB_Diplomacy_42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line IDs_WB_Diplomacy_42' in table 'WB_Diplomacy_42' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Line_IDs_WB_Diplomacy_42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Module_Files_WB_Diplomacy_42() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Module_Files_WB_Diplomacy_42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Module Files_WB_Diplomacy_42' in table 'WB_Diplomacy_42' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Module_Files_WB_Diplomacy_42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lines_To_Skip_WB_Diplomacy_42() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Lines_To_Skip_WB_Diplomacy_42Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lines To Skip_WB_Diplomacy_42' in table 'WB_Diplomacy_42' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Lines_To_Skip_WB_Diplomacy_42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default_Values_WB_Diplomacy_42() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Default_Values_WB_Diplomacy_42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default Values_WB_Diplomacy_42' in table 'WB_Diplomacy_42"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Default_Values_WB_Diplomacy_42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Label_Text_WB_Diplomacy_42() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Label_Text_WB_Diplomacy_42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Label Text_WB_Diplomacy_42' in table 'WB_Diplomacy_42' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Label_Text_WB_Diplomacy_42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ignore_Line_IDs() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Ignore_Line_IDsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ignore Line IDs' in table 'WB_Diplomacy_42' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Ignore_Line_IDsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Panel_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Panel_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Panel Name' in table 'WB_Diplomacy_42' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Panel_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Control_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control Name' in table 'WB_Diplomacy_42' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Control_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Row_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Row_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Row Name' in table 'WB_Diplomacy_42' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Row_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Current() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Column_Name_CurrentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Current' in table 'WB_Diplomacy_42' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Column_Name_CurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Column_Name_DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Default' in table 'WB_Diplomacy_42' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Column_Name_DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Is_Special() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWB_Diplomacy_42.Is_SpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Is Special' in table 'WB_Diplomacy_42' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Diplomacy_42.Is_SpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTweak_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Tweak_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTweak_NameNull()
            Me(Me.tableWB_Diplomacy_42.Tweak_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField_IDs_WB_Diplomacy_42Null() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Field_IDs_WB_Diplomacy_42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField_IDs_WB_Diplomacy_42Null()
            Me(Me.tableWB_Diplomacy_42.Field_IDs_WB_Diplomacy_42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpected_Field_Counts_WB_Diplomacy_42Null() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Expected_Field_Counts_WB_Diplomacy_42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpected_Field_Counts_WB_Diplomacy_42Null()
            Me(Me.tableWB_Diplomacy_42.Expected_Field_Counts_WB_Diplomacy_42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine_IDs_WB_Diplomacy_42Null() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Line_IDs_WB_Diplomacy_42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLine_IDs_WB_Diplomacy_42Null()
            Me(Me.tableWB_Diplomacy_42.Line_IDs_WB_Diplomacy_42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModule_Files_WB_Diplomacy_42Null() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Module_Files_WB_Diplomacy_42Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModule_Files_WB_Diplomacy_42Null()
            Me(Me.tableWB_Diplomacy_42.Module_Files_WB_Diplomacy_42Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLines_To_Skip_WB_Diplomacy_42Null() As Boolean
            Return Me.IsNull(Me.tableWB_Diplomacy_42.Lines_To_Skip_WB_Diplomacy_42Column)
        End Function
        
    End Class
    
End Class
End Namespace
