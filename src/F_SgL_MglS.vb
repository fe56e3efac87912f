Imports System.Data.OleDb
''' <summary>
''' The school's committees, kept in db\Ligan_db.mdb (conn_Ligan): list, add, update, delete. A name
''' the school already has is refused.
''' </summary>
Public Class F_SgL_MglS
    ''' <summary>
    ''' Runs any SQL on conn_Ligan, binding values to its ? marks in order; the names p0, p1 only
    ''' label them. Fill runs INSERT, UPDATE and DELETE too, and for those the returned table is
    ''' empty and unused.
    ''' </summary>
    Private Function RunLgan(sql As String, ParamArray values() As Object) As DataTable
        Dim cmd As New OleDbCommand(sql, conn_Ligan)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("p" & i, values(i))
        Next
        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter(cmd)
        da.Fill(dt)
        da.Dispose()
        Return dt
    End Function
    Private Sub lganData()
        ' Only the current school_id's committees are listed. SelectedId and DataGridView1_Click
        ' read cells 0, 1 and 2 by position, so they expect lgan_id, lgan_name and lgan_members in
        ' this order.
        DataGridView1.DataSource = RunLgan("SELECT lgan_id, lgan_name, lgan_members FROM Ligan WHERE school_id = ? ORDER BY lgan_id;", school_id)
    End Sub
    ''' <summary>
    ''' This puts the form back in add mode: the fields are empty and only Save is enabled. Update
    ''' and delete stay off until a row is picked through DataGridView1_Click.
    ''' </summary>
    Private Sub clearText()
        TxT_lgan_name.Text = String.Empty
        TxT_lgan_members.Text = String.Empty
        Btn_save.Enabled = True
        Butt_update.Enabled = False
        Butt_delet.Enabled = False
    End Sub
    Private Sub F_SgL_MglS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        clearText()
        lganData()
    End Sub
    Private Function SelectedId() As Object
        ' Returns the id of the first selected row. It throws when no row is selected, which the
        ' button states set by DataGridView1_Click and clearText guard against.
        Return DataGridView1.Item(0, DataGridView1.SelectedRows(0).Index).Value
    End Function
    Private Sub Btn_save_Click(sender As Object, e As EventArgs) Handles Btn_save.Click
        If Trim(TxT_lgan_name.Text) = String.Empty Then
            MsgBox("فضلا اكتب اسم اللجنة", my_msgInfo_Style, my_msgCaption)
        ElseIf Serch_Count_Table_lgan("SELECT lgan_id FROM Ligan WHERE school_id = ? AND lgan_name = ?;", school_id, Trim(TxT_lgan_name.Text)) Then
            MsgBox("عفوا هذه اللجنة مسجلة مسبقا", my_msgInfo_Style, my_msgCaption)
        Else
            ' The name is stored trimmed and the members text as typed, tied to the current
            ' school_id.
            RunLgan("INSERT INTO Ligan (lgan_name, lgan_members, school_id) VALUES (?, ?, ?);", Trim(TxT_lgan_name.Text), TxT_lgan_members.Text, school_id)
            MsgBox(my_msgSaveOky, my_msgInfo_Style, my_msgCaption)
            lganData()
            clearText()
        End If
    End Sub
    Private Sub Butt_update_Click(sender As Object, e As EventArgs) Handles Butt_update.Click
        If Trim(TxT_lgan_name.Text) = String.Empty Then
            MsgBox("فضلا اكتب اسم اللجنة", my_msgInfo_Style, my_msgCaption)
        ElseIf Serch_Count_Table_lgan("SELECT lgan_id FROM Ligan WHERE school_id = ? AND lgan_name = ? AND lgan_id <> ?;", school_id, Trim(TxT_lgan_name.Text), SelectedId()) Then
            MsgBox("عفوا هذه اللجنة مسجلة مسبقا", my_msgInfo_Style, my_msgCaption)
        ElseIf MsgBox("هل أنت متأكد أنك تريد تحديث بيانات اللجنة", my_msgQuestion_Style, my_msgCaption) = MsgBoxResult.Yes Then
            RunLgan("UPDATE Ligan SET lgan_name = ?, lgan_members = ? WHERE lgan_id = ?;", Trim(TxT_lgan_name.Text), TxT_lgan_members.Text, SelectedId())
            lganData()
            clearText()
        End If
    End Sub
    Private Sub Butt_delet_Click(sender As Object, e As EventArgs) Handles Butt_delet.Click
        If MsgBox("هل أنت متأكد أنك تريد حذف اللجنة", my_msgQuestion_Style, my_msgCaption) = MsgBoxResult.Yes Then
            ' Only the Ligan row with the selected id is deleted. The list is then reloaded and
            ' the form goes back to add mode.
            RunLgan("DELETE FROM Ligan WHERE lgan_id = ?;", SelectedId())
            lganData()
            clearText()
        End If
    End Sub
    Private Sub Butt_clear_Click(sender As Object, e As EventArgs) Handles Butt_clear.Click
        clearText()
    End Sub
    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        If DataGridView1.SelectedRows.Count <> 0 Then
            ' The name and members of the clicked row fill the fields. A DBNull members value
            ' becomes an empty string through ToString.
            TxT_lgan_name.Text = DataGridView1.Item(1, DataGridView1.SelectedRows(0).Index).Value.ToString()
            TxT_lgan_members.Text = DataGridView1.Item(2, DataGridView1.SelectedRows(0).Index).Value.ToString()
            ' Save is disabled so the loaded committee cannot be inserted a second time as a new
            ' one.
            Btn_save.Enabled = False
            Butt_update.Enabled = True
            Butt_delet.Enabled = True
        End If
    End Sub
End Class
