Partial Public Class Quarinor_mainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Sql_ReportQuarinorDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sql_ReportQuarinorRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Sql_ReportQuarinorRowChanging As Sql_ReportQuarinorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Sql_ReportQuarinorRowChanged As Sql_ReportQuarinorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Sql_ReportQuarinorRowDeleting As Sql_ReportQuarinorRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Sql_ReportQuarinorRowDeleted As Sql_ReportQuarinorRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSql_ReportQuarinorRow(ByVal row As Sql_ReportQuarinorRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSql_ReportQuarinorRow( _
                    ByVal Report_Quarinor As String,  _
                    ByVal TypeQuarinor As String,  _
                    ByVal Nsbah_school As Double,  _
                    ByVal Level_school As String,  _
                    ByVal Report_date As String,  _
                    ByVal school_id As Integer,  _
                    ByVal Rmz As String,  _
                    ByVal Moashr_name As String,  _
                    ByVal NSBH As Double,  _
                    ByVal Moashr_Level As String,  _
                    ByVal Mgal_id As Integer,  _
                    ByVal Mayar_name As String,  _
                    ByVal Mjal_name As String,  _
                    ByVal MJAL_Eshraf_id As Integer,  _
                    ByVal Is_select As Boolean) As Sql_ReportQuarinorRow
            Dim rowSql_ReportQuarinorRow As Sql_ReportQuarinorRow = CType(Me.NewRow,Sql_ReportQuarinorRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Report_Quarinor, TypeQuarinor, Nsbah_school, Level_school, Report_date, school_id, Rmz, Moashr_name, NSBH, Moashr_Level, Mgal_id, Nothing, Mayar_name, Mjal_name, MJAL_Eshraf_id, Is_select}
            rowSql_ReportQuarinorRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSql_ReportQuarinorRow)
            Return rowSql_ReportQuarinorRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Sql_ReportQuarinorDataTable = CType(MyBase.Clone,Sql_ReportQuarinorDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Sql_ReportQuarinorDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnReport_Quarinor_ID = MyBase.Columns("Report_Quarinor_ID")
            Me.columnReport_Quarinor = MyBase.Columns("Report_Quarinor")
            Me.columnTypeQuarinor = MyBase.Columns("TypeQuarinor")
            Me.columnNsbah_school = MyBase.Columns("Nsbah_school")
            Me.columnLevel_school = MyBase.Columns("Level_school")
            Me.columnReport_date = MyBase.Columns("Report_date")
            Me.columnschool_id = MyBase.Columns("school_id")
            Me.columnRmz = MyBase.Columns("Rmz")
            Me.columnMoashr_name = MyBase.Columns("Moashr_name")
            Me.columnNSBH = MyBase.Columns("NSBH")
            Me.columnMoashr_Level = MyBase.Columns("Moashr_Level")
            Me.columnMgal_id = MyBase.Columns("Mgal_id")
            Me.columnRep_Quarinor_detales_id = MyBase.Columns("Rep_Quarinor_detales_id")
            Me.columnMayar_name = MyBase.Columns("Mayar_name")
            Me.columnMjal_name = MyBase.Columns("Mjal_name")
            Me.columnMJAL_Eshraf_id = MyBase.Columns("MJAL_Eshraf_id")
            Me.columnIs_select = MyBase.Columns("Is_select")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnReport_Quarinor_ID = New Global.System.Data.DataColumn("Report_Quarinor_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport_Quarinor_ID)
            Me.columnReport_Quarinor = New Global.System.Data.DataColumn("Report_Quarinor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport_Quarinor)
            Me.columnTypeQuarinor = New Global.System.Data.DataColumn("TypeQuarinor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeQuarinor)
            Me.columnNsbah_school = New Global.System.Data.DataColumn("Nsbah_school", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNsbah_school)
            Me.columnLevel_school = New Global.System.Data.DataColumn("Level_school", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel_school)
            Me.columnReport_date = New Global.System.Data.DataColumn("Report_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport_date)
            Me.columnschool_id = New Global.System.Data.DataColumn("school_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_id)
            Me.columnRmz = New Global.System.Data.DataColumn("Rmz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRmz)
            Me.columnMoashr_name = New Global.System.Data.DataColumn("Moashr_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoashr_name)
            Me.columnNSBH = New Global.System.Data.DataColumn("NSBH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSBH)
            Me.columnMoashr_Level = New Global.System.Data.DataColumn("Moashr_Level", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoashr_Level)
            Me.columnMgal_id = New Global.System.Data.DataColumn("Mgal_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgal_id)
            Me.columnRep_Quarinor_detales_id = New Global.System.Data.DataColumn("Rep_Quarinor_detales_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRep_Quarinor_detales_id)
            Me.columnMayar_name = New Global.System.Data.DataColumn("Mayar_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMayar_name)
            Me.columnMjal_name = New Global.System.Data.DataColumn("Mjal_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMjal_name)
            Me.columnMJAL_Eshraf_id = New Global.System.Data.DataColumn("MJAL_Eshraf_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJAL_Eshraf_id)
            Me.columnIs_select = New Global.System.Data.DataColumn("Is_select", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs_select)
            Me.columnReport_Quarinor_ID.AutoIncrement = true
            Me.columnReport_Quarinor_ID.AutoIncrementSeed = -1
            Me.columnReport_Quarinor_ID.AutoIncrementStep = -1
            Me.columnReport_Quarinor.MaxLength = 80
            Me.columnTypeQuarinor.MaxLength = 25
            Me.columnLevel_school.MaxLength = 255
            Me.columnReport_date.MaxLength = 255
            Me.columnRmz.MaxLength = 20
            Me.columnMoashr_name.MaxLength = 536870910
            Me.columnMoashr_Level.MaxLength = 50
            Me.columnRep_Quarinor_detales_id.AutoIncrement = true
            Me.columnRep_Quarinor_detales_id.AutoIncrementSeed = -1
            Me.columnRep_Quarinor_detales_id.AutoIncrementStep = -1
            Me.columnMayar_name.MaxLength = 536870910
            Me.columnMjal_name.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSql_ReportQuarinorRow() As Sql_ReportQuarinorRow
            Return CType(Me.NewRow,Sql_ReportQuarinorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Sql_ReportQuarinorRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Sql_ReportQuarinorRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Sql_ReportQuarinorRowChangedEvent) Is Nothing) Then
                RaiseEvent Sql_ReportQuarinorRowChanged(Me, New Sql_ReportQuarinorRowChangeEvent(CType(e.Row,Sql_ReportQuarinorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Sql_ReportQuarinorRowChangingEvent) Is Nothing) Then
                RaiseEvent Sql_ReportQuarinorRowChanging(Me, New Sql_ReportQuarinorRowChangeEvent(CType(e.Row,Sql_ReportQuarinorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Sql_ReportQuarinorRowDeletedEvent) Is Nothing) Then
                RaiseEvent Sql_ReportQuarinorRowDeleted(Me, New Sql_ReportQuarinorRowChangeEvent(CType(e.Row,Sql_ReportQuarinorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Sql_ReportQuarinorRowDeletingEvent) Is Nothing) Then
                RaiseEvent Sql_ReportQuarinorRowDeleting(Me, New Sql_ReportQuarinorRowChangeEvent(CType(e.Row,Sql_ReportQuarinorRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSql_ReportQuarinorRow(ByVal row As Sql_ReportQuarinorRow)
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
            attribute2.FixedValue = "Sql_ReportQuarinorDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class EJRA_SHWAHD_Moasher_dbRow
        Inherits Global.System.Data.DataRow
        
        Private tableEJRA_SHWAHD_Moasher_db As EJRA_SHWAHD_Moasher_dbDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEJRA_SHWAHD_Moasher_db = CType(Me.Table,EJRA_SHWAHD_Moasher_dbDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EJRA_ID() As Integer
            Get
                Return CType(Me(Me.tableEJRA_SHWAHD_Moasher_db.EJRA_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableEJRA_SHWAHD_Moasher_db.EJRA_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AL_EJRA() As String
            Get
                Try 
                    Return CType(Me(Me.tableEJRA_SHWAHD_Moasher_db.AL_EJRAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AL_EJRA' in table 'EJRA_SHWAHD_Moasher_db' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJRA_SHWAHD_Moasher_db.AL_EJRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Moasher_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEJRA_SHWAHD_Moasher_db.Moasher_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moasher_id' in table 'EJRA_SHWAHD_Moasher_db' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJRA_SHWAHD_Moasher_db.Moasher_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MJAL_Eshraf_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEJRA_SHWAHD_Moasher_db.MJAL_Eshraf_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MJAL_Eshraf_id' in table 'EJRA_SHWAHD_Moasher_db' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEJRA_SHWAHD_Moasher_db.MJAL_Eshraf_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAL_EJRANull() As Boolean
            Return Me.IsNull(Me.tableEJRA_SHWAHD_Moasher_db.AL_EJRAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAL_EJRANull()
            Me(Me.tableEJRA_SHWAHD_Moasher_db.AL_EJRAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMoasher_idNull() As Boolean
            Return Me.IsNull(Me.tableEJRA_SHWAHD_Moasher_db.Moasher_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMoasher_idNull()
            Me(Me.tableEJRA_SHWAHD_Moasher_db.Moasher_idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMJAL_Eshraf_idNull() As Boolean
            Return Me.IsNull(Me.tableEJRA_SHWAHD_Moasher_db.MJAL_Eshraf_idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMJAL_Eshraf_idNull()
            Me(Me.tableEJRA_SHWAHD_Moasher_db.MJAL_Eshraf_idColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Elements_dataRow
        Inherits Global.System.Data.DataRow
        
        Private tableElements_data As Elements_dataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableElements_data = CType(Me.Table,Elements_dataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableElements_data.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableElements_data.IDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
