Option Strict Off
Option Explicit On

Namespace TweakMB
Partial Public Class TweakDataDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class WB_Native_1143Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default_Values_WB_Native_1143() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Default_Values_WB_Native_1143Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default Values_WB_Native_1143' in table 'WB_Native_1143' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Default_Values_WB_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Label_Text_WB_Native_1143() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Label_Text_WB_Native_1143Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Label Text_WB_Native_1143' in table 'WB_Native_1143' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Label_Text_WB_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ignore_Line_IDs() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Ignore_Line_IDsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ignore Line IDs' in table 'WB_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Ignore_Line_IDsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Panel_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Panel_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Panel Name' in table 'WB_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Panel_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Control_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control Name' in table 'WB_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Control_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Row_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Row_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Row Name' in table 'WB_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Row_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Current() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Column_Name_CurrentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Current' in table 'WB_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Column_Name_CurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Column_Name_DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Default' in table 'WB_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Column_Name_DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Is_Special() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143.Is_SpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Is Special' in table 'WB_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143.Is_SpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTweak_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Tweak_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTweak_NameNull()
            Me(Me.tableWB_Native_1143.Tweak_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField_IDs_WB_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Field_IDs_WB_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField_IDs_WB_Native_1143Null()
            Me(Me.tableWB_Native_1143.Field_IDs_WB_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpected_Field_Counts_WB_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Expected_Field_Counts_WB_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpected_Field_Counts_WB_Native_1143Null()
            Me(Me.tableWB_Native_1143.Expected_Field_Counts_WB_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine_IDs_WB_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Line_IDs_WB_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLine_IDs_WB_Native_1143Null()
            Me(Me.tableWB_Native_1143.Line_IDs_WB_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModule_Files_WB_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Module_Files_WB_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModule_Files_WB_Native_1143Null()
            Me(Me.tableWB_Native_1143.Module_Files_WB_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLines_To_Skip_WB_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Lines_To_Skip_WB_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLines_To_Skip_WB_Native_1143Null()
            Me(Me.tableWB_Native_1143.Lines_To_Skip_WB_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefault_Values_WB_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Default_Values_WB_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefault_Values_WB_Native_1143Null()
            Me(Me.tableWB_Native_1143.Default_Values_WB_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabel_Text_WB_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Label_Text_WB_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabel_Text_WB_Native_1143Null()
            Me(Me.tableWB_Native_1143.Label_Text_WB_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIgnore_Line_IDsNull() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Ignore_Line_IDsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIgnore_Line_IDsNull()
            Me(Me.tableWB_Native_1143.Ignore_Line_IDsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPanel_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Panel_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPanel_NameNull()
            Me(Me.tableWB_Native_1143.Panel_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsControl_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Control_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetControl_NameNull()
            Me(Me.tableWB_Native_1143.Control_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRow_NameNull() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Row_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRow_NameNull()
            Me(Me.tableWB_Native_1143.Row_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn_Name_CurrentNull() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Column_Name_CurrentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_CurrentNull()
            Me(Me.tableWB_Native_1143.Column_Name_CurrentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumn_Name_DefaultNull() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Column_Name_DefaultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumn_Name_DefaultNull()
            Me(Me.tableWB_Native_1143.Column_Name_DefaultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIs_SpecialNull() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143.Is_SpecialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIs_SpecialNull()
            Me(Me.tableWB_Native_1143.Is_SpecialColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WB_Native_1143_SpecialRow
        Inherits Global.System.Data.DataRow
        
        Private tableWB_Native_1143_Special As WB_Native_1143_SpecialDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWB_Native_1143_Special = CType(Me.Table,WB_Native_1143_SpecialDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Return CType(Me(Me.tableWB_Native_1143_Special.Tweak_NameColumn),String)
            End Get
            Set
                Me(Me.tableWB_Native_1143_Special.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WB_Native_1143() As String
            Get
                Try 
                    Return CType(Me(Me.tableWB_Native_1143_Special.WB_Native_1143Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WB_Native_1143' in table 'WB_Native_1143_Special' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWB_Native_1143_Special.WB_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWB_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWB_Native_1143_Special.WB_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWB_Native_1143Null()
            Me(Me.tableWB_Native_1143_Special.WB_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class WFS_Native_1143Row
        Inherits Global.System.Data.DataRow
        
        Private tableWFS_Native_1143 As WFS_Native_1143DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWFS_Native_1143 = CType(Me.Table,WFS_Native_1143DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tweak_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Tweak_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tweak Name' in table 'WFS_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Tweak_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Field_IDs_WFS_Native_1143() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Field_IDs_WFS_Native_1143Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field IDs_WFS_Native_1143' in table 'WFS_Native_1143' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Field_IDs_WFS_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expected_Field_Counts_WFS_Native_1143() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Expected_Field_Counts_WFS_Native_1143Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expected Field Counts_WFS_Native_1143' in table 'WFS_Native_11"& _ 
                            "43' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Expected_Field_Counts_WFS_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Line_IDs_WFS_Native_1143() As String
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Line_IDs_WFS_Native_1143Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Line IDs_WFS_Native_1143' in table 'WFS_Native_1143' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Line_IDs_WFS_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Module_Files_WFS_Native_1143() As String
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Module_Files_WFS_Native_1143Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Module Files_WFS_Native_1143' in table 'WFS_Native_1143' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Module_Files_WFS_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lines_To_Skip_WFS_Native_1143() As Double
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Lines_To_Skip_WFS_Native_1143Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lines To Skip_WFS_Native_1143' in table 'WFS_Native_1143' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Lines_To_Skip_WFS_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Default_Values_WFS_Native_1143() As String
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Default_Values_WFS_Native_1143Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Default Values_WFS_Native_1143' in table 'WFS_Native_1143' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Default_Values_WFS_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Label_Text_WFS_Native_1143() As String
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Label_Text_WFS_Native_1143Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Label Text_WFS_Native_1143' in table 'WFS_Native_1143' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Label_Text_WFS_Native_1143Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ignore_Line_IDs() As String
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Ignore_Line_IDsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ignore Line IDs' in table 'WFS_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Ignore_Line_IDsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Panel_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Panel_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Panel Name' in table 'WFS_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Panel_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Control_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Control_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control Name' in table 'WFS_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Control_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Row_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Row_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Row Name' in table 'WFS_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Row_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Current() As String
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Column_Name_CurrentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Current' in table 'WFS_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Column_Name_CurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Column_Name_Default() As String
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Column_Name_DefaultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Column Name Default' in table 'WFS_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Column_Name_DefaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Is_Special() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableWFS_Native_1143.Is_SpecialColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Is Special' in table 'WFS_Native_1143' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWFS_Native_1143.Is_SpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTweak_NameNull() As Boolean
            Return Me.IsNull(Me.tableWFS_Native_1143.Tweak_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTweak_NameNull()
            Me(Me.tableWFS_Native_1143.Tweak_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsField_IDs_WFS_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWFS_Native_1143.Field_IDs_WFS_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetField_IDs_WFS_Native_1143Null()
            Me(Me.tableWFS_Native_1143.Field_IDs_WFS_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpected_Field_Counts_WFS_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWFS_Native_1143.Expected_Field_Counts_WFS_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpected_Field_Counts_WFS_Native_1143Null()
            Me(Me.tableWFS_Native_1143.Expected_Field_Counts_WFS_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLine_IDs_WFS_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWFS_Native_1143.Line_IDs_WFS_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLine_IDs_WFS_Native_1143Null()
            Me(Me.tableWFS_Native_1143.Line_IDs_WFS_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModule_Files_WFS_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWFS_Native_1143.Module_Files_WFS_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModule_Files_WFS_Native_1143Null()
            Me(Me.tableWFS_Native_1143.Module_Files_WFS_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLines_To_Skip_WFS_Native_1143Null() As Boolean
            Return Me.IsNull(Me.tableWFS_Native_1143.Lines_To_Skip_WFS_Native_1143Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLines_To_Skip_WFS_Native_1143Null()
            Me(Me.tableWFS_Native_1143.Lines_To_Skip_WFS_Native_1143Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
