Option Strict Off
Option Explicit On

Partial Public Class Quarinor_mainDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Sql_Koth_MoashratDataTable
        Inherits Global.System.Data.TypedTableBase(Of Sql_Koth_MoashratRow)
        
        Private columnKotah_Moasher_ID As Global.System.Data.DataColumn
        
        Private columnkoth_main_id As Global.System.Data.DataColumn
        
        Private columnMJAL_Eshraf_id As Global.System.Data.DataColumn
        
        Private columnMgal_id As Global.System.Data.DataColumn
        
        Private columnMayar_name As Global.System.Data.DataColumn
        
        Private columnMiyar_id As Global.System.Data.DataColumn
        
        Private columnMjal_name As Global.System.Data.DataColumn
        
        Private columnMoashr_id As Global.System.Data.DataColumn
        
        Private columnRmz As Global.System.Data.DataColumn
        
        Private columnMoashrName As Global.System.Data.DataColumn
        
        Private columnLavel_now As Global.System.Data.DataColumn
        
        Private columnNsbah_moasher As Global.System.Data.DataColumn
        
        Private columnPriority_id As Global.System.Data.DataColumn
        
        Private columnStrengths_Weaknesses As Global.System.Data.DataColumn
        
        Private columnPriorityName As Global.System.Data.DataColumn
        
        Private columnLavel_wanted As Global.System.Data.DataColumn
        
        Private columnModah As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Sql_Koth_Moashrat"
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
        Public ReadOnly Property Kotah_Moasher_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKotah_Moasher_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property koth_main_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkoth_main_id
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Mgal_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMgal_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Mayar_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMayar_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Miyar_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiyar_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Mjal_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMjal_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Moashr_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoashr_id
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
        Public ReadOnly Property Priority_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriority_id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Strengths_WeaknessesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrengths_Weaknesses
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PriorityNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriorityName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Lavel_wantedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLavel_wanted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModah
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Sql_Koth_MoashratRow
            Get
                Return CType(Me.Rows(index),Sql_Koth_MoashratRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Sql_Koth_MoashratRowChanging As Sql_Koth_MoashratRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Sql_Koth_MoashratRowChanged As Sql_Koth_MoashratRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Sql_Koth_MoashratRowDeleting As Sql_Koth_MoashratRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event Sql_Koth_MoashratRowDeleted As Sql_Koth_MoashratRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddSql_Koth_MoashratRow(ByVal row As Sql_Koth_MoashratRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddSql_Koth_MoashratRow(ByVal koth_main_id As Integer, ByVal MJAL_Eshraf_id As Integer, ByVal Mgal_id As Integer, ByVal Mayar_name As String, ByVal Miyar_id As Integer, ByVal Mjal_name As String, ByVal Moashr_id As Integer, ByVal Rmz As String, ByVal MoashrName As String, ByVal Lavel_now As String, ByVal Nsbah_moasher As Double, ByVal Priority_id As Integer, ByVal Strengths_Weaknesses As String, ByVal PriorityName As String, ByVal Lavel_wanted As String, ByVal Modah As String) As Sql_Koth_MoashratRow
            Dim rowSql_Koth_MoashratRow As Sql_Koth_MoashratRow = CType(Me.NewRow,Sql_Koth_MoashratRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, koth_main_id, MJAL_Eshraf_id, Mgal_id, Mayar_name, Miyar_id, Mjal_name, Moashr_id, Rmz, MoashrName, Lavel_now, Nsbah_moasher, Priority_id, Strengths_Weaknesses, PriorityName, Lavel_wanted, Modah}
            rowSql_Koth_MoashratRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSql_Koth_MoashratRow)
            Return rowSql_Koth_MoashratRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Sql_Koth_MoashratDataTable = CType(MyBase.Clone,Sql_Koth_MoashratDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Sql_Koth_MoashratDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnKotah_Moasher_ID = MyBase.Columns("Kotah_Moasher_ID")
            Me.columnkoth_main_id = MyBase.Columns("koth_main_id")
            Me.columnMJAL_Eshraf_id = MyBase.Columns("MJAL_Eshraf_id")
            Me.columnMgal_id = MyBase.Columns("Mgal_id")
            Me.columnMayar_name = MyBase.Columns("Mayar_name")
            Me.columnMiyar_id = MyBase.Columns("Miyar_id")
            Me.columnMjal_name = MyBase.Columns("Mjal_name")
            Me.columnMoashr_id = MyBase.Columns("Moashr_id")
            Me.columnRmz = MyBase.Columns("Rmz")
            Me.columnMoashrName = MyBase.Columns("MoashrName")
            Me.columnLavel_now = MyBase.Columns("Lavel_now")
            Me.columnNsbah_moasher = MyBase.Columns("Nsbah_moasher")
            Me.columnPriority_id = MyBase.Columns("Priority_id")
            Me.columnStrengths_Weaknesses = MyBase.Columns("Strengths_Weaknesses")
            Me.columnPriorityName = MyBase.Columns("PriorityName")
            Me.columnLavel_wanted = MyBase.Columns("Lavel_wanted")
            Me.columnModah = MyBase.Columns("Modah")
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
            Me.columnMayar_name = New Global.System.Data.DataColumn("Mayar_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMayar_name)
            Me.columnMiyar_id = New Global.System.Data.DataColumn("Miyar_id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMiyar_id)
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
            Me.columnPriorityName = New Global.System.Data.DataColumn("PriorityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorityName)
            Me.columnLavel_wanted = New Global.System.Data.DataColumn("Lavel_wanted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLavel_wanted)
            Me.columnModah = New Global.System.Data.DataColumn("Modah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModah)
            Me.columnKotah_Moasher_ID.AutoIncrement = true
            Me.columnKotah_Moasher_ID.AutoIncrementSeed = -1
            Me.columnKotah_Moasher_ID.AutoIncrementStep = -1
            Me.columnMayar_name.MaxLength = 536870910
            Me.columnMjal_name.MaxLength = 536870910
            Me.columnRmz.MaxLength = 50
            Me.columnMoashrName.MaxLength = 536870910
            Me.columnLavel_now.MaxLength = 255
            Me.columnStrengths_Weaknesses.MaxLength = 50
            Me.columnPriorityName.MaxLength = 50
            Me.columnLavel_wanted.MaxLength = 255
            Me.columnModah.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewSql_Koth_MoashratRow() As Sql_Koth_MoashratRow
            Return CType(Me.NewRow,Sql_Koth_MoashratRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Sql_Koth_MoashratRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Sql_Koth_MoashratRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Sql_Koth_MoashratRowChangedEvent) Is Nothing) Then
                RaiseEvent Sql_Koth_MoashratRowChanged(Me, New Sql_Koth_MoashratRowChangeEvent(CType(e.Row,Sql_Koth_MoashratRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Sql_Koth_MoashratRowChangingEvent) Is Nothing) Then
                RaiseEvent Sql_Koth_MoashratRowChanging(Me, New Sql_Koth_MoashratRowChangeEvent(CType(e.Row,Sql_Koth_MoashratRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Sql_Koth_MoashratRowDeletedEvent) Is Nothing) Then
                RaiseEvent Sql_Koth_MoashratRowDeleted(Me, New Sql_Koth_MoashratRowChangeEvent(CType(e.Row,Sql_Koth_MoashratRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Sql_Koth_MoashratRowDeletingEvent) Is Nothing) Then
                RaiseEvent Sql_Koth_MoashratRowDeleting(Me, New Sql_Koth_MoashratRowChangeEvent(CType(e.Row,Sql_Koth_MoashratRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveSql_Koth_MoashratRow(ByVal row As Sql_Koth_MoashratRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
