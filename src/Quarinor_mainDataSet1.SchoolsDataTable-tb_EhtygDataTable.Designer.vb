Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SchoolsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SchoolsRow)
        
        Private columnschool_id As Global.System.Data.DataColumn
        
        Private columnschoolName As Global.System.Data.DataColumn
        
        Private columnedartTalim As Global.System.Data.DataColumn
        
        Private columnmktabTalim As Global.System.Data.DataColumn
        
        Private columnnumber_wzarh As Global.System.Data.DataColumn
        
        Private columnalmrhalah As Global.System.Data.DataColumn
        
        Private columnsex_school As Global.System.Data.DataColumn
        
        Private columnNoA_school As Global.System.Data.DataColumn
        
        Private columnNoA_Talem As Global.System.Data.DataColumn
        
        Private columnmstgl_moshtrk As Global.System.Data.DataColumn
        
        Private columnmstgl_moshtrk_edarh As Global.System.Data.DataColumn
        
        Private columnNameSchoolMoshtrk As Global.System.Data.DataColumn
        
        Private columnNoA_Building As Global.System.Data.DataColumn
        
        Private columnSLTAT_School As Global.System.Data.DataColumn
        
        Private columnschool_email As Global.System.Data.DataColumn
        
        Private columnRegion As Global.System.Data.DataColumn
        
        Private columncity As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columnmanager_name As Global.System.Data.DataColumn
        
        Private columnmanager_Moahl As Global.System.Data.DataColumn
        
        Private columnmanager_Tkss As Global.System.Data.DataColumn
        
        Private columnmanager_year_Talem As Global.System.Data.DataColumn
        
        Private columnmanager_year_manager As Global.System.Data.DataColumn
        
        Private columnmanager_mobile As Global.System.Data.DataColumn
        
        Private columnName_Mosrf_1 As Global.System.Data.DataColumn
        
        Private columnName_Mosrf_2 As Global.System.Data.DataColumn
        
        Private columnName_Mosrf_3 As Global.System.Data.DataColumn
        
        Private columnMain_school As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchoolsRowChanging As SchoolsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchoolsRowChanged As SchoolsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchoolsRowDeleting As SchoolsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event SchoolsRowDeleted As SchoolsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSchoolsRow(ByVal row As SchoolsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSchoolsRow( _
                    ByVal schoolName As String,  _
                    ByVal edartTalim As String,  _
                    ByVal mktabTalim As String,  _
                    ByVal number_wzarh As String,  _
                    ByVal almrhalah As String,  _
                    ByVal sex_school As String,  _
                    ByVal NoA_school As String,  _
                    ByVal NoA_Talem As String,  _
                    ByVal mstgl_moshtrk As String,  _
                    ByVal mstgl_moshtrk_edarh As String,  _
                    ByVal NameSchoolMoshtrk As String,  _
                    ByVal NoA_Building As String,  _
                    ByVal SLTAT_School As String,  _
                    ByVal school_email As String,  _
                    ByVal _Region As String,  _
                    ByVal city As String,  _
                    ByVal address As String,  _
                    ByVal manager_name As String,  _
                    ByVal manager_Moahl As String,  _
                    ByVal manager_Tkss As String,  _
                    ByVal manager_year_Talem As String,  _
                    ByVal manager_year_manager As String,  _
                    ByVal manager_mobile As String,  _
                    ByVal Name_Mosrf_1 As String,  _
                    ByVal Name_Mosrf_2 As String,  _
                    ByVal Name_Mosrf_3 As String,  _
                    ByVal Main_school As Boolean) As SchoolsRow
            Dim rowSchoolsRow As SchoolsRow = CType(Me.NewRow,SchoolsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, schoolName, edartTalim, mktabTalim, number_wzarh, almrhalah, sex_school, NoA_school, NoA_Talem, mstgl_moshtrk, mstgl_moshtrk_edarh, NameSchoolMoshtrk, NoA_Building, SLTAT_School, school_email, _Region, city, address, manager_name, manager_Moahl, manager_Tkss, manager_year_Talem, manager_year_manager, manager_mobile, Name_Mosrf_1, Name_Mosrf_2, Name_Mosrf_3, Main_school}
            rowSchoolsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSchoolsRow)
            Return rowSchoolsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByschool_id(ByVal school_id As Integer) As SchoolsRow
            Return CType(Me.Rows.Find(New Object() {school_id}),SchoolsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SchoolsDataTable = CType(MyBase.Clone,SchoolsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SchoolsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnschool_id = MyBase.Columns("school_id")
            Me.columnschoolName = MyBase.Columns("schoolName")
            Me.columnedartTalim = MyBase.Columns("edartTalim")
            Me.columnmktabTalim = MyBase.Columns("mktabTalim")
            Me.columnnumber_wzarh = MyBase.Columns("number_wzarh")
            Me.columnalmrhalah = MyBase.Columns("almrhalah")
            Me.columnsex_school = MyBase.Columns("sex_school")
            Me.columnNoA_school = MyBase.Columns("NoA_school")
            Me.columnNoA_Talem = MyBase.Columns("NoA_Talem")
            Me.columnmstgl_moshtrk = MyBase.Columns("mstgl_moshtrk")
            Me.columnmstgl_moshtrk_edarh = MyBase.Columns("mstgl_moshtrk_edarh")
            Me.columnNameSchoolMoshtrk = MyBase.Columns("NameSchoolMoshtrk")
            Me.columnNoA_Building = MyBase.Columns("NoA_Building")
            Me.columnSLTAT_School = MyBase.Columns("SLTAT_School")
            Me.columnschool_email = MyBase.Columns("school_email")
            Me.columnRegion = MyBase.Columns("Region")
            Me.columncity = MyBase.Columns("city")
            Me.columnaddress = MyBase.Columns("address")
            Me.columnmanager_name = MyBase.Columns("manager_name")
            Me.columnmanager_Moahl = MyBase.Columns("manager_Moahl")
            Me.columnmanager_Tkss = MyBase.Columns("manager_Tkss")
            Me.columnmanager_year_Talem = MyBase.Columns("manager_year_Talem")
            Me.columnmanager_year_manager = MyBase.Columns("manager_year_manager")
            Me.columnmanager_mobile = MyBase.Columns("manager_mobile")
            Me.columnName_Mosrf_1 = MyBase.Columns("Name_Mosrf_1")
            Me.columnName_Mosrf_2 = MyBase.Columns("Name_Mosrf_2")
            Me.columnName_Mosrf_3 = MyBase.Columns("Name_Mosrf_3")
            Me.columnMain_school = MyBase.Columns("Main_school")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnschool_id = New Global.System.Data.DataColumn("school_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_id)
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
            Me.columnmstgl_moshtrk_edarh = New Global.System.Data.DataColumn("mstgl_moshtrk_edarh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmstgl_moshtrk_edarh)
            Me.columnNameSchoolMoshtrk = New Global.System.Data.DataColumn("NameSchoolMoshtrk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameSchoolMoshtrk)
            Me.columnNoA_Building = New Global.System.Data.DataColumn("NoA_Building", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoA_Building)
            Me.columnSLTAT_School = New Global.System.Data.DataColumn("SLTAT_School", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLTAT_School)
            Me.columnschool_email = New Global.System.Data.DataColumn("school_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_email)
            Me.columnRegion = New Global.System.Data.DataColumn("Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnRegion.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "RegionColumn")
            Me.columnRegion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnRegion")
            Me.columnRegion.ExtendedProperties.Add("Generator_UserColumnName", "Region")
            MyBase.Columns.Add(Me.columnRegion)
            Me.columncity = New Global.System.Data.DataColumn("city", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncity)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columnmanager_name = New Global.System.Data.DataColumn("manager_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanager_name)
            Me.columnmanager_Moahl = New Global.System.Data.DataColumn("manager_Moahl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanager_Moahl)
            Me.columnmanager_Tkss = New Global.System.Data.DataColumn("manager_Tkss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanager_Tkss)
            Me.columnmanager_year_Talem = New Global.System.Data.DataColumn("manager_year_Talem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanager_year_Talem)
            Me.columnmanager_year_manager = New Global.System.Data.DataColumn("manager_year_manager", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanager_year_manager)
            Me.columnmanager_mobile = New Global.System.Data.DataColumn("manager_mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmanager_mobile)
            Me.columnName_Mosrf_1 = New Global.System.Data.DataColumn("Name_Mosrf_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName_Mosrf_1)
            Me.columnName_Mosrf_2 = New Global.System.Data.DataColumn("Name_Mosrf_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName_Mosrf_2)
            Me.columnName_Mosrf_3 = New Global.System.Data.DataColumn("Name_Mosrf_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName_Mosrf_3)
            Me.columnMain_school = New Global.System.Data.DataColumn("Main_school", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMain_school)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnschool_id}, true))
            Me.columnschool_id.AutoIncrement = true
            Me.columnschool_id.AutoIncrementSeed = -1
            Me.columnschool_id.AutoIncrementStep = -1
            Me.columnschool_id.AllowDBNull = false
            Me.columnschool_id.Unique = true
            Me.columnschoolName.MaxLength = 255
            Me.columnedartTalim.MaxLength = 255
            Me.columnmktabTalim.MaxLength = 255
            Me.columnnumber_wzarh.MaxLength = 255
            Me.columnalmrhalah.MaxLength = 255
            Me.columnsex_school.MaxLength = 255
            Me.columnNoA_school.MaxLength = 255
            Me.columnNoA_Talem.MaxLength = 255
            Me.columnmstgl_moshtrk.MaxLength = 255
            Me.columnmstgl_moshtrk_edarh.MaxLength = 255
            Me.columnNameSchoolMoshtrk.MaxLength = 255
            Me.columnNoA_Building.MaxLength = 255
            Me.columnSLTAT_School.MaxLength = 255
            Me.columnschool_email.MaxLength = 255
            Me.columnRegion.MaxLength = 255
            Me.columncity.MaxLength = 255
            Me.columnaddress.MaxLength = 255
            Me.columnmanager_name.MaxLength = 255
            Me.columnmanager_Moahl.MaxLength = 255
            Me.columnmanager_Tkss.MaxLength = 255
            Me.columnmanager_year_Talem.MaxLength = 10
            Me.columnmanager_year_manager.MaxLength = 255
            Me.columnmanager_mobile.MaxLength = 25
            Me.columnName_Mosrf_1.MaxLength = 255
            Me.columnName_Mosrf_2.MaxLength = 255
            Me.columnName_Mosrf_3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSchoolsRow() As SchoolsRow
            Return CType(Me.NewRow,SchoolsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SchoolsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SchoolsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SchoolsRowChangedEvent) Is Nothing) Then
                RaiseEvent SchoolsRowChanged(Me, New SchoolsRowChangeEvent(CType(e.Row,SchoolsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SchoolsRowChangingEvent) Is Nothing) Then
                RaiseEvent SchoolsRowChanging(Me, New SchoolsRowChangeEvent(CType(e.Row,SchoolsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SchoolsRowDeletedEvent) Is Nothing) Then
                RaiseEvent SchoolsRowDeleted(Me, New SchoolsRowChangeEvent(CType(e.Row,SchoolsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SchoolsRowDeletingEvent) Is Nothing) Then
                RaiseEvent SchoolsRowDeleting(Me, New SchoolsRowChangeEvent(CType(e.Row,SchoolsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSchoolsRow(ByVal row As SchoolsRow)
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
            attribute2.FixedValue = "SchoolsDataTable"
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
    Partial Public Class tb_EhtygDataTable
        Inherits Global.System.Data.TypedTableBase(Of tb_EhtygRow)
        
        Private columnEhtyg_id As Global.System.Data.DataColumn
        
        Private columnEhtyg As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tb_Ehtyg"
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
        Public ReadOnly Property Ehtyg_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEhtyg_id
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tb_EhtygRow
            Get
                Return CType(Me.Rows(index),tb_EhtygRow)
            End Get
        End Property
        
    End Class
    
End Class
