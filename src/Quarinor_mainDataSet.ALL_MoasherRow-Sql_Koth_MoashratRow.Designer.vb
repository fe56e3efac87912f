Partial Public Class Quarinor_mainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ALL_MoasherRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMiyar_idNull()
            Me(Me.tableALL_Moasher.Miyar_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRmzNull() As Boolean
            Return Me.IsNull(Me.tableALL_Moasher.RmzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRmzNull()
            Me(Me.tableALL_Moasher.RmzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isname_m_a_mNull() As Boolean
            Return Me.IsNull(Me.tableALL_Moasher.name_m_a_mColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setname_m_a_mNull()
            Me(Me.tableALL_Moasher.name_m_a_mColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMjal_nameNull() As Boolean
            Return Me.IsNull(Me.tableALL_Moasher.Mjal_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMjal_nameNull()
            Me(Me.tableALL_Moasher.Mjal_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMayar_nameNull() As Boolean
            Return Me.IsNull(Me.tableALL_Moasher.Mayar_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMayar_nameNull()
            Me(Me.tableALL_Moasher.Mayar_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isschool_kasNull() As Boolean
            Return Me.IsNull(Me.tableALL_Moasher.school_kasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setschool_kasNull()
            Me(Me.tableALL_Moasher.school_kasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMJAL_Eshraf_idNull() As Boolean
            Return Me.IsNull(Me.tableALL_Moasher.MJAL_Eshraf_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMJAL_Eshraf_idNull()
            Me(Me.tableALL_Moasher.MJAL_Eshraf_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ALL_MoasherEshrafRow
        Inherits Global.System.Data.DataRow
        
        Private tableALL_MoasherEshraf As ALL_MoasherEshrafDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableALL_MoasherEshraf = CType(Me.Table,ALL_MoasherEshrafDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Moashr_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableALL_MoasherEshraf.Moashr_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moashr_id' in table 'ALL_MoasherEshraf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALL_MoasherEshraf.Moashr_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rmz() As String
            Get
                Try 
                    Return CType(Me(Me.tableALL_MoasherEshraf.RmzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rmz' in table 'ALL_MoasherEshraf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALL_MoasherEshraf.RmzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property name_m_a_m() As String
            Get
                Try 
                    Return CType(Me(Me.tableALL_MoasherEshraf.name_m_a_mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name_m_a_m' in table 'ALL_MoasherEshraf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALL_MoasherEshraf.name_m_a_mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mgal_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableALL_MoasherEshraf.Mgal_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgal_id' in table 'ALL_MoasherEshraf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALL_MoasherEshraf.Mgal_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Miyar_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableALL_MoasherEshraf.Miyar_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Miyar_id' in table 'ALL_MoasherEshraf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALL_MoasherEshraf.Miyar_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MJAL_Eshraf_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableALL_MoasherEshraf.MJAL_Eshraf_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJAL_Eshraf_id' in table 'ALL_MoasherEshraf' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableALL_MoasherEshraf.MJAL_Eshraf_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MJAL_Eshraf() As String
            Get
                Try 
                    Return CType(Me(Me.tableALL_MoasherEshraf.MJAL_EshrafColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJAL_Eshraf' in table 'ALL_MoasherEshraf' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableALL_MoasherEshraf.MJAL_EshrafColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMoashr_idNull() As Boolean
            Return Me.IsNull(Me.tableALL_MoasherEshraf.Moashr_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMoashr_idNull()
            Me(Me.tableALL_MoasherEshraf.Moashr_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRmzNull() As Boolean
            Return Me.IsNull(Me.tableALL_MoasherEshraf.RmzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRmzNull()
            Me(Me.tableALL_MoasherEshraf.RmzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isname_m_a_mNull() As Boolean
            Return Me.IsNull(Me.tableALL_MoasherEshraf.name_m_a_mColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setname_m_a_mNull()
            Me(Me.tableALL_MoasherEshraf.name_m_a_mColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMgal_idNull() As Boolean
            Return Me.IsNull(Me.tableALL_MoasherEshraf.Mgal_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMgal_idNull()
            Me(Me.tableALL_MoasherEshraf.Mgal_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMiyar_idNull() As Boolean
            Return Me.IsNull(Me.tableALL_MoasherEshraf.Miyar_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMiyar_idNull()
            Me(Me.tableALL_MoasherEshraf.Miyar_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMJAL_Eshraf_idNull() As Boolean
            Return Me.IsNull(Me.tableALL_MoasherEshraf.MJAL_Eshraf_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMJAL_Eshraf_idNull()
            Me(Me.tableALL_MoasherEshraf.MJAL_Eshraf_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMJAL_EshrafNull() As Boolean
            Return Me.IsNull(Me.tableALL_MoasherEshraf.MJAL_EshrafColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMJAL_EshrafNull()
            Me(Me.tableALL_MoasherEshraf.MJAL_EshrafColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Sql_Koth_MoashratRow
        Inherits Global.System.Data.DataRow
        
        Private tableSql_Koth_Moashrat As Sql_Koth_MoashratDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSql_Koth_Moashrat = CType(Me.Table,Sql_Koth_MoashratDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Kotah_Moasher_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.Kotah_Moasher_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kotah_Moasher_ID' in table 'Sql_Koth_Moashrat' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.Kotah_Moasher_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property koth_main_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.koth_main_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'koth_main_id' in table 'Sql_Koth_Moashrat' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.koth_main_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MJAL_Eshraf_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.MJAL_Eshraf_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJAL_Eshraf_id' in table 'Sql_Koth_Moashrat' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.MJAL_Eshraf_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mgal_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.Mgal_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgal_id' in table 'Sql_Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.Mgal_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mayar_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.Mayar_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mayar_name' in table 'Sql_Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.Mayar_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Miyar_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.Miyar_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Miyar_id' in table 'Sql_Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.Miyar_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mjal_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.Mjal_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mjal_name' in table 'Sql_Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.Mjal_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Moashr_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.Moashr_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moashr_id' in table 'Sql_Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.Moashr_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rmz() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.RmzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rmz' in table 'Sql_Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.RmzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MoashrName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.MoashrNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoashrName' in table 'Sql_Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.MoashrNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Lavel_now() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.Lavel_nowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lavel_now' in table 'Sql_Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.Lavel_nowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nsbah_moasher() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.Nsbah_moasherColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nsbah_moasher' in table 'Sql_Koth_Moashrat' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.Nsbah_moasherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Priority_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.Priority_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priority_id' in table 'Sql_Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.Priority_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Strengths_Weaknesses() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.Strengths_WeaknessesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Strengths_Weaknesses' in table 'Sql_Koth_Moashrat' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.Strengths_WeaknessesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PriorityName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.PriorityNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriorityName' in table 'Sql_Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.PriorityNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Lavel_wanted() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Moashrat.Lavel_wantedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lavel_wanted' in table 'Sql_Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Moashrat.Lavel_wantedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
