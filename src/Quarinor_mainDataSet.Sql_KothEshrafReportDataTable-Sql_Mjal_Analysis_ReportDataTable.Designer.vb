Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Sql_KothEshrafReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sql_KothEshrafReportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKOTH_Main_ID = New Global.System.Data.DataColumn("KOTH_Main_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOTH_Main_ID)
            Me.columnKOTH_Name = New Global.System.Data.DataColumn("KOTH_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOTH_Name)
            Me.columnLaval_ReportLast = New Global.System.Data.DataColumn("Laval_ReportLast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaval_ReportLast)
            Me.columnLaval_NWTG = New Global.System.Data.DataColumn("Laval_NWTG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaval_NWTG)
            Me.columnDate_Koth = New Global.System.Data.DataColumn("Date_Koth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate_Koth)
            Me.columnSuggestions = New Global.System.Data.DataColumn("Suggestions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuggestions)
            Me.columnschool_id = New Global.System.Data.DataColumn("school_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_id)
            Me.columnMayar_name = New Global.System.Data.DataColumn("Mayar_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMayar_name)
            Me.columnMJAL_Eshraf = New Global.System.Data.DataColumn("MJAL_Eshraf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJAL_Eshraf)
            Me.columnMjal_name = New Global.System.Data.DataColumn("Mjal_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMjal_name)
            Me.columnMoashr_id = New Global.System.Data.DataColumn("Moashr_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoashr_id)
            Me.columnRmz = New Global.System.Data.DataColumn("Rmz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRmz)
            Me.columnMoashrName = New Global.System.Data.DataColumn("MoashrName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoashrName)
            Me.columnLavel_now = New Global.System.Data.DataColumn("Lavel_now", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLavel_now)
            Me.columnNsbah_moasher = New Global.System.Data.DataColumn("Nsbah_moasher", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNsbah_moasher)
            Me.columnPriority_id = New Global.System.Data.DataColumn("Priority_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriority_id)
            Me.columnStrengths_Weaknesses = New Global.System.Data.DataColumn("Strengths_Weaknesses", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrengths_Weaknesses)
            Me.columnLavel_wanted = New Global.System.Data.DataColumn("Lavel_wanted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLavel_wanted)
            Me.columnModah = New Global.System.Data.DataColumn("Modah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModah)
            Me.columnElement_id = New Global.System.Data.DataColumn("Element_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElement_id)
            Me.columnProcedure_id = New Global.System.Data.DataColumn("Procedure_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcedure_id)
            Me.columnProcedureName = New Global.System.Data.DataColumn("ProcedureName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcedureName)
            Me.columnEhtyg = New Global.System.Data.DataColumn("Ehtyg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEhtyg)
            Me.columnEslob = New Global.System.Data.DataColumn("Eslob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEslob)
            Me.columnMsool = New Global.System.Data.DataColumn("Msool", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsool)
            Me.columnModh = New Global.System.Data.DataColumn("Modh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModh)
            Me.columnDo_program = New Global.System.Data.DataColumn("Do_program", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDo_program)
            Me.columnDrgaT_engaz = New Global.System.Data.DataColumn("DrgaT_engaz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrgaT_engaz)
            Me.columnHadF_status = New Global.System.Data.DataColumn("HadF_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHadF_status)
            Me.columnNeedSupport = New Global.System.Data.DataColumn("NeedSupport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeedSupport)
            Me.columnDAM_ligan = New Global.System.Data.DataColumn("DAM_ligan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAM_ligan)
            Me.columnDAM_mshref = New Global.System.Data.DataColumn("DAM_mshref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAM_mshref)
            Me.columnschoolName = New Global.System.Data.DataColumn("schoolName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschoolName)
            Me.columnedartTalim = New Global.System.Data.DataColumn("edartTalim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedartTalim)
            Me.columnmktabTalim = New Global.System.Data.DataColumn("mktabTalim", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmktabTalim)
            Me.columnnumber_wzarh = New Global.System.Data.DataColumn("number_wzarh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumber_wzarh)
            Me.columnalmrhalah = New Global.System.Data.DataColumn("almrhalah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalmrhalah)
            Me.columnsex_school = New Global.System.Data.DataColumn("sex_school", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsex_school)
            Me.columnNoA_school = New Global.System.Data.DataColumn("NoA_school", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoA_school)
            Me.columnNoA_Talem = New Global.System.Data.DataColumn("NoA_Talem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoA_Talem)
            Me.columnmstgl_moshtrk = New Global.System.Data.DataColumn("mstgl_moshtrk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmstgl_moshtrk)
            Me.columnNoA_Building = New Global.System.Data.DataColumn("NoA_Building", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoA_Building)
            Me.columnSLTAT_School = New Global.System.Data.DataColumn("SLTAT_School", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLTAT_School)
            Me.columnschool_email = New Global.System.Data.DataColumn("school_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_email)
            Me.columnmanager_name = New Global.System.Data.DataColumn("manager_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanager_name)
            Me.columnMJAL_Eshraf_id = New Global.System.Data.DataColumn("MJAL_Eshraf_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJAL_Eshraf_id)
            Me.columnElementName = New Global.System.Data.DataColumn("ElementName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementName)
            Me.columnmstgl_moshtrk_edarh = New Global.System.Data.DataColumn("mstgl_moshtrk_edarh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmstgl_moshtrk_edarh)
            Me.columnNameSchoolMoshtrk = New Global.System.Data.DataColumn("NameSchoolMoshtrk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameSchoolMoshtrk)
            Me.columnprocedure_NoA = New Global.System.Data.DataColumn("procedure_NoA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocedure_NoA)
            Me.columnMgal_id = New Global.System.Data.DataColumn("Mgal_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgal_id)
            Me.columnMiyar_id = New Global.System.Data.DataColumn("Miyar_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiyar_id)
            Me.columnKOTH_Main_ID.AutoIncrement = true
            Me.columnKOTH_Main_ID.AutoIncrementSeed = -1
            Me.columnKOTH_Main_ID.AutoIncrementStep = -1
            Me.columnKOTH_Name.MaxLength = 100
            Me.columnLaval_ReportLast.MaxLength = 50
            Me.columnLaval_NWTG.MaxLength = 50
            Me.columnDate_Koth.MaxLength = 255
            Me.columnSuggestions.MaxLength = 255
            Me.columnMayar_name.MaxLength = 536870910
            Me.columnMJAL_Eshraf.MaxLength = 80
            Me.columnMjal_name.MaxLength = 536870910
            Me.columnRmz.MaxLength = 50
            Me.columnMoashrName.MaxLength = 536870910
            Me.columnLavel_now.MaxLength = 255
            Me.columnStrengths_Weaknesses.MaxLength = 50
            Me.columnLavel_wanted.MaxLength = 255
            Me.columnModah.MaxLength = 255
            Me.columnProcedureName.MaxLength = 255
            Me.columnEhtyg.MaxLength = 255
            Me.columnEslob.MaxLength = 255
            Me.columnMsool.MaxLength = 255
            Me.columnModh.MaxLength = 255
            Me.columnDrgaT_engaz.MaxLength = 255
            Me.columnHadF_status.MaxLength = 255
            Me.columnDAM_ligan.MaxLength = 255
            Me.columnDAM_mshref.MaxLength = 255
            Me.columnschoolName.MaxLength = 255
            Me.columnedartTalim.MaxLength = 255
            Me.columnmktabTalim.MaxLength = 255
            Me.columnnumber_wzarh.MaxLength = 255
            Me.columnalmrhalah.MaxLength = 255
            Me.columnsex_school.MaxLength = 255
            Me.columnNoA_school.MaxLength = 255
            Me.columnNoA_Talem.MaxLength = 255
            Me.columnmstgl_moshtrk.MaxLength = 255
            Me.columnNoA_Building.MaxLength = 255
            Me.columnSLTAT_School.MaxLength = 255
            Me.columnschool_email.MaxLength = 255
            Me.columnmanager_name.MaxLength = 255
            Me.columnElementName.MaxLength = 255
            Me.columnmstgl_moshtrk_edarh.MaxLength = 255
            Me.columnNameSchoolMoshtrk.MaxLength = 255
            Me.columnprocedure_NoA.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSql_KothEshrafReportRow() As Sql_KothEshrafReportRow
            Return CType(Me.NewRow,Sql_KothEshrafReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Sql_KothEshrafReportRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Sql_KothEshrafReportRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Sql_KothEshrafReportRowChangedEvent) Is Nothing) Then
                RaiseEvent Sql_KothEshrafReportRowChanged(Me, New Sql_KothEshrafReportRowChangeEvent(CType(e.Row,Sql_KothEshrafReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Sql_KothEshrafReportRowChangingEvent) Is Nothing) Then
                RaiseEvent Sql_KothEshrafReportRowChanging(Me, New Sql_KothEshrafReportRowChangeEvent(CType(e.Row,Sql_KothEshrafReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Sql_KothEshrafReportRowDeletedEvent) Is Nothing) Then
                RaiseEvent Sql_KothEshrafReportRowDeleted(Me, New Sql_KothEshrafReportRowChangeEvent(CType(e.Row,Sql_KothEshrafReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Sql_KothEshrafReportRowDeletingEvent) Is Nothing) Then
                RaiseEvent Sql_KothEshrafReportRowDeleting(Me, New Sql_KothEshrafReportRowChangeEvent(CType(e.Row,Sql_KothEshrafReportRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSql_KothEshrafReportRow(ByVal row As Sql_KothEshrafReportRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Quarinor_mainDataSet = New Quarinor_mainDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Sql_KothEshrafReportDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Sql_Mjal_Analysis_ReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sql_Mjal_Analysis_ReportRow)
        
        Private columnKOTH_Name As Global.System.Data.DataColumn
        
        Private columnRmz As Global.System.Data.DataColumn
        
        Private columnMoashrName As Global.System.Data.DataColumn
        
        Private columnLavel_now As Global.System.Data.DataColumn
        
        Private columnNsbah_moasher As Global.System.Data.DataColumn
        
        Private columnmjalName As Global.System.Data.DataColumn
        
        Private columnmadl_Strengths As Global.System.Data.DataColumn
        
        Private columnmadl_Weaknesses As Global.System.Data.DataColumn
        
        Private columnKOTH_Main_ID As Global.System.Data.DataColumn
        
        Private columnMJAL_Eshraf_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Sql_Mjal_Analysis_Report"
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
        Public ReadOnly Property KOTH_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOTH_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RmzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRmz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MoashrNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoashrName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Lavel_nowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLavel_now
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Nsbah_moasherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNsbah_moasher
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mjalNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmjalName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property madl_StrengthsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmadl_Strengths
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property madl_WeaknessesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmadl_Weaknesses
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KOTH_Main_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOTH_Main_ID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Sql_Mjal_Analysis_ReportRow
            Get
                Return CType(Me.Rows(index),Sql_Mjal_Analysis_ReportRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Sql_Mjal_Analysis_ReportRowChanging As Sql_Mjal_Analysis_ReportRowChangeEventHandler
        
    End Class
    
End Class
