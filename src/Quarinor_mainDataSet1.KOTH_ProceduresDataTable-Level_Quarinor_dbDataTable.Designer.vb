Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class KOTH_ProceduresDataTable
        Inherits Global.System.Data.TypedTableBase(Of KOTH_ProceduresRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Procedure_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcedure_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProcedureNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcedureName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property procedure_NoAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprocedure_NoA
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EslobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEslob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MsoolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsool
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MizanyhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMizanyh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Do_programColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDo_program
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DrgaT_engazColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrgaT_engaz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HadF_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHadF_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NeedSupportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeedSupport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAM_liganColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAM_ligan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DAM_mshrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAM_mshref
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As KOTH_ProceduresRow
            Get
                Return CType(Me.Rows(index),KOTH_ProceduresRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddKOTH_ProceduresRow(ByVal row As KOTH_ProceduresRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddKOTH_ProceduresRow( _
                    ByVal KOTH_Main_id As Integer,  _
                    ByVal parentKoth_MoashratRowByKoth_MoashratKOTH_Procedures As Koth_MoashratRow,  _
                    ByVal Element_id As Integer,  _
                    ByVal Procedure_id As Integer,  _
                    ByVal ProcedureName As String,  _
                    ByVal procedure_NoA As String,  _
                    ByVal Ehtyg As String,  _
                    ByVal Eslob As String,  _
                    ByVal Msool As String,  _
                    ByVal Modh As String,  _
                    ByVal Mizanyh As Double,  _
                    ByVal Do_program As Boolean,  _
                    ByVal DrgaT_engaz As String,  _
                    ByVal HadF_status As String,  _
                    ByVal NeedSupport As Boolean,  _
                    ByVal DAM_ligan As String,  _
                    ByVal DAM_mshref As String) As KOTH_ProceduresRow
            Dim rowKOTH_ProceduresRow As KOTH_ProceduresRow = CType(Me.NewRow,KOTH_ProceduresRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, KOTH_Main_id, Nothing, Element_id, Procedure_id, ProcedureName, procedure_NoA, Ehtyg, Eslob, Msool, Modh, Mizanyh, Do_program, DrgaT_engaz, HadF_status, NeedSupport, DAM_ligan, DAM_mshref}
            If (Not (parentKoth_MoashratRowByKoth_MoashratKOTH_Procedures) Is Nothing) Then
                columnValuesArray(2) = parentKoth_MoashratRowByKoth_MoashratKOTH_Procedures(0)
            End If
            rowKOTH_ProceduresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowKOTH_ProceduresRow)
            Return rowKOTH_ProceduresRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As KOTH_ProceduresRow
            Return CType(Me.Rows.Find(New Object() {ID}),KOTH_ProceduresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As KOTH_ProceduresDataTable = CType(MyBase.Clone,KOTH_ProceduresDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New KOTH_ProceduresDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnKOTH_Main_id = MyBase.Columns("KOTH_Main_id")
            Me.columnKotah_Moashrat_id = MyBase.Columns("Kotah_Moashrat_id")
            Me.columnElement_id = MyBase.Columns("Element_id")
            Me.columnProcedure_id = MyBase.Columns("Procedure_id")
            Me.columnProcedureName = MyBase.Columns("ProcedureName")
            Me.columnprocedure_NoA = MyBase.Columns("procedure_NoA")
            Me.columnEhtyg = MyBase.Columns("Ehtyg")
            Me.columnEslob = MyBase.Columns("Eslob")
            Me.columnMsool = MyBase.Columns("Msool")
            Me.columnModh = MyBase.Columns("Modh")
            Me.columnMizanyh = MyBase.Columns("Mizanyh")
            Me.columnDo_program = MyBase.Columns("Do_program")
            Me.columnDrgaT_engaz = MyBase.Columns("DrgaT_engaz")
            Me.columnHadF_status = MyBase.Columns("HadF_status")
            Me.columnNeedSupport = MyBase.Columns("NeedSupport")
            Me.columnDAM_ligan = MyBase.Columns("DAM_ligan")
            Me.columnDAM_mshref = MyBase.Columns("DAM_mshref")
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
            Me.columnElement_id = New Global.System.Data.DataColumn("Element_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElement_id)
            Me.columnProcedure_id = New Global.System.Data.DataColumn("Procedure_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcedure_id)
            Me.columnProcedureName = New Global.System.Data.DataColumn("ProcedureName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcedureName)
            Me.columnprocedure_NoA = New Global.System.Data.DataColumn("procedure_NoA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprocedure_NoA)
            Me.columnEhtyg = New Global.System.Data.DataColumn("Ehtyg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEhtyg)
            Me.columnEslob = New Global.System.Data.DataColumn("Eslob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEslob)
            Me.columnMsool = New Global.System.Data.DataColumn("Msool", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsool)
            Me.columnModh = New Global.System.Data.DataColumn("Modh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModh)
            Me.columnMizanyh = New Global.System.Data.DataColumn("Mizanyh", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMizanyh)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnProcedureName.MaxLength = 255
            Me.columnprocedure_NoA.MaxLength = 20
            Me.columnEhtyg.MaxLength = 255
            Me.columnEslob.MaxLength = 255
            Me.columnMsool.MaxLength = 255
            Me.columnModh.MaxLength = 255
            Me.columnDrgaT_engaz.MaxLength = 255
            Me.columnHadF_status.MaxLength = 255
            Me.columnDAM_ligan.MaxLength = 255
            Me.columnDAM_mshref.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewKOTH_ProceduresRow() As KOTH_ProceduresRow
            Return CType(Me.NewRow,KOTH_ProceduresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New KOTH_ProceduresRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(KOTH_ProceduresRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.KOTH_ProceduresRowChangedEvent) Is Nothing) Then
                RaiseEvent KOTH_ProceduresRowChanged(Me, New KOTH_ProceduresRowChangeEvent(CType(e.Row,KOTH_ProceduresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.KOTH_ProceduresRowChangingEvent) Is Nothing) Then
                RaiseEvent KOTH_ProceduresRowChanging(Me, New KOTH_ProceduresRowChangeEvent(CType(e.Row,KOTH_ProceduresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.KOTH_ProceduresRowDeletedEvent) Is Nothing) Then
                RaiseEvent KOTH_ProceduresRowDeleted(Me, New KOTH_ProceduresRowChangeEvent(CType(e.Row,KOTH_ProceduresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.KOTH_ProceduresRowDeletingEvent) Is Nothing) Then
                RaiseEvent KOTH_ProceduresRowDeleting(Me, New KOTH_ProceduresRowChangeEvent(CType(e.Row,KOTH_ProceduresRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveKOTH_ProceduresRow(ByVal row As KOTH_ProceduresRow)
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
            attribute2.FixedValue = "KOTH_ProceduresDataTable"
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
    Partial Public Class Level_Quarinor_dbDataTable
        Inherits Global.System.Data.TypedTableBase(Of Level_Quarinor_dbRow)
        
        Private columnLevel_id As Global.System.Data.DataColumn
        
        Private columnLevel As Global.System.Data.DataColumn
        
        Private columnInfo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Level_Quarinor_db"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
