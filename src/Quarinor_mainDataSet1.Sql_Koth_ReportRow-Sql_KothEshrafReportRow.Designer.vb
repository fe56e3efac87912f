Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet1
    Inherits Global.System.Data.DataSet

    Partial Public Class Sql_Koth_ReportRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Setschool_emailNull()
            Me(Me.tableSql_Koth_Report.school_emailColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Ismanager_nameNull() As Boolean
            Return Me.IsNull(Me.tableSql_Koth_Report.manager_nameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Setmanager_nameNull()
            Me(Me.tableSql_Koth_Report.manager_nameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsMJAL_Eshraf_idNull() As Boolean
            Return Me.IsNull(Me.tableSql_Koth_Report.MJAL_Eshraf_idColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetMJAL_Eshraf_idNull()
            Me(Me.tableSql_Koth_Report.MJAL_Eshraf_idColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Ismstgl_moshtrk_edarhNull() As Boolean
            Return Me.IsNull(Me.tableSql_Koth_Report.mstgl_moshtrk_edarhColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Setmstgl_moshtrk_edarhNull()
            Me(Me.tableSql_Koth_Report.mstgl_moshtrk_edarhColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsNameSchoolMoshtrkNull() As Boolean
            Return Me.IsNull(Me.tableSql_Koth_Report.NameSchoolMoshtrkColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetNameSchoolMoshtrkNull()
            Me(Me.tableSql_Koth_Report.NameSchoolMoshtrkColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Isprocedure_NoANull() As Boolean
            Return Me.IsNull(Me.tableSql_Koth_Report.procedure_NoAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Setprocedure_NoANull()
            Me(Me.tableSql_Koth_Report.procedure_NoAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsMgal_idNull() As Boolean
            Return Me.IsNull(Me.tableSql_Koth_Report.Mgal_idColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetMgal_idNull()
            Me(Me.tableSql_Koth_Report.Mgal_idColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsMiyar_idNull() As Boolean
            Return Me.IsNull(Me.tableSql_Koth_Report.Miyar_idColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetMiyar_idNull()
            Me(Me.tableSql_Koth_Report.Miyar_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Sql_KothEshrafReportRow
        Inherits Global.System.Data.DataRow

        Private tableSql_KothEshrafReport As Sql_KothEshrafReportDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSql_KothEshrafReport = CType(Me.Table, Sql_KothEshrafReportDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property KOTH_Main_ID() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.KOTH_Main_IDColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOTH_Main_ID' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSql_KothEshrafReport.KOTH_Main_IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property KOTH_Name() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.KOTH_NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOTH_Name' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.KOTH_NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Laval_ReportLast() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Laval_ReportLastColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laval_ReportLast' in table 'Sql_KothEshrafReport' is DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.Laval_ReportLastColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Laval_NWTG() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Laval_NWTGColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laval_NWTG' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.Laval_NWTGColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Date_Koth() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Date_KothColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date_Koth' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.Date_KothColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Suggestions() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.SuggestionsColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suggestions' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.SuggestionsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property school_id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.school_idColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'school_id' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSql_KothEshrafReport.school_idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Mayar_name() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Mayar_nameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mayar_name' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.Mayar_nameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property MJAL_Eshraf() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.MJAL_EshrafColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJAL_Eshraf' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.MJAL_EshrafColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Mjal_name() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Mjal_nameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mjal_name' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.Mjal_nameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Moashr_id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Moashr_idColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moashr_id' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSql_KothEshrafReport.Moashr_idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Rmz() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.RmzColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rmz' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.RmzColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property MoashrName() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.MoashrNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoashrName' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.MoashrNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Lavel_now() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Lavel_nowColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lavel_now' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.Lavel_nowColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Nsbah_moasher() As Double
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Nsbah_moasherColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nsbah_moasher' in table 'Sql_KothEshrafReport' is DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tableSql_KothEshrafReport.Nsbah_moasherColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Priority_id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Priority_idColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priority_id' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSql_KothEshrafReport.Priority_idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Strengths_Weaknesses() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Strengths_WeaknessesColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Strengths_Weaknesses' in table 'Sql_KothEshrafReport' is " & _
                            "DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.Strengths_WeaknessesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Lavel_wanted() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Lavel_wantedColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lavel_wanted' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.Lavel_wantedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Modah() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.ModahColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modah' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.ModahColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Element_id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Element_idColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Element_id' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSql_KothEshrafReport.Element_idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Procedure_id() As Integer
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Procedure_idColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Procedure_id' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableSql_KothEshrafReport.Procedure_idColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ProcedureName() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.ProcedureNameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcedureName' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.ProcedureNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Ehtyg() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.EhtygColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ehtyg' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.EhtygColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Eslob() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.EslobColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eslob' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.EslobColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Msool() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.MsoolColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msool' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.MsoolColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Modh() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.ModhColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modh' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.ModhColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Do_program() As Boolean
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.Do_programColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Do_program' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableSql_KothEshrafReport.Do_programColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property DrgaT_engaz() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.DrgaT_engazColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrgaT_engaz' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.DrgaT_engazColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property HadF_status() As String
            Get
                Try
                    Return CType(Me(Me.tableSql_KothEshrafReport.HadF_statusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HadF_status' in table 'Sql_KothEshrafReport' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableSql_KothEshrafReport.HadF_statusColumn) = value
            End Set
        End Property

    End Class

End Class
