Partial Public Class Quarinor_mainDataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tools_quarinor() As Tools_quarinorDataTable
        Get
            Return Me.tableTools_quarinor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tools_quarinor_fkrat() As Tools_quarinor_fkratDataTable
        Get
            Return Me.tableTools_quarinor_fkrat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ALL_Moasher() As ALL_MoasherDataTable
        Get
            Return Me.tableALL_Moasher
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ALL_MoasherEshraf() As ALL_MoasherEshrafDataTable
        Get
            Return Me.tableALL_MoasherEshraf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sql_Koth_Moashrat() As Sql_Koth_MoashratDataTable
        Get
            Return Me.tableSql_Koth_Moashrat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sql_KOTH_Moashrat_Eshraf() As Sql_KOTH_Moashrat_EshrafDataTable
        Get
            Return Me.tableSql_KOTH_Moashrat_Eshraf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sql_Koth_Procedures() As Sql_Koth_ProceduresDataTable
        Get
            Return Me.tableSql_Koth_Procedures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sql_Koth_Report() As Sql_Koth_ReportDataTable
        Get
            Return Me.tableSql_Koth_Report
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sql_KothEshrafReport() As Sql_KothEshrafReportDataTable
        Get
            Return Me.tableSql_KothEshrafReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sql_Mjal_Analysis_Report() As Sql_Mjal_Analysis_ReportDataTable
        Get
            Return Me.tableSql_Mjal_Analysis_Report
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sql_ReportQuarinor() As Sql_ReportQuarinorDataTable
        Get
            Return Me.tableSql_ReportQuarinor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Quarinor_mainDataSet1 = CType(MyBase.Clone,Quarinor_mainDataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("EJRA_SHWAHD_Moasher_db")) Is Nothing) Then
                MyBase.Tables.Add(New EJRA_SHWAHD_Moasher_dbDataTable(ds.Tables("EJRA_SHWAHD_Moasher_db")))
            End If
            If (Not (ds.Tables("Elements_data")) Is Nothing) Then
                MyBase.Tables.Add(New Elements_dataDataTable(ds.Tables("Elements_data")))
            End If
            If (Not (ds.Tables("Elements_ESHRAF_db")) Is Nothing) Then
                MyBase.Tables.Add(New Elements_ESHRAF_dbDataTable(ds.Tables("Elements_ESHRAF_db")))
            End If
            If (Not (ds.Tables("employees")) Is Nothing) Then
                MyBase.Tables.Add(New employeesDataTable(ds.Tables("employees")))
            End If
            If (Not (ds.Tables("KOTH_Eshraf_Suggestions")) Is Nothing) Then
                MyBase.Tables.Add(New KOTH_Eshraf_SuggestionsDataTable(ds.Tables("KOTH_Eshraf_Suggestions")))
            End If
            If (Not (ds.Tables("KOTH_Main")) Is Nothing) Then
                MyBase.Tables.Add(New KOTH_MainDataTable(ds.Tables("KOTH_Main")))
            End If
            If (Not (ds.Tables("Koth_Moashrat")) Is Nothing) Then
                MyBase.Tables.Add(New Koth_MoashratDataTable(ds.Tables("Koth_Moashrat")))
            End If
            If (Not (ds.Tables("KOTH_Procedures")) Is Nothing) Then
                MyBase.Tables.Add(New KOTH_ProceduresDataTable(ds.Tables("KOTH_Procedures")))
            End If
            If (Not (ds.Tables("Level_Quarinor_db")) Is Nothing) Then
                MyBase.Tables.Add(New Level_Quarinor_dbDataTable(ds.Tables("Level_Quarinor_db")))
            End If
            If (Not (ds.Tables("MAYAR_db")) Is Nothing) Then
                MyBase.Tables.Add(New MAYAR_dbDataTable(ds.Tables("MAYAR_db")))
            End If
            If (Not (ds.Tables("MJAL_db")) Is Nothing) Then
                MyBase.Tables.Add(New MJAL_dbDataTable(ds.Tables("MJAL_db")))
            End If
            If (Not (ds.Tables("MJAL_ESHRAF_db")) Is Nothing) Then
                MyBase.Tables.Add(New MJAL_ESHRAF_dbDataTable(ds.Tables("MJAL_ESHRAF_db")))
            End If
            If (Not (ds.Tables("Mjalat_Analysis")) Is Nothing) Then
                MyBase.Tables.Add(New Mjalat_AnalysisDataTable(ds.Tables("Mjalat_Analysis")))
            End If
            If (Not (ds.Tables("Mjalat_Analysis_Eshraf")) Is Nothing) Then
                MyBase.Tables.Add(New Mjalat_Analysis_EshrafDataTable(ds.Tables("Mjalat_Analysis_Eshraf")))
            End If
            If (Not (ds.Tables("Priority_db")) Is Nothing) Then
                MyBase.Tables.Add(New Priority_dbDataTable(ds.Tables("Priority_db")))
            End If
            If (Not (ds.Tables("Procedures_db")) Is Nothing) Then
                MyBase.Tables.Add(New Procedures_dbDataTable(ds.Tables("Procedures_db")))
            End If
            If (Not (ds.Tables("Rport_Quarinor_detales")) Is Nothing) Then
                MyBase.Tables.Add(New Rport_Quarinor_detalesDataTable(ds.Tables("Rport_Quarinor_detales")))
            End If
            If (Not (ds.Tables("Rport_Quarinor_main")) Is Nothing) Then
                MyBase.Tables.Add(New Rport_Quarinor_mainDataTable(ds.Tables("Rport_Quarinor_main")))
            End If
            If (Not (ds.Tables("School_Build")) Is Nothing) Then
                MyBase.Tables.Add(New School_BuildDataTable(ds.Tables("School_Build")))
            End If
            If (Not (ds.Tables("School_Build_details")) Is Nothing) Then
                MyBase.Tables.Add(New School_Build_detailsDataTable(ds.Tables("School_Build_details")))
            End If
            If (Not (ds.Tables("School_Statistic")) Is Nothing) Then
                MyBase.Tables.Add(New School_StatisticDataTable(ds.Tables("School_Statistic")))
            End If
            If (Not (ds.Tables("School_student_info")) Is Nothing) Then
                MyBase.Tables.Add(New School_student_infoDataTable(ds.Tables("School_student_info")))
            End If
            If (Not (ds.Tables("Schools")) Is Nothing) Then
                MyBase.Tables.Add(New SchoolsDataTable(ds.Tables("Schools")))
            End If
            If (Not (ds.Tables("tb_Ehtyg")) Is Nothing) Then
                MyBase.Tables.Add(New tb_EhtygDataTable(ds.Tables("tb_Ehtyg")))
            End If
            If (Not (ds.Tables("tb_Eslob")) Is Nothing) Then
                MyBase.Tables.Add(New tb_EslobDataTable(ds.Tables("tb_Eslob")))
            End If
            If (Not (ds.Tables("tb_Moashrat_db")) Is Nothing) Then
                MyBase.Tables.Add(New tb_Moashrat_dbDataTable(ds.Tables("tb_Moashrat_db")))
            End If
            If (Not (ds.Tables("tb_Modah")) Is Nothing) Then
                MyBase.Tables.Add(New tb_ModahDataTable(ds.Tables("tb_Modah")))
            End If
            If (Not (ds.Tables("Teachers")) Is Nothing) Then
                MyBase.Tables.Add(New TeachersDataTable(ds.Tables("Teachers")))
            End If
            If (Not (ds.Tables("Tools_quarinor")) Is Nothing) Then
                MyBase.Tables.Add(New Tools_quarinorDataTable(ds.Tables("Tools_quarinor")))
            End If
            If (Not (ds.Tables("Tools_quarinor_fkrat")) Is Nothing) Then
                MyBase.Tables.Add(New Tools_quarinor_fkratDataTable(ds.Tables("Tools_quarinor_fkrat")))
            End If
            If (Not (ds.Tables("ALL_Moasher")) Is Nothing) Then
                MyBase.Tables.Add(New ALL_MoasherDataTable(ds.Tables("ALL_Moasher")))
            End If
            If (Not (ds.Tables("ALL_MoasherEshraf")) Is Nothing) Then
                MyBase.Tables.Add(New ALL_MoasherEshrafDataTable(ds.Tables("ALL_MoasherEshraf")))
            End If
            If (Not (ds.Tables("Sql_Koth_Moashrat")) Is Nothing) Then
                MyBase.Tables.Add(New Sql_Koth_MoashratDataTable(ds.Tables("Sql_Koth_Moashrat")))
            End If
            If (Not (ds.Tables("Sql_KOTH_Moashrat_Eshraf")) Is Nothing) Then
                MyBase.Tables.Add(New Sql_KOTH_Moashrat_EshrafDataTable(ds.Tables("Sql_KOTH_Moashrat_Eshraf")))
            End If
            If (Not (ds.Tables("Sql_Koth_Procedures")) Is Nothing) Then
                MyBase.Tables.Add(New Sql_Koth_ProceduresDataTable(ds.Tables("Sql_Koth_Procedures")))
            End If
            If (Not (ds.Tables("Sql_Koth_Report")) Is Nothing) Then
                MyBase.Tables.Add(New Sql_Koth_ReportDataTable(ds.Tables("Sql_Koth_Report")))
            End If
            If (Not (ds.Tables("Sql_KothEshrafReport")) Is Nothing) Then
                MyBase.Tables.Add(New Sql_KothEshrafReportDataTable(ds.Tables("Sql_KothEshrafReport")))
            End If
            If (Not (ds.Tables("Sql_Mjal_Analysis_Report")) Is Nothing) Then
                MyBase.Tables.Add(New Sql_Mjal_Analysis_ReportDataTable(ds.Tables("Sql_Mjal_Analysis_Report")))
            End If
            If (Not (ds.Tables("Sql_ReportQuarinor")) Is Nothing) Then
                MyBase.Tables.Add(New Sql_ReportQuarinorDataTable(ds.Tables("Sql_ReportQuarinor")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEJRA_SHWAHD_Moasher_db = CType(MyBase.Tables("EJRA_SHWAHD_Moasher_db"),EJRA_SHWAHD_Moasher_dbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEJRA_SHWAHD_Moasher_db) Is Nothing) Then
                Me.tableEJRA_SHWAHD_Moasher_db.InitVars
            End If
        End If
        Me.tableElements_data = CType(MyBase.Tables("Elements_data"),Elements_dataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElements_data) Is Nothing) Then
                Me.tableElements_data.InitVars
            End If
        End If
        Me.tableElements_ESHRAF_db = CType(MyBase.Tables("Elements_ESHRAF_db"),Elements_ESHRAF_dbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableElements_ESHRAF_db) Is Nothing) Then
                Me.tableElements_ESHRAF_db.InitVars
            End If
        End If
        Me.tableemployees = CType(MyBase.Tables("employees"),employeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableemployees) Is Nothing) Then
                Me.tableemployees.InitVars
            End If
        End If
        Me.tableKOTH_Eshraf_Suggestions = CType(MyBase.Tables("KOTH_Eshraf_Suggestions"),KOTH_Eshraf_SuggestionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKOTH_Eshraf_Suggestions) Is Nothing) Then
                Me.tableKOTH_Eshraf_Suggestions.InitVars
            End If
        End If
        Me.tableKOTH_Main = CType(MyBase.Tables("KOTH_Main"),KOTH_MainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKOTH_Main) Is Nothing) Then
                Me.tableKOTH_Main.InitVars
            End If
        End If
        Me.tableKoth_Moashrat = CType(MyBase.Tables("Koth_Moashrat"),Koth_MoashratDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKoth_Moashrat) Is Nothing) Then
                Me.tableKoth_Moashrat.InitVars
            End If
        End If
        Me.tableKOTH_Procedures = CType(MyBase.Tables("KOTH_Procedures"),KOTH_ProceduresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKOTH_Procedures) Is Nothing) Then
                Me.tableKOTH_Procedures.InitVars
            End If
        End If
        Me.tableLevel_Quarinor_db = CType(MyBase.Tables("Level_Quarinor_db"),Level_Quarinor_dbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLevel_Quarinor_db) Is Nothing) Then
                Me.tableLevel_Quarinor_db.InitVars
            End If
        End If
        Me.tableMAYAR_db = CType(MyBase.Tables("MAYAR_db"),MAYAR_dbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMAYAR_db) Is Nothing) Then
                Me.tableMAYAR_db.InitVars
            End If
        End If
        Me.tableMJAL_db = CType(MyBase.Tables("MJAL_db"),MJAL_dbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMJAL_db) Is Nothing) Then
                Me.tableMJAL_db.InitVars
            End If
        End If
        Me.tableMJAL_ESHRAF_db = CType(MyBase.Tables("MJAL_ESHRAF_db"),MJAL_ESHRAF_dbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMJAL_ESHRAF_db) Is Nothing) Then
                Me.tableMJAL_ESHRAF_db.InitVars
            End If
        End If
        Me.tableMjalat_Analysis = CType(MyBase.Tables("Mjalat_Analysis"),Mjalat_AnalysisDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMjalat_Analysis) Is Nothing) Then
                Me.tableMjalat_Analysis.InitVars
            End If
        End If
        Me.tableMjalat_Analysis_Eshraf = CType(MyBase.Tables("Mjalat_Analysis_Eshraf"),Mjalat_Analysis_EshrafDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMjalat_Analysis_Eshraf) Is Nothing) Then
                Me.tableMjalat_Analysis_Eshraf.InitVars
            End If
        End If
        Me.tablePriority_db = CType(MyBase.Tables("Priority_db"),Priority_dbDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePriority_db) Is Nothing) Then
                Me.tablePriority_db.InitVars
            End If
        End If
        Me.tableProcedures_db = CType(MyBase.Tables("Procedures_db"),Procedures_dbDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProcedures_db) Is Nothing) Then
                Me.tableProcedures_db.InitVars
            End If
        End If
        Me.tableRport_Quarinor_detales = CType(MyBase.Tables("Rport_Quarinor_detales"),Rport_Quarinor_detalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRport_Quarinor_detales) Is Nothing) Then
                Me.tableRport_Quarinor_detales.InitVars
            End If
        End If
        Me.tableRport_Quarinor_main = CType(MyBase.Tables("Rport_Quarinor_main"),Rport_Quarinor_mainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRport_Quarinor_main) Is Nothing) Then
                Me.tableRport_Quarinor_main.InitVars
            End If
        End If
        Me.tableSchool_Build = CType(MyBase.Tables("School_Build"),School_BuildDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchool_Build) Is Nothing) Then
                Me.tableSchool_Build.InitVars
            End If
        End If
        Me.tableSchool_Build_details = CType(MyBase.Tables("School_Build_details"),School_Build_detailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchool_Build_details) Is Nothing) Then
                Me.tableSchool_Build_details.InitVars
            End If
        End If
        Me.tableSchool_Statistic = CType(MyBase.Tables("School_Statistic"),School_StatisticDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchool_Statistic) Is Nothing) Then
                Me.tableSchool_Statistic.InitVars
            End If
        End If
        Me.tableSchool_student_info = CType(MyBase.Tables("School_student_info"),School_student_infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchool_student_info) Is Nothing) Then
                Me.tableSchool_student_info.InitVars
            End If
        End If
        Me.tableSchools = CType(MyBase.Tables("Schools"),SchoolsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchools) Is Nothing) Then
                Me.tableSchools.InitVars
            End If
        End If
        Me.tabletb_Ehtyg = CType(MyBase.Tables("tb_Ehtyg"),tb_EhtygDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletb_Ehtyg) Is Nothing) Then
                Me.tabletb_Ehtyg.InitVars
            End If
        End If
        Me.tabletb_Eslob = CType(MyBase.Tables("tb_Eslob"),tb_EslobDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletb_Eslob) Is Nothing) Then
                Me.tabletb_Eslob.InitVars
            End If
        End If
        Me.tabletb_Moashrat_db = CType(MyBase.Tables("tb_Moashrat_db"),tb_Moashrat_dbDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletb_Moashrat_db) Is Nothing) Then
                Me.tabletb_Moashrat_db.InitVars
            End If
        End If
        Me.tabletb_Modah = CType(MyBase.Tables("tb_Modah"),tb_ModahDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletb_Modah) Is Nothing) Then
                Me.tabletb_Modah.InitVars
            End If
        End If
        Me.tableTeachers = CType(MyBase.Tables("Teachers"),TeachersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTeachers) Is Nothing) Then
                Me.tableTeachers.InitVars
            End If
        End If
        Me.tableTools_quarinor = CType(MyBase.Tables("Tools_quarinor"),Tools_quarinorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTools_quarinor) Is Nothing) Then
                Me.tableTools_quarinor.InitVars
            End If
        End If
        Me.tableTools_quarinor_fkrat = CType(MyBase.Tables("Tools_quarinor_fkrat"),Tools_quarinor_fkratDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTools_quarinor_fkrat) Is Nothing) Then
                Me.tableTools_quarinor_fkrat.InitVars
            End If
        End If
        Me.tableALL_Moasher = CType(MyBase.Tables("ALL_Moasher"),ALL_MoasherDataTable)
        If (initTable = true) Then
            If (Not (Me.tableALL_Moasher) Is Nothing) Then
                Me.tableALL_Moasher.InitVars
            End If
        End If
        Me.tableALL_MoasherEshraf = CType(MyBase.Tables("ALL_MoasherEshraf"),ALL_MoasherEshrafDataTable)
        If (initTable = true) Then
            If (Not (Me.tableALL_MoasherEshraf) Is Nothing) Then
                Me.tableALL_MoasherEshraf.InitVars
            End If
        End If
        Me.tableSql_Koth_Moashrat = CType(MyBase.Tables("Sql_Koth_Moashrat"),Sql_Koth_MoashratDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSql_Koth_Moashrat) Is Nothing) Then
                Me.tableSql_Koth_Moashrat.InitVars
            End If
        End If
        Me.tableSql_KOTH_Moashrat_Eshraf = CType(MyBase.Tables("Sql_KOTH_Moashrat_Eshraf"),Sql_KOTH_Moashrat_EshrafDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSql_KOTH_Moashrat_Eshraf) Is Nothing) Then
                Me.tableSql_KOTH_Moashrat_Eshraf.InitVars
            End If
        End If
        Me.tableSql_Koth_Procedures = CType(MyBase.Tables("Sql_Koth_Procedures"),Sql_Koth_ProceduresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSql_Koth_Procedures) Is Nothing) Then
                Me.tableSql_Koth_Procedures.InitVars
            End If
        End If
        Me.tableSql_Koth_Report = CType(MyBase.Tables("Sql_Koth_Report"),Sql_Koth_ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSql_Koth_Report) Is Nothing) Then
                Me.tableSql_Koth_Report.InitVars
            End If
        End If
        Me.tableSql_KothEshrafReport = CType(MyBase.Tables("Sql_KothEshrafReport"),Sql_KothEshrafReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSql_KothEshrafReport) Is Nothing) Then
                Me.tableSql_KothEshrafReport.InitVars
            End If
        End If
        Me.tableSql_Mjal_Analysis_Report = CType(MyBase.Tables("Sql_Mjal_Analysis_Report"),Sql_Mjal_Analysis_ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSql_Mjal_Analysis_Report) Is Nothing) Then
                Me.tableSql_Mjal_Analysis_Report.InitVars
            End If
        End If
        Me.tableSql_ReportQuarinor = CType(MyBase.Tables("Sql_ReportQuarinor"),Sql_ReportQuarinorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSql_ReportQuarinor) Is Nothing) Then
                Me.tableSql_ReportQuarinor.InitVars
            End If
        End If
        Me.relationElements_ESHRAF_dbElements_data = Me.Relations("Elements_ESHRAF_dbElements_data")
        Me.relationKOTH_MainKoth_Moashrat = Me.Relations("KOTH_MainKoth_Moashrat")
        Me.relationKoth_MoashratKOTH_Procedures = Me.Relations("Koth_MoashratKOTH_Procedures")
        Me.relationMJAL_dbtb_Moashrat_db = Me.Relations("MJAL_dbtb_Moashrat_db")
        Me.relationMJAL_ESHRAF_dbtb_Moashrat_db = Me.Relations("MJAL_ESHRAF_dbtb_Moashrat_db")
        Me._relation_699F814A_C336_4E55_B3CB_8E6713C04C8B_ = Me.Relations("{699F814A-C336-4E55-B3CB-8E6713C04C8B}")
    End Sub
    
End Class
