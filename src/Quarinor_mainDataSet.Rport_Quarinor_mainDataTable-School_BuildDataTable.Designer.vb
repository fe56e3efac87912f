Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Rport_Quarinor_mainDataTable
        Inherits Global.System.Data.TypedTableBase(Of Rport_Quarinor_mainRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByReport_Quarinor_ID(ByVal Report_Quarinor_ID As Integer) As Rport_Quarinor_mainRow
            Return CType(Me.Rows.Find(New Object() {Report_Quarinor_ID}),Rport_Quarinor_mainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Rport_Quarinor_mainDataTable = CType(MyBase.Clone,Rport_Quarinor_mainDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Rport_Quarinor_mainDataTable()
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
            Me.columnmgal_edarh_madl = MyBase.Columns("mgal_edarh_madl")
            Me.columnmgal_edarh_level = MyBase.Columns("mgal_edarh_level")
            Me.columnmgal_Talem_madl = MyBase.Columns("mgal_Talem_madl")
            Me.columnmgal_Talem_level = MyBase.Columns("mgal_Talem_level")
            Me.columnmgal_NwatgTalem_madl = MyBase.Columns("mgal_NwatgTalem_madl")
            Me.columnmgal_NwatgTalem_level = MyBase.Columns("mgal_NwatgTalem_level")
            Me.columnmgal_biah_madl = MyBase.Columns("mgal_biah_madl")
            Me.columnmgal_biah_level = MyBase.Columns("mgal_biah_level")
            Me.columnschool_id = MyBase.Columns("school_id")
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
            Me.columnmgal_edarh_madl = New Global.System.Data.DataColumn("mgal_edarh_madl", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmgal_edarh_madl)
            Me.columnmgal_edarh_level = New Global.System.Data.DataColumn("mgal_edarh_level", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmgal_edarh_level)
            Me.columnmgal_Talem_madl = New Global.System.Data.DataColumn("mgal_Talem_madl", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmgal_Talem_madl)
            Me.columnmgal_Talem_level = New Global.System.Data.DataColumn("mgal_Talem_level", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmgal_Talem_level)
            Me.columnmgal_NwatgTalem_madl = New Global.System.Data.DataColumn("mgal_NwatgTalem_madl", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmgal_NwatgTalem_madl)
            Me.columnmgal_NwatgTalem_level = New Global.System.Data.DataColumn("mgal_NwatgTalem_level", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmgal_NwatgTalem_level)
            Me.columnmgal_biah_madl = New Global.System.Data.DataColumn("mgal_biah_madl", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmgal_biah_madl)
            Me.columnmgal_biah_level = New Global.System.Data.DataColumn("mgal_biah_level", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmgal_biah_level)
            Me.columnschool_id = New Global.System.Data.DataColumn("school_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnReport_Quarinor_ID}, true))
            Me.columnReport_Quarinor_ID.AutoIncrement = true
            Me.columnReport_Quarinor_ID.AutoIncrementSeed = -1
            Me.columnReport_Quarinor_ID.AutoIncrementStep = -1
            Me.columnReport_Quarinor_ID.AllowDBNull = false
            Me.columnReport_Quarinor_ID.Unique = true
            Me.columnReport_Quarinor.MaxLength = 80
            Me.columnTypeQuarinor.MaxLength = 25
            Me.columnLevel_school.MaxLength = 255
            Me.columnReport_date.MaxLength = 255
            Me.columnmgal_edarh_level.MaxLength = 30
            Me.columnmgal_Talem_level.MaxLength = 30
            Me.columnmgal_NwatgTalem_level.MaxLength = 30
            Me.columnmgal_biah_level.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewRport_Quarinor_mainRow() As Rport_Quarinor_mainRow
            Return CType(Me.NewRow,Rport_Quarinor_mainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Rport_Quarinor_mainRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Rport_Quarinor_mainRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Rport_Quarinor_mainRowChangedEvent) Is Nothing) Then
                RaiseEvent Rport_Quarinor_mainRowChanged(Me, New Rport_Quarinor_mainRowChangeEvent(CType(e.Row,Rport_Quarinor_mainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Rport_Quarinor_mainRowChangingEvent) Is Nothing) Then
                RaiseEvent Rport_Quarinor_mainRowChanging(Me, New Rport_Quarinor_mainRowChangeEvent(CType(e.Row,Rport_Quarinor_mainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Rport_Quarinor_mainRowDeletedEvent) Is Nothing) Then
                RaiseEvent Rport_Quarinor_mainRowDeleted(Me, New Rport_Quarinor_mainRowChangeEvent(CType(e.Row,Rport_Quarinor_mainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Rport_Quarinor_mainRowDeletingEvent) Is Nothing) Then
                RaiseEvent Rport_Quarinor_mainRowDeleting(Me, New Rport_Quarinor_mainRowChangeEvent(CType(e.Row,Rport_Quarinor_mainRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveRport_Quarinor_mainRow(ByVal row As Rport_Quarinor_mainRow)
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
            attribute2.FixedValue = "Rport_Quarinor_mainDataTable"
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
    Partial Public Class School_BuildDataTable
        Inherits Global.System.Data.TypedTableBase(Of School_BuildRow)
        
        Private columnBuild_id As Global.System.Data.DataColumn
        
        Private columnBuild_NoA As Global.System.Data.DataColumn
        
        Private columndate_Tasis As Global.System.Data.DataColumn
        
        Private columnFosl_Add As Global.System.Data.DataColumn
        
        Private columnstudent_average_add As Global.System.Data.DataColumn
        
        Private columnMaml_add As Global.System.Data.DataColumn
        
        Private columnMsader_add As Global.System.Data.DataColumn
        
        Private columnsport_salh_add As Global.System.Data.DataColumn
        
        Private columnEdri_add As Global.System.Data.DataColumn
        
        Private columnMosque As Global.System.Data.DataColumn
        
        Private columnFnyh_add As Global.System.Data.DataColumn
        
        Private columnFosol_soaobat As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnschool_id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "School_Build"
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
        Public ReadOnly Property Build_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuild_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Build_NoAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuild_NoA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property date_TasisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_Tasis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Fosl_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFosl_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property student_average_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstudent_average_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Maml_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaml_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Msader_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsader_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sport_salh_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsport_salh_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Edri_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdri_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MosqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMosque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Fnyh_addColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFnyh_add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Fosol_soaobatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFosol_soaobat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As School_BuildRow
            Get
                Return CType(Me.Rows(index),School_BuildRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event School_BuildRowChanging As School_BuildRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event School_BuildRowChanged As School_BuildRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event School_BuildRowDeleting As School_BuildRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event School_BuildRowDeleted As School_BuildRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSchool_BuildRow(ByVal row As School_BuildRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSchool_BuildRow( _
                    ByVal Build_NoA As String,  _
                    ByVal date_Tasis As String,  _
                    ByVal Fosl_Add As String,  _
                    ByVal student_average_add As String,  _
                    ByVal Maml_add As String,  _
                    ByVal Msader_add As String,  _
                    ByVal sport_salh_add As String,  _
                    ByVal Edri_add As String,  _
                    ByVal Mosque As String,  _
                    ByVal Fnyh_add As String,  _
                    ByVal Fosol_soaobat As String,  _
                    ByVal Other As String,  _
                    ByVal school_id As Integer) As School_BuildRow
            Dim rowSchool_BuildRow As School_BuildRow = CType(Me.NewRow,School_BuildRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Build_NoA, date_Tasis, Fosl_Add, student_average_add, Maml_add, Msader_add, sport_salh_add, Edri_add, Mosque, Fnyh_add, Fosol_soaobat, Other, school_id}
            rowSchool_BuildRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSchool_BuildRow)
            Return rowSchool_BuildRow
        End Function
        
    End Class
    
End Class
