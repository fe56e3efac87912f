Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rport_Quarinor_detalesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Report_Quarinor_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_detales.Report_Quarinor_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Report_Quarinor_ID' in table 'Rport_Quarinor_detales' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_detales.Report_Quarinor_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Moashr_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_detales.Moashr_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moashr_id' in table 'Rport_Quarinor_detales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_detales.Moashr_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rmz() As String
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_detales.RmzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rmz' in table 'Rport_Quarinor_detales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_detales.RmzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Moashr_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_detales.Moashr_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moashr_name' in table 'Rport_Quarinor_detales' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_detales.Moashr_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mgal_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_detales.Mgal_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgal_id' in table 'Rport_Quarinor_detales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_detales.Mgal_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Miyar_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_detales.Miyar_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Miyar_id' in table 'Rport_Quarinor_detales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_detales.Miyar_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MJAL_Eshraf_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_detales.MJAL_Eshraf_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJAL_Eshraf_id' in table 'Rport_Quarinor_detales' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_detales.MJAL_Eshraf_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NSBH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_detales.NSBHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSBH' in table 'Rport_Quarinor_detales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_detales.NSBHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Moashr_Level() As String
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_detales.Moashr_LevelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moashr_Level' in table 'Rport_Quarinor_detales' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_detales.Moashr_LevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property school_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_detales.school_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'school_id' in table 'Rport_Quarinor_detales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_detales.school_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Is_select() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_detales.Is_selectColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Is_select' in table 'Rport_Quarinor_detales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_detales.Is_selectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReport_Quarinor_IDNull() As Boolean
            Return Me.IsNull(Me.tableRport_Quarinor_detales.Report_Quarinor_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReport_Quarinor_IDNull()
            Me(Me.tableRport_Quarinor_detales.Report_Quarinor_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMoashr_idNull() As Boolean
            Return Me.IsNull(Me.tableRport_Quarinor_detales.Moashr_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMoashr_idNull()
            Me(Me.tableRport_Quarinor_detales.Moashr_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRmzNull() As Boolean
            Return Me.IsNull(Me.tableRport_Quarinor_detales.RmzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRmzNull()
            Me(Me.tableRport_Quarinor_detales.RmzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMoashr_nameNull() As Boolean
            Return Me.IsNull(Me.tableRport_Quarinor_detales.Moashr_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMoashr_nameNull()
            Me(Me.tableRport_Quarinor_detales.Moashr_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMgal_idNull() As Boolean
            Return Me.IsNull(Me.tableRport_Quarinor_detales.Mgal_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMgal_idNull()
            Me(Me.tableRport_Quarinor_detales.Mgal_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMiyar_idNull() As Boolean
            Return Me.IsNull(Me.tableRport_Quarinor_detales.Miyar_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMiyar_idNull()
            Me(Me.tableRport_Quarinor_detales.Miyar_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMJAL_Eshraf_idNull() As Boolean
            Return Me.IsNull(Me.tableRport_Quarinor_detales.MJAL_Eshraf_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMJAL_Eshraf_idNull()
            Me(Me.tableRport_Quarinor_detales.MJAL_Eshraf_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNSBHNull() As Boolean
            Return Me.IsNull(Me.tableRport_Quarinor_detales.NSBHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNSBHNull()
            Me(Me.tableRport_Quarinor_detales.NSBHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMoashr_LevelNull() As Boolean
            Return Me.IsNull(Me.tableRport_Quarinor_detales.Moashr_LevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMoashr_LevelNull()
            Me(Me.tableRport_Quarinor_detales.Moashr_LevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isschool_idNull() As Boolean
            Return Me.IsNull(Me.tableRport_Quarinor_detales.school_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setschool_idNull()
            Me(Me.tableRport_Quarinor_detales.school_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIs_selectNull() As Boolean
            Return Me.IsNull(Me.tableRport_Quarinor_detales.Is_selectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIs_selectNull()
            Me(Me.tableRport_Quarinor_detales.Is_selectColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Rport_Quarinor_mainRow
        Inherits Global.System.Data.DataRow
        
        Private tableRport_Quarinor_main As Rport_Quarinor_mainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRport_Quarinor_main = CType(Me.Table,Rport_Quarinor_mainDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Report_Quarinor_ID() As Integer
            Get
                Return CType(Me(Me.tableRport_Quarinor_main.Report_Quarinor_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.Report_Quarinor_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Report_Quarinor() As String
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.Report_QuarinorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Report_Quarinor' in table 'Rport_Quarinor_main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.Report_QuarinorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TypeQuarinor() As String
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.TypeQuarinorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeQuarinor' in table 'Rport_Quarinor_main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.TypeQuarinorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nsbah_school() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.Nsbah_schoolColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nsbah_school' in table 'Rport_Quarinor_main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.Nsbah_schoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Level_school() As String
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.Level_schoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Level_school' in table 'Rport_Quarinor_main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.Level_schoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Report_date() As String
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.Report_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Report_date' in table 'Rport_Quarinor_main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.Report_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mgal_edarh_madl() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.mgal_edarh_madlColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mgal_edarh_madl' in table 'Rport_Quarinor_main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.mgal_edarh_madlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mgal_edarh_level() As String
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.mgal_edarh_levelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mgal_edarh_level' in table 'Rport_Quarinor_main' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.mgal_edarh_levelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mgal_Talem_madl() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.mgal_Talem_madlColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mgal_Talem_madl' in table 'Rport_Quarinor_main' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.mgal_Talem_madlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mgal_Talem_level() As String
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.mgal_Talem_levelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mgal_Talem_level' in table 'Rport_Quarinor_main' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.mgal_Talem_levelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mgal_NwatgTalem_madl() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.mgal_NwatgTalem_madlColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mgal_NwatgTalem_madl' in table 'Rport_Quarinor_main' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.mgal_NwatgTalem_madlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mgal_NwatgTalem_level() As String
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.mgal_NwatgTalem_levelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mgal_NwatgTalem_level' in table 'Rport_Quarinor_main' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.mgal_NwatgTalem_levelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mgal_biah_madl() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.mgal_biah_madlColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mgal_biah_madl' in table 'Rport_Quarinor_main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.mgal_biah_madlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mgal_biah_level() As String
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.mgal_biah_levelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mgal_biah_level' in table 'Rport_Quarinor_main' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.mgal_biah_levelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property school_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRport_Quarinor_main.school_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'school_id' in table 'Rport_Quarinor_main' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRport_Quarinor_main.school_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReport_QuarinorNull() As Boolean
            Return Me.IsNull(Me.tableRport_Quarinor_main.Report_QuarinorColumn)
        End Function
        
    End Class
    
End Class
