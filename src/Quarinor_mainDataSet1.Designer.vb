'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Quarinor_mainDataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Quarinor_mainDataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableEJRA_SHWAHD_Moasher_db As EJRA_SHWAHD_Moasher_dbDataTable
    
    Private tableElements_data As Elements_dataDataTable
    
    Private tableElements_ESHRAF_db As Elements_ESHRAF_dbDataTable
    
    Private tableemployees As employeesDataTable
    
    Private tableKOTH_Eshraf_Suggestions As KOTH_Eshraf_SuggestionsDataTable
    
    Private tableKOTH_Main As KOTH_MainDataTable
    
    Private tableKoth_Moashrat As Koth_MoashratDataTable
    
    Private tableKOTH_Procedures As KOTH_ProceduresDataTable
    
    Private tableLevel_Quarinor_db As Level_Quarinor_dbDataTable
    
    Private tableMAYAR_db As MAYAR_dbDataTable
    
    Private tableMJAL_db As MJAL_dbDataTable
    
    Private tableMJAL_ESHRAF_db As MJAL_ESHRAF_dbDataTable
    
    Private tableMjalat_Analysis As Mjalat_AnalysisDataTable
    
    Private tableMjalat_Analysis_Eshraf As Mjalat_Analysis_EshrafDataTable
    
    Private tablePriority_db As Priority_dbDataTable
    
    Private tableProcedures_db As Procedures_dbDataTable
    
    Private tableRport_Quarinor_detales As Rport_Quarinor_detalesDataTable
    
    Private tableRport_Quarinor_main As Rport_Quarinor_mainDataTable
    
    Private tableSchool_Build As School_BuildDataTable
    
    Private tableSchool_Build_details As School_Build_detailsDataTable
    
    Private tableSchool_Statistic As School_StatisticDataTable
    
    Private tableSchool_student_info As School_student_infoDataTable
    
    Private tableSchools As SchoolsDataTable
    
    Private tabletb_Ehtyg As tb_EhtygDataTable
    
    Private tabletb_Eslob As tb_EslobDataTable
    
    Private tabletb_Moashrat_db As tb_Moashrat_dbDataTable
    
    Private tabletb_Modah As tb_ModahDataTable
    
    Private tableTeachers As TeachersDataTable
    
    Private tableTools_quarinor As Tools_quarinorDataTable
    
    Private tableTools_quarinor_fkrat As Tools_quarinor_fkratDataTable
    
    Private tableALL_Moasher As ALL_MoasherDataTable
    
    Private tableALL_MoasherEshraf As ALL_MoasherEshrafDataTable
    
    Private tableSql_Koth_Moashrat As Sql_Koth_MoashratDataTable
    
    Private tableSql_KOTH_Moashrat_Eshraf As Sql_KOTH_Moashrat_EshrafDataTable
    
    Private tableSql_Koth_Procedures As Sql_Koth_ProceduresDataTable
    
    Private tableSql_Koth_Report As Sql_Koth_ReportDataTable
    
    Private tableSql_KothEshrafReport As Sql_KothEshrafReportDataTable
    
    Private tableSql_Mjal_Analysis_Report As Sql_Mjal_Analysis_ReportDataTable
    
    Private tableSql_ReportQuarinor As Sql_ReportQuarinorDataTable
    
    Private relationElements_ESHRAF_dbElements_data As Global.System.Data.DataRelation
    
    Private relationKOTH_MainKoth_Moashrat As Global.System.Data.DataRelation
    
    Private relationKoth_MoashratKOTH_Procedures As Global.System.Data.DataRelation
    
    Private relationMJAL_dbtb_Moashrat_db As Global.System.Data.DataRelation
    
    Private relationMJAL_ESHRAF_dbtb_Moashrat_db As Global.System.Data.DataRelation
    
    Private _relation_699F814A_C336_4E55_B3CB_8E6713C04C8B_ As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EJRA_SHWAHD_Moasher_db() As EJRA_SHWAHD_Moasher_dbDataTable
        Get
            Return Me.tableEJRA_SHWAHD_Moasher_db
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Elements_data() As Elements_dataDataTable
        Get
            Return Me.tableElements_data
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Elements_ESHRAF_db() As Elements_ESHRAF_dbDataTable
        Get
            Return Me.tableElements_ESHRAF_db
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property employees() As employeesDataTable
        Get
            Return Me.tableemployees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KOTH_Eshraf_Suggestions() As KOTH_Eshraf_SuggestionsDataTable
        Get
            Return Me.tableKOTH_Eshraf_Suggestions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KOTH_Main() As KOTH_MainDataTable
        Get
            Return Me.tableKOTH_Main
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Koth_Moashrat() As Koth_MoashratDataTable
        Get
            Return Me.tableKoth_Moashrat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KOTH_Procedures() As KOTH_ProceduresDataTable
        Get
            Return Me.tableKOTH_Procedures
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Level_Quarinor_db() As Level_Quarinor_dbDataTable
        Get
            Return Me.tableLevel_Quarinor_db
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MAYAR_db() As MAYAR_dbDataTable
        Get
            Return Me.tableMAYAR_db
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MJAL_db() As MJAL_dbDataTable
        Get
            Return Me.tableMJAL_db
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MJAL_ESHRAF_db() As MJAL_ESHRAF_dbDataTable
        Get
            Return Me.tableMJAL_ESHRAF_db
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mjalat_Analysis() As Mjalat_AnalysisDataTable
        Get
            Return Me.tableMjalat_Analysis
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mjalat_Analysis_Eshraf() As Mjalat_Analysis_EshrafDataTable
        Get
            Return Me.tableMjalat_Analysis_Eshraf
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Priority_db() As Priority_dbDataTable
        Get
            Return Me.tablePriority_db
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Procedures_db() As Procedures_dbDataTable
        Get
            Return Me.tableProcedures_db
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rport_Quarinor_detales() As Rport_Quarinor_detalesDataTable
        Get
            Return Me.tableRport_Quarinor_detales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rport_Quarinor_main() As Rport_Quarinor_mainDataTable
        Get
            Return Me.tableRport_Quarinor_main
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property School_Build() As School_BuildDataTable
        Get
            Return Me.tableSchool_Build
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property School_Build_details() As School_Build_detailsDataTable
        Get
            Return Me.tableSchool_Build_details
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property School_Statistic() As School_StatisticDataTable
        Get
            Return Me.tableSchool_Statistic
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property School_student_info() As School_student_infoDataTable
        Get
            Return Me.tableSchool_student_info
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Schools() As SchoolsDataTable
        Get
            Return Me.tableSchools
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tb_Ehtyg() As tb_EhtygDataTable
        Get
            Return Me.tabletb_Ehtyg
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tb_Eslob() As tb_EslobDataTable
        Get
            Return Me.tabletb_Eslob
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tb_Moashrat_db() As tb_Moashrat_dbDataTable
        Get
            Return Me.tabletb_Moashrat_db
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tb_Modah() As tb_ModahDataTable
        Get
            Return Me.tabletb_Modah
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Teachers() As TeachersDataTable
        Get
            Return Me.tableTeachers
        End Get
    End Property
    
End Class
