Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class School_Build_detailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of School_Build_detailsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent School_Build_detailsRowChanged(Me, New School_Build_detailsRowChangeEvent(CType(e.Row,School_Build_detailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent School_Build_detailsRowChanging(Me, New School_Build_detailsRowChangeEvent(CType(e.Row,School_Build_detailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent School_Build_detailsRowDeleted(Me, New School_Build_detailsRowChangeEvent(CType(e.Row,School_Build_detailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent School_Build_detailsRowDeleting(Me, New School_Build_detailsRowChangeEvent(CType(e.Row,School_Build_detailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSchool_Build_detailsRow(ByVal row As School_Build_detailsRow)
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
            attribute2.FixedValue = "School_Build_detailsDataTable"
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
    Partial Public Class School_StatisticDataTable
        Inherits Global.System.Data.TypedTableBase(Of School_StatisticRow)
        
        Private columnschool_statistic_id As Global.System.Data.DataColumn
        
        Private columnschool_id As Global.System.Data.DataColumn
        
        Private columnadd_Fosol As Global.System.Data.DataColumn
        
        Private columnadd_student As Global.System.Data.DataColumn
        
        Private columnadd_empTalem As Global.System.Data.DataColumn
        
        Private columnadd_empOkla As Global.System.Data.DataColumn
        
        Private columnadd_empMoktbr As Global.System.Data.DataColumn
        
        Private columnadd_teachers_Mrkas As Global.System.Data.DataColumn
        
        Private columnadd_empMrshid As Global.System.Data.DataColumn
        
        Private columnadd_empEdari As Global.System.Data.DataColumn
        
        Private columnadd_teachers As Global.System.Data.DataColumn
        
        Private columnadd_teachers_ndb_or_tklif As Global.System.Data.DataColumn
        
        Private columnadd_teachers_dblom As Global.System.Data.DataColumn
        
        Private columnAverage_teachers_dblom As Global.System.Data.DataColumn
        
        Private columnadd_teachers_bklaruws As Global.System.Data.DataColumn
        
        Private columnAverage_teachers_bklaruws As Global.System.Data.DataColumn
        
        Private columnadd_teachers_magstr As Global.System.Data.DataColumn
        
        Private columnAverage_teachers_magstr As Global.System.Data.DataColumn
        
        Private columnadd_teachers_doctor As Global.System.Data.DataColumn
        
        Private columnAverage_teachers_doctor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "School_Statistic"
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
        Public ReadOnly Property school_statistic_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnschool_statistic_id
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_FosolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_Fosol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_studentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_student
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_empTalemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_empTalem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_empOklaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_empOkla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_empMoktbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_empMoktbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_teachers_MrkasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_teachers_Mrkas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_empMrshidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_empMrshid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_empEdariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_empEdari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_teachersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_teachers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_teachers_ndb_or_tklifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_teachers_ndb_or_tklif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_teachers_dblomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_teachers_dblom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Average_teachers_dblomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverage_teachers_dblom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_teachers_bklaruwsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_teachers_bklaruws
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Average_teachers_bklaruwsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverage_teachers_bklaruws
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_teachers_magstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_teachers_magstr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Average_teachers_magstrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverage_teachers_magstr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property add_teachers_doctorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadd_teachers_doctor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Average_teachers_doctorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAverage_teachers_doctor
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As School_StatisticRow
            Get
                Return CType(Me.Rows(index),School_StatisticRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event School_StatisticRowChanging As School_StatisticRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event School_StatisticRowChanged As School_StatisticRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event School_StatisticRowDeleting As School_StatisticRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event School_StatisticRowDeleted As School_StatisticRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSchool_StatisticRow(ByVal row As School_StatisticRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSchool_StatisticRow( _
                    ByVal school_id As Integer,  _
                    ByVal add_Fosol As Integer,  _
                    ByVal add_student As Integer,  _
                    ByVal add_empTalem As Integer,  _
                    ByVal add_empOkla As Integer,  _
                    ByVal add_empMoktbr As Integer,  _
                    ByVal add_teachers_Mrkas As Integer,  _
                    ByVal add_empMrshid As Integer,  _
                    ByVal add_empEdari As Integer,  _
                    ByVal add_teachers As Integer,  _
                    ByVal add_teachers_ndb_or_tklif As Integer,  _
                    ByVal add_teachers_dblom As Integer,  _
                    ByVal Average_teachers_dblom As Integer,  _
                    ByVal add_teachers_bklaruws As Integer,  _
                    ByVal Average_teachers_bklaruws As Integer,  _
                    ByVal add_teachers_magstr As Integer,  _
                    ByVal Average_teachers_magstr As Integer,  _
                    ByVal add_teachers_doctor As Integer,  _
                    ByVal Average_teachers_doctor As Integer) As School_StatisticRow
            Dim rowSchool_StatisticRow As School_StatisticRow = CType(Me.NewRow,School_StatisticRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, school_id, add_Fosol, add_student, add_empTalem, add_empOkla, add_empMoktbr, add_teachers_Mrkas, add_empMrshid, add_empEdari, add_teachers, add_teachers_ndb_or_tklif, add_teachers_dblom, Average_teachers_dblom, add_teachers_bklaruws, Average_teachers_bklaruws, add_teachers_magstr, Average_teachers_magstr, add_teachers_doctor, Average_teachers_doctor}
            rowSchool_StatisticRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSchool_StatisticRow)
            Return rowSchool_StatisticRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByschool_statistic_id(ByVal school_statistic_id As Integer) As School_StatisticRow
            Return CType(Me.Rows.Find(New Object() {school_statistic_id}),School_StatisticRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As School_StatisticDataTable = CType(MyBase.Clone,School_StatisticDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New School_StatisticDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnschool_statistic_id = MyBase.Columns("school_statistic_id")
            Me.columnschool_id = MyBase.Columns("school_id")
            Me.columnadd_Fosol = MyBase.Columns("add_Fosol")
            Me.columnadd_student = MyBase.Columns("add_student")
            Me.columnadd_empTalem = MyBase.Columns("add_empTalem")
            Me.columnadd_empOkla = MyBase.Columns("add_empOkla")
            Me.columnadd_empMoktbr = MyBase.Columns("add_empMoktbr")
            Me.columnadd_teachers_Mrkas = MyBase.Columns("add_teachers_Mrkas")
            Me.columnadd_empMrshid = MyBase.Columns("add_empMrshid")
            Me.columnadd_empEdari = MyBase.Columns("add_empEdari")
            Me.columnadd_teachers = MyBase.Columns("add_teachers")
            Me.columnadd_teachers_ndb_or_tklif = MyBase.Columns("add_teachers_ndb_or_tklif")
            Me.columnadd_teachers_dblom = MyBase.Columns("add_teachers_dblom")
            Me.columnAverage_teachers_dblom = MyBase.Columns("Average_teachers_dblom")
            Me.columnadd_teachers_bklaruws = MyBase.Columns("add_teachers_bklaruws")
            Me.columnAverage_teachers_bklaruws = MyBase.Columns("Average_teachers_bklaruws")
            Me.columnadd_teachers_magstr = MyBase.Columns("add_teachers_magstr")
            Me.columnAverage_teachers_magstr = MyBase.Columns("Average_teachers_magstr")
            Me.columnadd_teachers_doctor = MyBase.Columns("add_teachers_doctor")
            Me.columnAverage_teachers_doctor = MyBase.Columns("Average_teachers_doctor")
        End Sub
        
    End Class
    
End Class
