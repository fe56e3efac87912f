Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KOTH_MainRow
        Inherits Global.System.Data.DataRow
        
        Private tableKOTH_Main As KOTH_MainDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isschool_idNull() As Boolean
            Return Me.IsNull(Me.tableKOTH_Main.school_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setschool_idNull()
            Me(Me.tableKOTH_Main.school_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function GetKoth_MoashratRows() As Koth_MoashratRow()
            If (Me.Table.ChildRelations("KOTH_MainKoth_Moashrat") Is Nothing) Then
                Return New Koth_MoashratRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("KOTH_MainKoth_Moashrat")),Koth_MoashratRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Koth_MoashratRow
        Inherits Global.System.Data.DataRow
        
        Private tableKoth_Moashrat As Koth_MoashratDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableKoth_Moashrat = CType(Me.Table,Koth_MoashratDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Kotah_Moasher_ID() As Integer
            Get
                Return CType(Me(Me.tableKoth_Moashrat.Kotah_Moasher_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableKoth_Moashrat.Kotah_Moasher_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property koth_main_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.koth_main_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'koth_main_id' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.koth_main_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MJAL_Eshraf_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.MJAL_Eshraf_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJAL_Eshraf_id' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.MJAL_Eshraf_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mgal_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.Mgal_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgal_id' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.Mgal_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Miyar_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.Miyar_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Miyar_id' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.Miyar_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Moashr_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.Moashr_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moashr_id' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.Moashr_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rmz() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.RmzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rmz' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.RmzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MoashrName() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.MoashrNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoashrName' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.MoashrNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Lavel_now() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.Lavel_nowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lavel_now' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.Lavel_nowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nsbah_moasher() As Double
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.Nsbah_moasherColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nsbah_moasher' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.Nsbah_moasherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Priority_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.Priority_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priority_id' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.Priority_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Strengths_Weaknesses() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.Strengths_WeaknessesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Strengths_Weaknesses' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.Strengths_WeaknessesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Lavel_wanted() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.Lavel_wantedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lavel_wanted' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.Lavel_wantedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Modah() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.ModahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modah' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.ModahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property date_in_hjri() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.date_in_hjriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_in_hjri' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.date_in_hjriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property date_in_eng() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.date_in_engColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_in_eng' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.date_in_engColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property date_to_hjri() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.date_to_hjriColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_to_hjri' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.date_to_hjriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property date_to_eng() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.date_to_engColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_to_eng' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.date_to_engColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Twsyh_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.Twsyh_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Twsyh_1' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.Twsyh_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Twsyh_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.Twsyh_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Twsyh_2' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.Twsyh_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Twsyh_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.Twsyh_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Twsyh_3' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.Twsyh_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property school_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableKoth_Moashrat.school_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'school_id' in table 'Koth_Moashrat' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableKoth_Moashrat.school_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KOTH_MainRow() As KOTH_MainRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("KOTH_MainKoth_Moashrat")),KOTH_MainRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("KOTH_MainKoth_Moashrat"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iskoth_main_idNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.koth_main_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setkoth_main_idNull()
            Me(Me.tableKoth_Moashrat.koth_main_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMJAL_Eshraf_idNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.MJAL_Eshraf_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMJAL_Eshraf_idNull()
            Me(Me.tableKoth_Moashrat.MJAL_Eshraf_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMgal_idNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.Mgal_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMgal_idNull()
            Me(Me.tableKoth_Moashrat.Mgal_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMiyar_idNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.Miyar_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMiyar_idNull()
            Me(Me.tableKoth_Moashrat.Miyar_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMoashr_idNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.Moashr_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMoashr_idNull()
            Me(Me.tableKoth_Moashrat.Moashr_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRmzNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.RmzColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRmzNull()
            Me(Me.tableKoth_Moashrat.RmzColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMoashrNameNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.MoashrNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMoashrNameNull()
            Me(Me.tableKoth_Moashrat.MoashrNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLavel_nowNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.Lavel_nowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLavel_nowNull()
            Me(Me.tableKoth_Moashrat.Lavel_nowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNsbah_moasherNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.Nsbah_moasherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNsbah_moasherNull()
            Me(Me.tableKoth_Moashrat.Nsbah_moasherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPriority_idNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.Priority_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPriority_idNull()
            Me(Me.tableKoth_Moashrat.Priority_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStrengths_WeaknessesNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.Strengths_WeaknessesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStrengths_WeaknessesNull()
            Me(Me.tableKoth_Moashrat.Strengths_WeaknessesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLavel_wantedNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.Lavel_wantedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLavel_wantedNull()
            Me(Me.tableKoth_Moashrat.Lavel_wantedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsModahNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.ModahColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetModahNull()
            Me(Me.tableKoth_Moashrat.ModahColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdate_in_hjriNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.date_in_hjriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setdate_in_hjriNull()
            Me(Me.tableKoth_Moashrat.date_in_hjriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isdate_in_engNull() As Boolean
            Return Me.IsNull(Me.tableKoth_Moashrat.date_in_engColumn)
        End Function
        
    End Class
    
End Class
