Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Quarinor_mainDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Quarinor_mainDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEJRA_SHWAHD_Moasher_db = New EJRA_SHWAHD_Moasher_dbDataTable()
        MyBase.Tables.Add(Me.tableEJRA_SHWAHD_Moasher_db)
        Me.tableElements_data = New Elements_dataDataTable()
        MyBase.Tables.Add(Me.tableElements_data)
        Me.tableElements_ESHRAF_db = New Elements_ESHRAF_dbDataTable()
        MyBase.Tables.Add(Me.tableElements_ESHRAF_db)
        Me.tableemployees = New employeesDataTable()
        MyBase.Tables.Add(Me.tableemployees)
        Me.tableKOTH_Eshraf_Suggestions = New KOTH_Eshraf_SuggestionsDataTable()
        MyBase.Tables.Add(Me.tableKOTH_Eshraf_Suggestions)
        Me.tableKOTH_Main = New KOTH_MainDataTable()
        MyBase.Tables.Add(Me.tableKOTH_Main)
        Me.tableKoth_Moashrat = New Koth_MoashratDataTable()
        MyBase.Tables.Add(Me.tableKoth_Moashrat)
        Me.tableKOTH_Procedures = New KOTH_ProceduresDataTable()
        MyBase.Tables.Add(Me.tableKOTH_Procedures)
        Me.tableLevel_Quarinor_db = New Level_Quarinor_dbDataTable()
        MyBase.Tables.Add(Me.tableLevel_Quarinor_db)
        Me.tableMAYAR_db = New MAYAR_dbDataTable()
        MyBase.Tables.Add(Me.tableMAYAR_db)
        Me.tableMJAL_db = New MJAL_dbDataTable()
        MyBase.Tables.Add(Me.tableMJAL_db)
        Me.tableMJAL_ESHRAF_db = New MJAL_ESHRAF_dbDataTable()
        MyBase.Tables.Add(Me.tableMJAL_ESHRAF_db)
        Me.tableMjalat_Analysis = New Mjalat_AnalysisDataTable()
        MyBase.Tables.Add(Me.tableMjalat_Analysis)
        Me.tableMjalat_Analysis_Eshraf = New Mjalat_Analysis_EshrafDataTable()
        MyBase.Tables.Add(Me.tableMjalat_Analysis_Eshraf)
        Me.tablePriority_db = New Priority_dbDataTable()
        MyBase.Tables.Add(Me.tablePriority_db)
        Me.tableProcedures_db = New Procedures_dbDataTable()
        MyBase.Tables.Add(Me.tableProcedures_db)
        Me.tableRport_Quarinor_detales = New Rport_Quarinor_detalesDataTable()
        MyBase.Tables.Add(Me.tableRport_Quarinor_detales)
        Me.tableRport_Quarinor_main = New Rport_Quarinor_mainDataTable()
        MyBase.Tables.Add(Me.tableRport_Quarinor_main)
        Me.tableSchool_Build = New School_BuildDataTable()
        MyBase.Tables.Add(Me.tableSchool_Build)
        Me.tableSchool_Build_details = New School_Build_detailsDataTable()
        MyBase.Tables.Add(Me.tableSchool_Build_details)
        Me.tableSchool_Statistic = New School_StatisticDataTable()
        MyBase.Tables.Add(Me.tableSchool_Statistic)
        Me.tableSchool_student_info = New School_student_infoDataTable()
        MyBase.Tables.Add(Me.tableSchool_student_info)
        Me.tableSchools = New SchoolsDataTable()
        MyBase.Tables.Add(Me.tableSchools)
        Me.tabletb_Ehtyg = New tb_EhtygDataTable()
        MyBase.Tables.Add(Me.tabletb_Ehtyg)
        Me.tabletb_Eslob = New tb_EslobDataTable()
        MyBase.Tables.Add(Me.tabletb_Eslob)
        Me.tabletb_Moashrat_db = New tb_Moashrat_dbDataTable()
        MyBase.Tables.Add(Me.tabletb_Moashrat_db)
        Me.tabletb_Modah = New tb_ModahDataTable()
        MyBase.Tables.Add(Me.tabletb_Modah)
        Me.tableTeachers = New TeachersDataTable()
        MyBase.Tables.Add(Me.tableTeachers)
        Me.tableTools_quarinor = New Tools_quarinorDataTable()
        MyBase.Tables.Add(Me.tableTools_quarinor)
        Me.tableTools_quarinor_fkrat = New Tools_quarinor_fkratDataTable()
        MyBase.Tables.Add(Me.tableTools_quarinor_fkrat)
        Me.tableALL_Moasher = New ALL_MoasherDataTable()
        MyBase.Tables.Add(Me.tableALL_Moasher)
        Me.tableALL_MoasherEshraf = New ALL_MoasherEshrafDataTable()
        MyBase.Tables.Add(Me.tableALL_MoasherEshraf)
        Me.tableSql_Koth_Moashrat = New Sql_Koth_MoashratDataTable()
        MyBase.Tables.Add(Me.tableSql_Koth_Moashrat)
        Me.tableSql_KOTH_Moashrat_Eshraf = New Sql_KOTH_Moashrat_EshrafDataTable()
        MyBase.Tables.Add(Me.tableSql_KOTH_Moashrat_Eshraf)
        Me.tableSql_Koth_Procedures = New Sql_Koth_ProceduresDataTable()
        MyBase.Tables.Add(Me.tableSql_Koth_Procedures)
        Me.tableSql_Koth_Report = New Sql_Koth_ReportDataTable()
        MyBase.Tables.Add(Me.tableSql_Koth_Report)
        Me.tableSql_KothEshrafReport = New Sql_KothEshrafReportDataTable()
        MyBase.Tables.Add(Me.tableSql_KothEshrafReport)
        Me.tableSql_Mjal_Analysis_Report = New Sql_Mjal_Analysis_ReportDataTable()
        MyBase.Tables.Add(Me.tableSql_Mjal_Analysis_Report)
        Me.tableSql_ReportQuarinor = New Sql_ReportQuarinorDataTable()
        MyBase.Tables.Add(Me.tableSql_ReportQuarinor)
        Me.relationElements_ESHRAF_dbElements_data = New Global.System.Data.DataRelation("Elements_ESHRAF_dbElements_data", New Global.System.Data.DataColumn() {Me.tableElements_ESHRAF_db.Elament_idColumn}, New Global.System.Data.DataColumn() {Me.tableElements_data.Element_idColumn}, false)
        Me.Relations.Add(Me.relationElements_ESHRAF_dbElements_data)
        Me.relationKOTH_MainKoth_Moashrat = New Global.System.Data.DataRelation("KOTH_MainKoth_Moashrat", New Global.System.Data.DataColumn() {Me.tableKOTH_Main.KOTH_Main_IDColumn}, New Global.System.Data.DataColumn() {Me.tableKoth_Moashrat.koth_main_idColumn}, false)
        Me.Relations.Add(Me.relationKOTH_MainKoth_Moashrat)
        Me.relationKoth_MoashratKOTH_Procedures = New Global.System.Data.DataRelation("Koth_MoashratKOTH_Procedures", New Global.System.Data.DataColumn() {Me.tableKoth_Moashrat.Kotah_Moasher_IDColumn}, New Global.System.Data.DataColumn() {Me.tableKOTH_Procedures.Kotah_Moashrat_idColumn}, false)
        Me.Relations.Add(Me.relationKoth_MoashratKOTH_Procedures)
        Me.relationMJAL_dbtb_Moashrat_db = New Global.System.Data.DataRelation("MJAL_dbtb_Moashrat_db", New Global.System.Data.DataColumn() {Me.tableMJAL_db.Mjal_idColumn}, New Global.System.Data.DataColumn() {Me.tabletb_Moashrat_db.Mgal_idColumn}, false)
        Me.Relations.Add(Me.relationMJAL_dbtb_Moashrat_db)
        Me.relationMJAL_ESHRAF_dbtb_Moashrat_db = New Global.System.Data.DataRelation("MJAL_ESHRAF_dbtb_Moashrat_db", New Global.System.Data.DataColumn() {Me.tableMJAL_ESHRAF_db.MJAL_Eshraf_idColumn}, New Global.System.Data.DataColumn() {Me.tabletb_Moashrat_db.MJAL_Eshraf_idColumn}, false)
        Me.Relations.Add(Me.relationMJAL_ESHRAF_dbtb_Moashrat_db)
        Me._relation_699F814A_C336_4E55_B3CB_8E6713C04C8B_ = New Global.System.Data.DataRelation("{699F814A-C336-4E55-B3CB-8E6713C04C8B}", New Global.System.Data.DataColumn() {Me.tableTools_quarinor.Tool_idColumn}, New Global.System.Data.DataColumn() {Me.tableTools_quarinor_fkrat.Tool_idColumn}, false)
        Me.Relations.Add(Me._relation_699F814A_C336_4E55_B3CB_8E6713C04C8B_)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeEJRA_SHWAHD_Moasher_db() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeElements_data() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeElements_ESHRAF_db() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeemployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKOTH_Eshraf_Suggestions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKOTH_Main() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKoth_Moashrat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeKOTH_Procedures() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeLevel_Quarinor_db() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMAYAR_db() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMJAL_db() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMJAL_ESHRAF_db() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMjalat_Analysis() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeMjalat_Analysis_Eshraf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializePriority_db() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeProcedures_db() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRport_Quarinor_detales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeRport_Quarinor_main() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSchool_Build() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSchool_Build_details() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSchool_Statistic() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSchool_student_info() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSchools() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetb_Ehtyg() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetb_Eslob() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetb_Moashrat_db() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetb_Modah() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTeachers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTools_quarinor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeTools_quarinor_fkrat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeALL_Moasher() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeALL_MoasherEshraf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSql_Koth_Moashrat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSql_KOTH_Moashrat_Eshraf() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSql_Koth_Procedures() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSql_Koth_Report() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSql_KothEshrafReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSql_Mjal_Analysis_Report() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeSql_ReportQuarinor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Quarinor_mainDataSet = New Quarinor_mainDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EJRA_SHWAHD_Moasher_dbDataTable
        Inherits Global.System.Data.TypedTableBase(Of EJRA_SHWAHD_Moasher_dbRow)
        
        Private columnEJRA_ID As Global.System.Data.DataColumn
        
        Private columnAL_EJRA As Global.System.Data.DataColumn
        
        Private columnMoasher_id As Global.System.Data.DataColumn
        
        Private columnMJAL_Eshraf_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EJRA_SHWAHD_Moasher_db"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EJRA_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEJRA_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AL_EJRAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAL_EJRA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Moasher_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoasher_id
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As EJRA_SHWAHD_Moasher_dbRow
            Get
                Return CType(Me.Rows(index),EJRA_SHWAHD_Moasher_dbRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event EJRA_SHWAHD_Moasher_dbRowChanging As EJRA_SHWAHD_Moasher_dbRowChangeEventHandler
        
    End Class
    
End Class
