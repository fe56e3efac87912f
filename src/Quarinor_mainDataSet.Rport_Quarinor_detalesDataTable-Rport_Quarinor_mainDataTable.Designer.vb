Partial Public Class Quarinor_mainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rport_Quarinor_detalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rport_Quarinor_detalesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRep_Quarinor_detales_id = MyBase.Columns("Rep_Quarinor_detales_id")
            Me.columnReport_Quarinor_ID = MyBase.Columns("Report_Quarinor_ID")
            Me.columnMoashr_id = MyBase.Columns("Moashr_id")
            Me.columnRmz = MyBase.Columns("Rmz")
            Me.columnMoashr_name = MyBase.Columns("Moashr_name")
            Me.columnMgal_id = MyBase.Columns("Mgal_id")
            Me.columnMiyar_id = MyBase.Columns("Miyar_id")
            Me.columnMJAL_Eshraf_id = MyBase.Columns("MJAL_Eshraf_id")
            Me.columnNSBH = MyBase.Columns("NSBH")
            Me.columnMoashr_Level = MyBase.Columns("Moashr_Level")
            Me.columnschool_id = MyBase.Columns("school_id")
            Me.columnIs_select = MyBase.Columns("Is_select")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRep_Quarinor_detales_id = New Global.System.Data.DataColumn("Rep_Quarinor_detales_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRep_Quarinor_detales_id)
            Me.columnReport_Quarinor_ID = New Global.System.Data.DataColumn("Report_Quarinor_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport_Quarinor_ID)
            Me.columnMoashr_id = New Global.System.Data.DataColumn("Moashr_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoashr_id)
            Me.columnRmz = New Global.System.Data.DataColumn("Rmz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRmz)
            Me.columnMoashr_name = New Global.System.Data.DataColumn("Moashr_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoashr_name)
            Me.columnMgal_id = New Global.System.Data.DataColumn("Mgal_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgal_id)
            Me.columnMiyar_id = New Global.System.Data.DataColumn("Miyar_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiyar_id)
            Me.columnMJAL_Eshraf_id = New Global.System.Data.DataColumn("MJAL_Eshraf_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJAL_Eshraf_id)
            Me.columnNSBH = New Global.System.Data.DataColumn("NSBH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSBH)
            Me.columnMoashr_Level = New Global.System.Data.DataColumn("Moashr_Level", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoashr_Level)
            Me.columnschool_id = New Global.System.Data.DataColumn("school_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_id)
            Me.columnIs_select = New Global.System.Data.DataColumn("Is_select", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIs_select)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRep_Quarinor_detales_id}, true))
            Me.columnRep_Quarinor_detales_id.AutoIncrement = true
            Me.columnRep_Quarinor_detales_id.AutoIncrementSeed = -1
            Me.columnRep_Quarinor_detales_id.AutoIncrementStep = -1
            Me.columnRep_Quarinor_detales_id.AllowDBNull = false
            Me.columnRep_Quarinor_detales_id.Unique = true
            Me.columnRmz.MaxLength = 20
            Me.columnMoashr_name.MaxLength = 536870910
            Me.columnMoashr_Level.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewRport_Quarinor_detalesRow() As Rport_Quarinor_detalesRow
            Return CType(Me.NewRow,Rport_Quarinor_detalesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Rport_Quarinor_detalesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Rport_Quarinor_detalesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Rport_Quarinor_detalesRowChanged(Me, New Rport_Quarinor_detalesRowChangeEvent(CType(e.Row,Rport_Quarinor_detalesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Rport_Quarinor_detalesRowChanging(Me, New Rport_Quarinor_detalesRowChangeEvent(CType(e.Row,Rport_Quarinor_detalesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Rport_Quarinor_detalesRowDeleted(Me, New Rport_Quarinor_detalesRowChangeEvent(CType(e.Row,Rport_Quarinor_detalesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Rport_Quarinor_detalesRowDeleting(Me, New Rport_Quarinor_detalesRowChangeEvent(CType(e.Row,Rport_Quarinor_detalesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveRport_Quarinor_detalesRow(ByVal row As Rport_Quarinor_detalesRow)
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
            attribute2.FixedValue = "Rport_Quarinor_detalesDataTable"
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
    Partial Public Class Rport_Quarinor_mainDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rport_Quarinor_mainRow)
        
        Private columnReport_Quarinor_ID As Global.System.Data.DataColumn
        
        Private columnReport_Quarinor As Global.System.Data.DataColumn
        
        Private columnTypeQuarinor As Global.System.Data.DataColumn
        
        Private columnNsbah_school As Global.System.Data.DataColumn
        
        Private columnLevel_school As Global.System.Data.DataColumn
        
        Private columnReport_date As Global.System.Data.DataColumn
        
        Private columnmgal_edarh_madl As Global.System.Data.DataColumn
        
        Private columnmgal_edarh_level As Global.System.Data.DataColumn
        
        Private columnmgal_Talem_madl As Global.System.Data.DataColumn
        
        Private columnmgal_Talem_level As Global.System.Data.DataColumn
        
        Private columnmgal_NwatgTalem_madl As Global.System.Data.DataColumn
        
        Private columnmgal_NwatgTalem_level As Global.System.Data.DataColumn
        
        Private columnmgal_biah_madl As Global.System.Data.DataColumn
        
        Private columnmgal_biah_level As Global.System.Data.DataColumn
        
        Private columnschool_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Rport_Quarinor_main"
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
        Public ReadOnly Property Report_Quarinor_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport_Quarinor_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Report_QuarinorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport_Quarinor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeQuarinorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeQuarinor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Nsbah_schoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNsbah_school
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Level_schoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevel_school
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Report_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mgal_edarh_madlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmgal_edarh_madl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mgal_edarh_levelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmgal_edarh_level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mgal_Talem_madlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmgal_Talem_madl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mgal_Talem_levelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmgal_Talem_level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mgal_NwatgTalem_madlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmgal_NwatgTalem_madl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mgal_NwatgTalem_levelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmgal_NwatgTalem_level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mgal_biah_madlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmgal_biah_madl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property mgal_biah_levelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmgal_biah_level
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property school_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnschool_id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Rport_Quarinor_mainRow
            Get
                Return CType(Me.Rows(index),Rport_Quarinor_mainRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Rport_Quarinor_mainRowChanging As Rport_Quarinor_mainRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Rport_Quarinor_mainRowChanged As Rport_Quarinor_mainRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Rport_Quarinor_mainRowDeleting As Rport_Quarinor_mainRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Rport_Quarinor_mainRowDeleted As Rport_Quarinor_mainRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddRport_Quarinor_mainRow(ByVal row As Rport_Quarinor_mainRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddRport_Quarinor_mainRow( _
                    ByVal Report_Quarinor As String,  _
                    ByVal TypeQuarinor As String,  _
                    ByVal Nsbah_school As Double,  _
                    ByVal Level_school As String,  _
                    ByVal Report_date As String,  _
                    ByVal mgal_edarh_madl As Double,  _
                    ByVal mgal_edarh_level As String,  _
                    ByVal mgal_Talem_madl As Double,  _
                    ByVal mgal_Talem_level As String,  _
                    ByVal mgal_NwatgTalem_madl As Double,  _
                    ByVal mgal_NwatgTalem_level As String,  _
                    ByVal mgal_biah_madl As Double,  _
                    ByVal mgal_biah_level As String,  _
                    ByVal school_id As Integer) As Rport_Quarinor_mainRow
            Dim rowRport_Quarinor_mainRow As Rport_Quarinor_mainRow = CType(Me.NewRow,Rport_Quarinor_mainRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Report_Quarinor, TypeQuarinor, Nsbah_school, Level_school, Report_date, mgal_edarh_madl, mgal_edarh_level, mgal_Talem_madl, mgal_Talem_level, mgal_NwatgTalem_madl, mgal_NwatgTalem_level, mgal_biah_madl, mgal_biah_level, school_id}
            rowRport_Quarinor_mainRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRport_Quarinor_mainRow)
            Return rowRport_Quarinor_mainRow
        End Function
        
    End Class
    
End Class
