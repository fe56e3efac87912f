Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Sql_KothEshrafReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sql_KothEshrafReportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcedureNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcedureName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EhtygColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEhtyg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EslobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEslob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MsoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Do_programColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDo_program
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrgaT_engazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrgaT_engaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HadF_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHadF_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NeedSupportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeedSupport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAM_liganColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAM_ligan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAM_mshrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAM_mshref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property schoolNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnschoolName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property edartTalimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnedartTalim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mktabTalimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmktabTalim
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property number_wzarhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumber_wzarh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property almrhalahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnalmrhalah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sex_schoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsex_school
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoA_schoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoA_school
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoA_TalemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoA_Talem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mstgl_moshtrkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmstgl_moshtrk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoA_BuildingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoA_Building
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SLTAT_SchoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSLTAT_School
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property school_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnschool_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property manager_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmanager_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MJAL_Eshraf_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMJAL_Eshraf_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ElementNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElementName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mstgl_moshtrk_edarhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmstgl_moshtrk_edarh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NameSchoolMoshtrkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameSchoolMoshtrk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property procedure_NoAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocedure_NoA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Mgal_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgal_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Miyar_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiyar_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Sql_KothEshrafReportRow
            Get
                Return CType(Me.Rows(index),Sql_KothEshrafReportRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSql_KothEshrafReportRow(ByVal row As Sql_KothEshrafReportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSql_KothEshrafReportRow( _
                    ByVal KOTH_Name As String,  _
                    ByVal Laval_ReportLast As String,  _
                    ByVal Laval_NWTG As String,  _
                    ByVal Date_Koth As String,  _
                    ByVal Suggestions As String,  _
                    ByVal school_id As Integer,  _
                    ByVal Mayar_name As String,  _
                    ByVal MJAL_Eshraf As String,  _
                    ByVal Mjal_name As String,  _
                    ByVal Moashr_id As Integer,  _
                    ByVal Rmz As String,  _
                    ByVal MoashrName As String,  _
                    ByVal Lavel_now As String,  _
                    ByVal Nsbah_moasher As Double,  _
                    ByVal Priority_id As Integer,  _
                    ByVal Strengths_Weaknesses As String,  _
                    ByVal Lavel_wanted As String,  _
                    ByVal Modah As String,  _
                    ByVal Element_id As Integer,  _
                    ByVal Procedure_id As Integer,  _
                    ByVal ProcedureName As String,  _
                    ByVal Ehtyg As String,  _
                    ByVal Eslob As String,  _
                    ByVal Msool As String,  _
                    ByVal Modh As String,  _
                    ByVal Do_program As Boolean,  _
                    ByVal DrgaT_engaz As String,  _
                    ByVal HadF_status As String,  _
                    ByVal NeedSupport As Boolean,  _
                    ByVal DAM_ligan As String,  _
                    ByVal DAM_mshref As String,  _
                    ByVal schoolName As String,  _
                    ByVal edartTalim As String,  _
                    ByVal mktabTalim As String,  _
                    ByVal number_wzarh As String,  _
                    ByVal almrhalah As String,  _
                    ByVal sex_school As String,  _
                    ByVal NoA_school As String,  _
                    ByVal NoA_Talem As String,  _
                    ByVal mstgl_moshtrk As String,  _
                    ByVal NoA_Building As String,  _
                    ByVal SLTAT_School As String,  _
                    ByVal school_email As String,  _
                    ByVal manager_name As String,  _
                    ByVal MJAL_Eshraf_id As Integer,  _
                    ByVal ElementName As String,  _
                    ByVal mstgl_moshtrk_edarh As String,  _
                    ByVal NameSchoolMoshtrk As String,  _
                    ByVal procedure_NoA As String,  _
                    ByVal Mgal_id As Integer,  _
                    ByVal Miyar_id As Integer) As Sql_KothEshrafReportRow
            Dim rowSql_KothEshrafReportRow As Sql_KothEshrafReportRow = CType(Me.NewRow,Sql_KothEshrafReportRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, KOTH_Name, Laval_ReportLast, Laval_NWTG, Date_Koth, Suggestions, school_id, Mayar_name, MJAL_Eshraf, Mjal_name, Moashr_id, Rmz, MoashrName, Lavel_now, Nsbah_moasher, Priority_id, Strengths_Weaknesses, Lavel_wanted, Modah, Element_id, Procedure_id, ProcedureName, Ehtyg, Eslob, Msool, Modh, Do_program, DrgaT_engaz, HadF_status, NeedSupport, DAM_ligan, DAM_mshref, schoolName, edartTalim, mktabTalim, number_wzarh, almrhalah, sex_school, NoA_school, NoA_Talem, mstgl_moshtrk, NoA_Building, SLTAT_School, school_email, manager_name, MJAL_Eshraf_id, ElementName, mstgl_moshtrk_edarh, NameSchoolMoshtrk, procedure_NoA, Mgal_id, Miyar_id}
            rowSql_KothEshrafReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSql_KothEshrafReportRow)
            Return rowSql_KothEshrafReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Sql_KothEshrafReportDataTable = CType(MyBase.Clone,Sql_KothEshrafReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Sql_KothEshrafReportDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKOTH_Main_ID = MyBase.Columns("KOTH_Main_ID")
            Me.columnKOTH_Name = MyBase.Columns("KOTH_Name")
            Me.columnLaval_ReportLast = MyBase.Columns("Laval_ReportLast")
            Me.columnLaval_NWTG = MyBase.Columns("Laval_NWTG")
            Me.columnDate_Koth = MyBase.Columns("Date_Koth")
            Me.columnSuggestions = MyBase.Columns("Suggestions")
            Me.columnschool_id = MyBase.Columns("school_id")
            Me.columnMayar_name = MyBase.Columns("Mayar_name")
            Me.columnMJAL_Eshraf = MyBase.Columns("MJAL_Eshraf")
            Me.columnMjal_name = MyBase.Columns("Mjal_name")
            Me.columnMoashr_id = MyBase.Columns("Moashr_id")
            Me.columnRmz = MyBase.Columns("Rmz")
            Me.columnMoashrName = MyBase.Columns("MoashrName")
            Me.columnLavel_now = MyBase.Columns("Lavel_now")
            Me.columnNsbah_moasher = MyBase.Columns("Nsbah_moasher")
            Me.columnPriority_id = MyBase.Columns("Priority_id")
            Me.columnStrengths_Weaknesses = MyBase.Columns("Strengths_Weaknesses")
            Me.columnLavel_wanted = MyBase.Columns("Lavel_wanted")
            Me.columnModah = MyBase.Columns("Modah")
            Me.columnElement_id = MyBase.Columns("Element_id")
            Me.columnProcedure_id = MyBase.Columns("Procedure_id")
            Me.columnProcedureName = MyBase.Columns("ProcedureName")
            Me.columnEhtyg = MyBase.Columns("Ehtyg")
            Me.columnEslob = MyBase.Columns("Eslob")
            Me.columnMsool = MyBase.Columns("Msool")
            Me.columnModh = MyBase.Columns("Modh")
            Me.columnDo_program = MyBase.Columns("Do_program")
            Me.columnDrgaT_engaz = MyBase.Columns("DrgaT_engaz")
            Me.columnHadF_status = MyBase.Columns("HadF_status")
            Me.columnNeedSupport = MyBase.Columns("NeedSupport")
            Me.columnDAM_ligan = MyBase.Columns("DAM_ligan")
            Me.columnDAM_mshref = MyBase.Columns("DAM_mshref")
            Me.columnschoolName = MyBase.Columns("schoolName")
            Me.columnedartTalim = MyBase.Columns("edartTalim")
            Me.columnmktabTalim = MyBase.Columns("mktabTalim")
            Me.columnnumber_wzarh = MyBase.Columns("number_wzarh")
            Me.columnalmrhalah = MyBase.Columns("almrhalah")
            Me.columnsex_school = MyBase.Columns("sex_school")
            Me.columnNoA_school = MyBase.Columns("NoA_school")
            Me.columnNoA_Talem = MyBase.Columns("NoA_Talem")
            Me.columnmstgl_moshtrk = MyBase.Columns("mstgl_moshtrk")
            Me.columnNoA_Building = MyBase.Columns("NoA_Building")
            Me.columnSLTAT_School = MyBase.Columns("SLTAT_School")
            Me.columnschool_email = MyBase.Columns("school_email")
            Me.columnmanager_name = MyBase.Columns("manager_name")
            Me.columnMJAL_Eshraf_id = MyBase.Columns("MJAL_Eshraf_id")
            Me.columnElementName = MyBase.Columns("ElementName")
            Me.columnmstgl_moshtrk_edarh = MyBase.Columns("mstgl_moshtrk_edarh")
            Me.columnNameSchoolMoshtrk = MyBase.Columns("NameSchoolMoshtrk")
            Me.columnprocedure_NoA = MyBase.Columns("procedure_NoA")
            Me.columnMgal_id = MyBase.Columns("Mgal_id")
            Me.columnMiyar_id = MyBase.Columns("Miyar_id")
        End Sub
        
    End Class
    
End Class
