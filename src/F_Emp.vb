' Maintains the employee list for the current school_id through a grid, a name box and a job
' combo. Load fills the job combo, resets the inputs and fills the grid. Clicking a row copies its
' name and job into the inputs and switches the form from insert to update mode. Save inserts a
' row and update rewrites the selected row after confirmation, then each reloads the grid and
' resets the form to insert mode.
Imports System
Imports MySql.Data.MySqlClient
Public Class F_Emp
    Private Sub empData()
        Dim dtT As New DataTable
        ' Column order here is positional for the other handlers: 0 is emp_id, 1 is empName, 2 is
        ' empJob.
        dtT = readData("SELECT emp_id,empName,empJob From employees WHERE (((school_id)=" & school_id & "));")
        Me.DataGridView1.DataSource = dtT
    End Sub

    Private Sub F_Emp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sql = "SELECT jobName From job_tsnif"
        fillComb(Cmb_empJob, "jobName", "jobName", sql)
        clearText()
        empData()
    End Sub
    Private Sub Butt_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butt_clear.Click
        clearText()
    End Sub
    Private Sub clearText()
        TxT_empName.Text = String.Empty
        ' An index of -1 leaves no job selected.
        Cmb_empJob.SelectedIndex = -1
        ' Only one of save and update is enabled at a time, and a row click reverses them.
        Btn_save.Enabled = True
        Butt_update.Enabled = False
    End Sub

    Private Sub Btn_save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_save.Click
        ' Both text inputs pass through EscapeString before being quoted into the SQL.
        InsertData("INSERT INTO employees ( empName,empJob,school_id ) values ('" + MySqlHelper.EscapeString(TxT_empName.Text) + "','" + MySqlHelper.EscapeString(Cmb_empJob.Text) + "'," & school_id & " ) ;")
        empData()
        clearText()
    End Sub

    Private Sub Butt_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butt_update.Click
        If MsgBox("هل أنت متأكد أنك تريد تحديث  بيانات الموظفين الحالي      ", my_msgQuestion_Style, my_msgCaption) = MsgBoxResult.Yes Then
            ' The emp_id of the first selected row, taken from grid column 0, picks the row to
            ' update.
            UpData("UPDATE employees Set empName='" + MySqlHelper.EscapeString(TxT_empName.Text) + "',empJob='" + MySqlHelper.EscapeString(Cmb_empJob.Text) + "'  WHERE emp_id=" & DataGridView1.Item(0, Me.DataGridView1.SelectedRows.Item(0).Index).Value & ";")
            empData()
            clearText()
        End If
    End Sub

    Private Sub DataGridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.Click
        ' With no selected row, the inputs and buttons stay as they are.
        If DataGridView1.SelectedRows.Count <> 0 Then
            TxT_empName.Text = DataGridView1.Item(1, Me.DataGridView1.SelectedRows.Item(0).Index).Value.ToString()
            Cmb_empJob.Text = DataGridView1.Item(2, Me.DataGridView1.SelectedRows.Item(0).Index).Value.ToString()
            Btn_save.Enabled = False
            Butt_update.Enabled = True
        End If

    End Sub

End Class
