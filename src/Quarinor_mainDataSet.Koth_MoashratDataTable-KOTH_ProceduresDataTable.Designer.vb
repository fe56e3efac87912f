Partial Public Class Quarinor_mainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Koth_MoashratDataTable
        Inherits Global.System.Data.TypedTableBase(Of Koth_MoashratRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Koth_MoashratRow
            Get
                Return CType(Me.Rows(index),Koth_MoashratRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Koth_MoashratRowChanging As Koth_MoashratRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Koth_MoashratRowChanged As Koth_MoashratRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Koth_MoashratRowDeleting As Koth_MoashratRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Koth_MoashratRowDeleted As Koth_MoashratRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddKoth_MoashratRow(ByVal row As Koth_MoashratRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddKoth_MoashratRow( _
                    ByVal parentKOTH_MainRowByKOTH_MainKoth_Moashrat As KOTH_MainRow,  _
                    ByVal MJAL_Eshraf_id As Integer,  _
                    ByVal Mgal_id As Integer,  _
                    ByVal Miyar_id As Integer,  _
                    ByVal Moashr_id As Integer,  _
                    ByVal Rmz As String,  _
                    ByVal MoashrName As String,  _
                    ByVal Lavel_now As String,  _
                    ByVal Nsbah_moasher As Double,  _
                    ByVal Priority_id As Integer,  _
                    ByVal Strengths_Weaknesses As String,  _
                    ByVal Lavel_wanted As String,  _
                    ByVal Modah As String,  _
                    ByVal date_in_hjri As String,  _
                    ByVal date_in_eng As String,  _
                    ByVal date_to_hjri As String,  _
                    ByVal date_to_eng As String,  _
                    ByVal Twsyh_1 As String,  _
                    ByVal Twsyh_2 As String,  _
                    ByVal Twsyh_3 As String,  _
                    ByVal school_id As Integer) As Koth_MoashratRow
            Dim rowKoth_MoashratRow As Koth_MoashratRow = CType(Me.NewRow,Koth_MoashratRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, MJAL_Eshraf_id, Mgal_id, Miyar_id, Moashr_id, Rmz, MoashrName, Lavel_now, Nsbah_moasher, Priority_id, Strengths_Weaknesses, Lavel_wanted, Modah, date_in_hjri, date_in_eng, date_to_hjri, date_to_eng, Twsyh_1, Twsyh_2, Twsyh_3, school_id}
            If (Not (parentKOTH_MainRowByKOTH_MainKoth_Moashrat) Is Nothing) Then
                columnValuesArray(1) = parentKOTH_MainRowByKOTH_MainKoth_Moashrat(0)
            End If
            rowKoth_MoashratRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKoth_MoashratRow)
            Return rowKoth_MoashratRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByKotah_Moasher_ID(ByVal Kotah_Moasher_ID As Integer) As Koth_MoashratRow
            Return CType(Me.Rows.Find(New Object() {Kotah_Moasher_ID}),Koth_MoashratRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Koth_MoashratDataTable = CType(MyBase.Clone,Koth_MoashratDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Koth_MoashratDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKotah_Moasher_ID = MyBase.Columns("Kotah_Moasher_ID")
            Me.columnkoth_main_id = MyBase.Columns("koth_main_id")
            Me.columnMJAL_Eshraf_id = MyBase.Columns("MJAL_Eshraf_id")
            Me.columnMgal_id = MyBase.Columns("Mgal_id")
            Me.columnMiyar_id = MyBase.Columns("Miyar_id")
            Me.columnMoashr_id = MyBase.Columns("Moashr_id")
            Me.columnRmz = MyBase.Columns("Rmz")
            Me.columnMoashrName = MyBase.Columns("MoashrName")
            Me.columnLavel_now = MyBase.Columns("Lavel_now")
            Me.columnNsbah_moasher = MyBase.Columns("Nsbah_moasher")
            Me.columnPriority_id = MyBase.Columns("Priority_id")
            Me.columnStrengths_Weaknesses = MyBase.Columns("Strengths_Weaknesses")
            Me.columnLavel_wanted = MyBase.Columns("Lavel_wanted")
            Me.columnModah = MyBase.Columns("Modah")
            Me.columndate_in_hjri = MyBase.Columns("date_in_hjri")
            Me.columndate_in_eng = MyBase.Columns("date_in_eng")
            Me.columndate_to_hjri = MyBase.Columns("date_to_hjri")
            Me.columndate_to_eng = MyBase.Columns("date_to_eng")
            Me.columnTwsyh_1 = MyBase.Columns("Twsyh_1")
            Me.columnTwsyh_2 = MyBase.Columns("Twsyh_2")
            Me.columnTwsyh_3 = MyBase.Columns("Twsyh_3")
            Me.columnschool_id = MyBase.Columns("school_id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnKotah_Moasher_ID = New Global.System.Data.DataColumn("Kotah_Moasher_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKotah_Moasher_ID)
            Me.columnkoth_main_id = New Global.System.Data.DataColumn("koth_main_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkoth_main_id)
            Me.columnMJAL_Eshraf_id = New Global.System.Data.DataColumn("MJAL_Eshraf_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMJAL_Eshraf_id)
            Me.columnMgal_id = New Global.System.Data.DataColumn("Mgal_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMgal_id)
            Me.columnMiyar_id = New Global.System.Data.DataColumn("Miyar_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiyar_id)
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
            Me.columndate_in_hjri = New Global.System.Data.DataColumn("date_in_hjri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_in_hjri)
            Me.columndate_in_eng = New Global.System.Data.DataColumn("date_in_eng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_in_eng)
            Me.columndate_to_hjri = New Global.System.Data.DataColumn("date_to_hjri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_to_hjri)
            Me.columndate_to_eng = New Global.System.Data.DataColumn("date_to_eng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_to_eng)
            Me.columnTwsyh_1 = New Global.System.Data.DataColumn("Twsyh_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTwsyh_1)
            Me.columnTwsyh_2 = New Global.System.Data.DataColumn("Twsyh_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTwsyh_2)
            Me.columnTwsyh_3 = New Global.System.Data.DataColumn("Twsyh_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTwsyh_3)
            Me.columnschool_id = New Global.System.Data.DataColumn("school_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnschool_id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnKotah_Moasher_ID}, true))
            Me.columnKotah_Moasher_ID.AutoIncrement = true
            Me.columnKotah_Moasher_ID.AutoIncrementSeed = -1
            Me.columnKotah_Moasher_ID.AutoIncrementStep = -1
            Me.columnKotah_Moasher_ID.AllowDBNull = false
            Me.columnKotah_Moasher_ID.Unique = true
            Me.columnRmz.MaxLength = 50
            Me.columnMoashrName.MaxLength = 536870910
            Me.columnLavel_now.MaxLength = 255
            Me.columnStrengths_Weaknesses.MaxLength = 50
            Me.columnLavel_wanted.MaxLength = 255
            Me.columnModah.MaxLength = 255
            Me.columndate_in_hjri.MaxLength = 255
            Me.columndate_in_eng.MaxLength = 255
            Me.columndate_to_hjri.MaxLength = 255
            Me.columndate_to_eng.MaxLength = 255
            Me.columnTwsyh_1.MaxLength = 536870910
            Me.columnTwsyh_2.MaxLength = 536870910
            Me.columnTwsyh_3.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewKoth_MoashratRow() As Koth_MoashratRow
            Return CType(Me.NewRow,Koth_MoashratRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Koth_MoashratRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Koth_MoashratRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Koth_MoashratRowChangedEvent) Is Nothing) Then
                RaiseEvent Koth_MoashratRowChanged(Me, New Koth_MoashratRowChangeEvent(CType(e.Row,Koth_MoashratRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Koth_MoashratRowChangingEvent) Is Nothing) Then
                RaiseEvent Koth_MoashratRowChanging(Me, New Koth_MoashratRowChangeEvent(CType(e.Row,Koth_MoashratRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Koth_MoashratRowDeletedEvent) Is Nothing) Then
                RaiseEvent Koth_MoashratRowDeleted(Me, New Koth_MoashratRowChangeEvent(CType(e.Row,Koth_MoashratRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Koth_MoashratRowDeletingEvent) Is Nothing) Then
                RaiseEvent Koth_MoashratRowDeleting(Me, New Koth_MoashratRowChangeEvent(CType(e.Row,Koth_MoashratRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveKoth_MoashratRow(ByVal row As Koth_MoashratRow)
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
            attribute2.FixedValue = "Koth_MoashratDataTable"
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
    Partial Public Class KOTH_ProceduresDataTable
        Inherits Global.System.Data.TypedTableBase(Of KOTH_ProceduresRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnKOTH_Main_id As Global.System.Data.DataColumn
        
        Private columnKotah_Moashrat_id As Global.System.Data.DataColumn
        
        Private columnElement_id As Global.System.Data.DataColumn
        
        Private columnProcedure_id As Global.System.Data.DataColumn
        
        Private columnProcedureName As Global.System.Data.DataColumn
        
        Private columnprocedure_NoA As Global.System.Data.DataColumn
        
        Private columnEhtyg As Global.System.Data.DataColumn
        
        Private columnEslob As Global.System.Data.DataColumn
        
        Private columnMsool As Global.System.Data.DataColumn
        
        Private columnModh As Global.System.Data.DataColumn
        
        Private columnMizanyh As Global.System.Data.DataColumn
        
        Private columnDo_program As Global.System.Data.DataColumn
        
        Private columnDrgaT_engaz As Global.System.Data.DataColumn
        
        Private columnHadF_status As Global.System.Data.DataColumn
        
        Private columnNeedSupport As Global.System.Data.DataColumn
        
        Private columnDAM_ligan As Global.System.Data.DataColumn
        
        Private columnDAM_mshref As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "KOTH_Procedures"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KOTH_Main_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKOTH_Main_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Kotah_Moashrat_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKotah_Moashrat_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Element_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElement_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Procedure_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcedure_id
            End Get
        End Property
        
    End Class
    
End Class
