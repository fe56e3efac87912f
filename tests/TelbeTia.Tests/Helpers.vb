Imports System.Reflection
Imports Mono.Data.Sqlite
Imports TelbeTia.My

''' <summary>
''' Base of every test: a fresh copy of the databases in a temporary folder that becomes the
''' current folder (the program's db\... paths are relative), and the modal boxes that the code
''' under test opens answered from a Windows Forms timer, their texts kept.
''' </summary>
Public MustInherit Class TestBase
    Implements IDisposable

    Protected ReadOnly Folder As String
    ''' <summary>Texts of the message boxes shown, in order.</summary>
    Protected ReadOnly Messages As New List(Of String)
    ''' <summary>Answers for the next message boxes; OK/Yes when empty.</summary>
    Protected ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>Titles of the other modal forms that were shown, then closed.</summary>
    Protected ReadOnly Dialogs As New List(Of String)
    ''' <summary>What to do with a modal form that isn't a message box; closing it by default.</summary>
    Protected OnDialog As Action(Of Form) = Sub(f) f.Close()
    Private WithEvents Ticker As New Timer() With {.Interval = 50}
    Private WithEvents DialogTicker As New Timer() With {.Interval = 50}
    Private ReadOnly Before As New HashSet(Of Form)

    Protected Sub New()
        Folder = Path.Combine(Path.GetTempPath(), "telbetia-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(Folder, "db"))
        For Each f In Directory.GetFiles(Path.Combine(Path.GetDirectoryName(GetType(TestBase).Assembly.Location), "db"), "*.sql")
            File.Copy(f, Path.Combine(Folder, "db", Path.GetFileName(f)))
        Next
        Environment.CurrentDirectory = Folder
        For Each conn In {TelbeTia.Module_con.conn_main, TelbeTia.Module_con.conn_Ligan}
            conn.Close()
            conn.Open()
            conn.Close()
        Next
        TelbeTia.MyVariables.school_id = 1
        For Each f As Form In Application.OpenForms
            Before.Add(f)
        Next
        Ticker.Start()
        DialogTicker.Start()
    End Sub

    ''' <summary>Message boxes; a timer of their own, so that a box that a dialog's answer opens is answered too.</summary>
    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Modals().Where(Function(m) m.GetType().Name = "MessageBoxForm")
            Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
            f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.Yes)
        Next
    End Sub

    Private Sub DialogTicker_Tick(sender As Object, e As EventArgs) Handles DialogTicker.Tick
        For Each f As Form In Modals().Where(Function(m) m.GetType().Name <> "MessageBoxForm" AndAlso m.Visible)
            Dialogs.Add(f.Name)
            OnDialog(f)
        Next
    End Sub

    Private Function Modals() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso Not Before.Contains(f)).ToList()
    End Function

    ''' <summary>Rows of a query on the live main database.</summary>
    Protected Function Query(sql As String, Optional database As String = "Quarinor_Main.mdb") As DataTable
        Using conn As New SqliteConnection("Data Source=" & Path.Combine(Folder, "db", database))
            conn.Open()
            Dim dt As New DataTable
            Using da As New SqliteDataAdapter(sql, conn)
                da.Fill(dt)
            End Using
            Return dt
        End Using
    End Function

    Protected Function Scalar(sql As String, Optional database As String = "Quarinor_Main.mdb") As Object
        Return Query(sql, database).Rows(0)(0)
    End Function

    ''' <summary>Opens a screen as Form_Main's menu does: a child of the main window, then shown.</summary>
    Protected Function Open(Of T As Form)(screen As T) As T
        If Not Forms.Form_Main.Visible Then Forms.Form_Main.Show()
        screen.MdiParent = Forms.Form_Main
        screen.Show()
        Pump()
        Return screen
    End Function

    ''' <summary>Raises a control's event the way a user's mouse does (OnClick, OnMouseClick...).</summary>
    Protected Shared Sub Raise(control As Control, method As String, Optional args As EventArgs = Nothing)
        If args Is Nothing Then args = If(method.Contains("Mouse"), New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0), EventArgs.Empty)
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {args.GetType()}, Nothing).Invoke(control, New Object() {args})
    End Sub

    ''' <summary>Selects row i of a grid, as a click on it does.</summary>
    Protected Shared Sub SelectRow(grid As DataGridView, i As Integer)
        grid.ClearSelection()
        grid.CurrentCell = grid.Rows(i).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
        grid.Rows(i).Selected = True
    End Sub

    ''' <summary>Lets the forms handle what is pending (layout, binding).</summary>
    Protected Shared Sub Pump()
        Application.DoEvents()
    End Sub

    Friend Shared ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Ticker.Stop()
        DialogTicker.Stop()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not Before.Contains(f) Then f.Close()
        Next
        TelbeTia.Module_con.conn_main.Close()
        TelbeTia.Module_con.conn_Ligan.Close()
        Environment.CurrentDirectory = Path.GetTempPath()
        Try
            Directory.Delete(Folder, True)
        Catch
        End Try
    End Sub
End Class
