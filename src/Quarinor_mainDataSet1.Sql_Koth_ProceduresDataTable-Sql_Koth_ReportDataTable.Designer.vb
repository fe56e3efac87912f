Partial Public Class Quarinor_mainDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Sql_Koth_ProceduresDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sql_Koth_ProceduresRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Sql_Koth_ProceduresRowChanged As Sql_Koth_ProceduresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Sql_Koth_ProceduresRowDeleting As Sql_Koth_ProceduresRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Sql_Koth_ProceduresRowDeleted As Sql_Koth_ProceduresRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSql_Koth_ProceduresRow(ByVal row As Sql_Koth_ProceduresRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSql_Koth_ProceduresRow( _
                    ByVal KOTH_Main_id As Integer,  _
                    ByVal Kotah_Moashrat_id As Integer,  _
                    ByVal Procedure_id As Integer,  _
                    ByVal ProcedureName As String,  _
                    ByVal Ehtyg As String,  _
                    ByVal Eslob As String,  _
                    ByVal Modh As String,  _
                    ByVal Msool As String,  _
                    ByVal Mizanyh As Double,  _
                    ByVal Do_program As Boolean,  _
                    ByVal DrgaT_engaz As String,  _
                    ByVal HadF_status As String,  _
                    ByVal Moashr_id As Integer,  _
                    ByVal MJAL_Eshraf_id As Integer,  _
                    ByVal Mgal_id As Integer,  _
                    ByVal Miyar_id As Integer,  _
                    ByVal Element_id As Integer,  _
                    ByVal ElementName As String,  _
                    ByVal DAM_ligan As String,  _
                    ByVal DAM_mshref As String,  _
                    ByVal Mjal_name As String,  _
                    ByVal Mayar_name As String,  _
                    ByVal MJAL_Eshraf As String,  _
                    ByVal NeedSupport As Boolean) As Sql_Koth_ProceduresRow
            Dim rowSql_Koth_ProceduresRow As Sql_Koth_ProceduresRow = CType(Me.NewRow,Sql_Koth_ProceduresRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, KOTH_Main_id, Kotah_Moashrat_id, Procedure_id, ProcedureName, Ehtyg, Eslob, Modh, Msool, Mizanyh, Do_program, DrgaT_engaz, HadF_status, Moashr_id, MJAL_Eshraf_id, Mgal_id, Miyar_id, Element_id, ElementName, DAM_ligan, DAM_mshref, Mjal_name, Mayar_name, MJAL_Eshraf, NeedSupport}
            rowSql_Koth_ProceduresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSql_Koth_ProceduresRow)
            Return rowSql_Koth_ProceduresRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Sql_Koth_ProceduresDataTable = CType(MyBase.Clone,Sql_Koth_ProceduresDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Sql_Koth_ProceduresDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnKOTH_Main_id = MyBase.Columns("KOTH_Main_id")
            Me.columnKotah_Moashrat_id = MyBase.Columns("Kotah_Moashrat_id")
            Me.columnProcedure_id = MyBase.Columns("Procedure_id")
            Me.columnProcedureName = MyBase.Columns("ProcedureName")
            Me.columnEhtyg = MyBase.Columns("Ehtyg")
            Me.columnEslob = MyBase.Columns("Eslob")
            Me.columnModh = MyBase.Columns("Modh")
            Me.columnMsool = MyBase.Columns("Msool")
            Me.columnMizanyh = MyBase.Columns("Mizanyh")
            Me.columnDo_program = MyBase.Columns("Do_program")
            Me.columnDrgaT_engaz = MyBase.Columns("DrgaT_engaz")
            Me.columnHadF_status = MyBase.Columns("HadF_status")
            Me.columnMoashr_id = MyBase.Columns("Moashr_id")
            Me.columnMJAL_Eshraf_id = MyBase.Columns("MJAL_Eshraf_id")
            Me.columnMgal_id = MyBase.Columns("Mgal_id")
            Me.columnMiyar_id = MyBase.Columns("Miyar_id")
            Me.columnElement_id = MyBase.Columns("Element_id")
            Me.columnElementName = MyBase.Columns("ElementName")
            Me.columnDAM_ligan = MyBase.Columns("DAM_ligan")
            Me.columnDAM_mshref = MyBase.Columns("DAM_mshref")
            Me.columnMjal_name = MyBase.Columns("Mjal_name")
            Me.columnMayar_name = MyBase.Columns("Mayar_name")
            Me.columnMJAL_Eshraf = MyBase.Columns("MJAL_Eshraf")
            Me.columnNeedSupport = MyBase.Columns("NeedSupport")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnKOTH_Main_id = New Global.System.Data.DataColumn("KOTH_Main_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKOTH_Main_id)
            Me.columnKotah_Moashrat_id = New Global.System.Data.DataColumn("Kotah_Moashrat_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKotah_Moashrat_id)
            Me.columnProcedure_id = New Global.System.Data.DataColumn("Procedure_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcedure_id)
            Me.columnProcedureName = New Global.System.Data.DataColumn("ProcedureName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcedureName)
            Me.columnEhtyg = New Global.System.Data.DataColumn("Ehtyg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEhtyg)
            Me.columnEslob = New Global.System.Data.DataColumn("Eslob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEslob)
            Me.columnModh = New Global.System.Data.DataColumn("Modh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModh)
            Me.columnMsool = New Global.System.Data.DataColumn("Msool", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsool)
            Me.columnMizanyh = New Global.System.Data.DataColumn("Mizanyh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMizanyh)
            Me.columnDo_program = New Global.System.Data.DataColumn("Do_program", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDo_program)
            Me.columnDrgaT_engaz = New Global.System.Data.DataColumn("DrgaT_engaz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrgaT_engaz)
            Me.columnHadF_status = New Global.System.Data.DataColumn("HadF_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHadF_status)
            Me.columnMoashr_id = New Global.System.Data.DataColumn("Moashr_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoashr_id)
            Me.columnMJAL_Eshraf_id = New Global.System.Data.DataColumn("MJAL_Eshraf_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJAL_Eshraf_id)
            Me.columnMgal_id = New Global.System.Data.DataColumn("Mgal_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgal_id)
            Me.columnMiyar_id = New Global.System.Data.DataColumn("Miyar_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiyar_id)
            Me.columnElement_id = New Global.System.Data.DataColumn("Element_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElement_id)
            Me.columnElementName = New Global.System.Data.DataColumn("ElementName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementName)
            Me.columnDAM_ligan = New Global.System.Data.DataColumn("DAM_ligan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAM_ligan)
            Me.columnDAM_mshref = New Global.System.Data.DataColumn("DAM_mshref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAM_mshref)
            Me.columnMjal_name = New Global.System.Data.DataColumn("Mjal_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMjal_name)
            Me.columnMayar_name = New Global.System.Data.DataColumn("Mayar_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMayar_name)
            Me.columnMJAL_Eshraf = New Global.System.Data.DataColumn("MJAL_Eshraf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJAL_Eshraf)
            Me.columnNeedSupport = New Global.System.Data.DataColumn("NeedSupport", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeedSupport)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnProcedureName.MaxLength = 255
            Me.columnEhtyg.MaxLength = 255
            Me.columnEslob.MaxLength = 255
            Me.columnModh.MaxLength = 255
            Me.columnMsool.MaxLength = 255
            Me.columnDrgaT_engaz.MaxLength = 255
            Me.columnHadF_status.MaxLength = 255
            Me.columnElementName.MaxLength = 255
            Me.columnDAM_ligan.MaxLength = 255
            Me.columnDAM_mshref.MaxLength = 255
            Me.columnMjal_name.MaxLength = 536870910
            Me.columnMayar_name.MaxLength = 536870910
            Me.columnMJAL_Eshraf.MaxLength = 80
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSql_Koth_ProceduresRow() As Sql_Koth_ProceduresRow
            Return CType(Me.NewRow,Sql_Koth_ProceduresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Sql_Koth_ProceduresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Sql_Koth_ProceduresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Sql_Koth_ProceduresRowChanged(Me, New Sql_Koth_ProceduresRowChangeEvent(CType(e.Row,Sql_Koth_ProceduresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Sql_Koth_ProceduresRowChanging(Me, New Sql_Koth_ProceduresRowChangeEvent(CType(e.Row,Sql_Koth_ProceduresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Sql_Koth_ProceduresRowDeleted(Me, New Sql_Koth_ProceduresRowChangeEvent(CType(e.Row,Sql_Koth_ProceduresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Sql_Koth_ProceduresRowDeleting(Me, New Sql_Koth_ProceduresRowChangeEvent(CType(e.Row,Sql_Koth_ProceduresRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSql_Koth_ProceduresRow(ByVal row As Sql_Koth_ProceduresRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Quarinor_mainDataSet1 = New Quarinor_mainDataSet1()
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
            attribute2.FixedValue = "Sql_Koth_ProceduresDataTable"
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
    Partial Public Class Sql_Koth_ReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sql_Koth_ReportRow)
        
        Private columnKOTH_Main_ID As Global.System.Data.DataColumn
        
        Private columnKOTH_Name As Global.System.Data.DataColumn
        
        Private columnLaval_ReportLast As Global.System.Data.DataColumn
        
        Private columnLaval_NWTG As Global.System.Data.DataColumn
        
        Private columnDate_Koth As Global.System.Data.DataColumn
        
        Private columnSuggestions As Global.System.Data.DataColumn
        
        Private columnschool_id As Global.System.Data.DataColumn
        
        Private columnMayar_name As Global.System.Data.DataColumn
        
        Private columnMjal_name As Global.System.Data.DataColumn
        
        Private columnMoashr_id As Global.System.Data.DataColumn
        
        Private columnRmz As Global.System.Data.DataColumn
        
        Private columnMoashrName As Global.System.Data.DataColumn
        
        Private columnLavel_now As Global.System.Data.DataColumn
        
        Private columnNsbah_moasher As Global.System.Data.DataColumn
        
        Private columnPriority_id As Global.System.Data.DataColumn
        
        Private columnStrengths_Weaknesses As Global.System.Data.DataColumn
        
        Private columnLavel_wanted As Global.System.Data.DataColumn
        
        Private columnModah As Global.System.Data.DataColumn
        
        Private columnElement_id As Global.System.Data.DataColumn
        
        Private columnProcedure_id As Global.System.Data.DataColumn
        
        Private columnProcedureName As Global.System.Data.DataColumn
        
        Private columnEhtyg As Global.System.Data.DataColumn
        
        Private columnEslob As Global.System.Data.DataColumn
        
        Private columnMsool As Global.System.Data.DataColumn
        
        Private columnModh As Global.System.Data.DataColumn
        
        Private columnDo_program As Global.System.Data.DataColumn
        
        Private columnDrgaT_engaz As Global.System.Data.DataColumn
        
        Private columnHadF_status As Global.System.Data.DataColumn
        
        Private columnNeedSupport As Global.System.Data.DataColumn
        
        Private columnDAM_ligan As Global.System.Data.DataColumn
        
        Private columnDAM_mshref As Global.System.Data.DataColumn
        
        Private columnschoolName As Global.System.Data.DataColumn
        
        Private columnedartTalim As Global.System.Data.DataColumn
        
        Private columnmktabTalim As Global.System.Data.DataColumn
        
        Private columnnumber_wzarh As Global.System.Data.DataColumn
        
        Private columnalmrhalah As Global.System.Data.DataColumn
        
        Private columnsex_school As Global.System.Data.DataColumn
        
        Private columnNoA_school As Global.System.Data.DataColumn
        
        Private columnNoA_Talem As Global.System.Data.DataColumn
        
        Private columnmstgl_moshtrk As Global.System.Data.DataColumn
        
        Private columnNoA_Building As Global.System.Data.DataColumn
        
        Private columnSLTAT_School As Global.System.Data.DataColumn
        
        Private columnschool_email As Global.System.Data.DataColumn
        
        Private columnmanager_name As Global.System.Data.DataColumn
        
        Private columnMJAL_Eshraf_id As Global.System.Data.DataColumn
        
        Private columnmstgl_moshtrk_edarh As Global.System.Data.DataColumn
        
        Private columnNameSchoolMoshtrk As Global.System.Data.DataColumn
        
        Private columnprocedure_NoA As Global.System.Data.DataColumn
        
        Private columnMgal_id As Global.System.Data.DataColumn
        
        Private columnMiyar_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Sql_Koth_Report"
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
        Public ReadOnly Property KOTH_Main_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOTH_Main_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KOTH_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOTH_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Laval_ReportLastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaval_ReportLast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Laval_NWTGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaval_NWTG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Date_KothColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_Koth
            End Get
        End Property
        
    End Class
    
End Class
