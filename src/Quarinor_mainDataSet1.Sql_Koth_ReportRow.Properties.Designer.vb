Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Sql_Koth_ReportRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Lavel_now() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.Lavel_nowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lavel_now' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.Lavel_nowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Nsbah_moasher() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.Nsbah_moasherColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nsbah_moasher' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.Nsbah_moasherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Priority_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.Priority_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Priority_id' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.Priority_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Strengths_Weaknesses() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.Strengths_WeaknessesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Strengths_Weaknesses' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.Strengths_WeaknessesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Lavel_wanted() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.Lavel_wantedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lavel_wanted' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.Lavel_wantedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Modah() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.ModahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modah' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.ModahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Element_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.Element_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Element_id' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.Element_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Procedure_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.Procedure_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Procedure_id' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.Procedure_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProcedureName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.ProcedureNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcedureName' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.ProcedureNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ehtyg() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.EhtygColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ehtyg' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.EhtygColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Eslob() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.EslobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eslob' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.EslobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Msool() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.MsoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Msool' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.MsoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Modh() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.ModhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modh' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.ModhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Do_program() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.Do_programColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Do_program' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.Do_programColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DrgaT_engaz() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.DrgaT_engazColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrgaT_engaz' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.DrgaT_engazColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HadF_status() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.HadF_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HadF_status' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.HadF_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NeedSupport() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.NeedSupportColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NeedSupport' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.NeedSupportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DAM_ligan() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.DAM_liganColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAM_ligan' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.DAM_liganColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DAM_mshref() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.DAM_mshrefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAM_mshref' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.DAM_mshrefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property schoolName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.schoolNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'schoolName' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.schoolNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property edartTalim() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.edartTalimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'edartTalim' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.edartTalimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mktabTalim() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.mktabTalimColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mktabTalim' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.mktabTalimColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property number_wzarh() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.number_wzarhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'number_wzarh' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.number_wzarhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property almrhalah() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.almrhalahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'almrhalah' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.almrhalahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sex_school() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.sex_schoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sex_school' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.sex_schoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoA_school() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.NoA_schoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoA_school' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.NoA_schoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoA_Talem() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.NoA_TalemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoA_Talem' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.NoA_TalemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mstgl_moshtrk() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.mstgl_moshtrkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mstgl_moshtrk' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.mstgl_moshtrkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoA_Building() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.NoA_BuildingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoA_Building' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.NoA_BuildingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SLTAT_School() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.SLTAT_SchoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLTAT_School' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.SLTAT_SchoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property school_email() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.school_emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'school_email' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.school_emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property manager_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.manager_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'manager_name' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.manager_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MJAL_Eshraf_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.MJAL_Eshraf_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJAL_Eshraf_id' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.MJAL_Eshraf_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mstgl_moshtrk_edarh() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.mstgl_moshtrk_edarhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mstgl_moshtrk_edarh' in table 'Sql_Koth_Report' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.mstgl_moshtrk_edarhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NameSchoolMoshtrk() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.NameSchoolMoshtrkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NameSchoolMoshtrk' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.NameSchoolMoshtrkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property procedure_NoA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.procedure_NoAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'procedure_NoA' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.procedure_NoAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mgal_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSql_Koth_Report.Mgal_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mgal_id' in table 'Sql_Koth_Report' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSql_Koth_Report.Mgal_idColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
