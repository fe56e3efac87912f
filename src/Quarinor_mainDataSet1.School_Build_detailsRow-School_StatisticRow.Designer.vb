Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class School_Build_detailsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property School_Build_details_id() As Integer
            Get
                Return CType(Me(Me.tableSchool_Build_details.School_Build_details_idColumn),Integer)
            End Get
            Set
                Me(Me.tableSchool_Build_details.School_Build_details_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property School_Build_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Build_details.School_Build_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'School_Build_id' in table 'School_Build_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Build_details.School_Build_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property item_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Build_details.item_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_name' in table 'School_Build_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Build_details.item_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property item_Wsf() As String
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Build_details.item_WsfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'item_Wsf' in table 'School_Build_details' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Build_details.item_WsfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSchool_Build_idNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Build_details.School_Build_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSchool_Build_idNull()
            Me(Me.tableSchool_Build_details.School_Build_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isitem_nameNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Build_details.item_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setitem_nameNull()
            Me(Me.tableSchool_Build_details.item_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isitem_WsfNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Build_details.item_WsfColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setitem_WsfNull()
            Me(Me.tableSchool_Build_details.item_WsfColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class School_StatisticRow
        Inherits Global.System.Data.DataRow
        
        Private tableSchool_Statistic As School_StatisticDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSchool_Statistic = CType(Me.Table,School_StatisticDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property school_statistic_id() As Integer
            Get
                Return CType(Me(Me.tableSchool_Statistic.school_statistic_idColumn),Integer)
            End Get
            Set
                Me(Me.tableSchool_Statistic.school_statistic_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property school_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.school_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'school_id' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.school_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_Fosol() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_FosolColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_Fosol' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_FosolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_student() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_studentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_student' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_studentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_empTalem() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_empTalemColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_empTalem' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_empTalemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_empOkla() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_empOklaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_empOkla' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_empOklaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_empMoktbr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_empMoktbrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_empMoktbr' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_empMoktbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_teachers_Mrkas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_teachers_MrkasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_teachers_Mrkas' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_teachers_MrkasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_empMrshid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_empMrshidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_empMrshid' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_empMrshidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_empEdari() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_empEdariColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_empEdari' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_empEdariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_teachers() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_teachersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_teachers' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_teachersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_teachers_ndb_or_tklif() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_teachers_ndb_or_tklifColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_teachers_ndb_or_tklif' in table 'School_Statistic' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_teachers_ndb_or_tklifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_teachers_dblom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_teachers_dblomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_teachers_dblom' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_teachers_dblomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Average_teachers_dblom() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.Average_teachers_dblomColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Average_teachers_dblom' in table 'School_Statistic' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.Average_teachers_dblomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_teachers_bklaruws() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_teachers_bklaruwsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_teachers_bklaruws' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_teachers_bklaruwsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Average_teachers_bklaruws() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.Average_teachers_bklaruwsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Average_teachers_bklaruws' in table 'School_Statistic' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.Average_teachers_bklaruwsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_teachers_magstr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_teachers_magstrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_teachers_magstr' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_teachers_magstrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Average_teachers_magstr() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.Average_teachers_magstrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Average_teachers_magstr' in table 'School_Statistic' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.Average_teachers_magstrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property add_teachers_doctor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.add_teachers_doctorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add_teachers_doctor' in table 'School_Statistic' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.add_teachers_doctorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Average_teachers_doctor() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSchool_Statistic.Average_teachers_doctorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Average_teachers_doctor' in table 'School_Statistic' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSchool_Statistic.Average_teachers_doctorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isschool_idNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.school_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setschool_idNull()
            Me(Me.tableSchool_Statistic.school_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_FosolNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.add_FosolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_FosolNull()
            Me(Me.tableSchool_Statistic.add_FosolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_studentNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.add_studentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_studentNull()
            Me(Me.tableSchool_Statistic.add_studentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_empTalemNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.add_empTalemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_empTalemNull()
            Me(Me.tableSchool_Statistic.add_empTalemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_empOklaNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.add_empOklaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_empOklaNull()
            Me(Me.tableSchool_Statistic.add_empOklaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_empMoktbrNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.add_empMoktbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_empMoktbrNull()
            Me(Me.tableSchool_Statistic.add_empMoktbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_teachers_MrkasNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.add_teachers_MrkasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_teachers_MrkasNull()
            Me(Me.tableSchool_Statistic.add_teachers_MrkasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_empMrshidNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.add_empMrshidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_empMrshidNull()
            Me(Me.tableSchool_Statistic.add_empMrshidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_empEdariNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.add_empEdariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_empEdariNull()
            Me(Me.tableSchool_Statistic.add_empEdariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_teachersNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.add_teachersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_teachersNull()
            Me(Me.tableSchool_Statistic.add_teachersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_teachers_ndb_or_tklifNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.add_teachers_ndb_or_tklifColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_teachers_ndb_or_tklifNull()
            Me(Me.tableSchool_Statistic.add_teachers_ndb_or_tklifColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isadd_teachers_dblomNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.add_teachers_dblomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setadd_teachers_dblomNull()
            Me(Me.tableSchool_Statistic.add_teachers_dblomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAverage_teachers_dblomNull() As Boolean
            Return Me.IsNull(Me.tableSchool_Statistic.Average_teachers_dblomColumn)
        End Function
        
    End Class
    
End Class
