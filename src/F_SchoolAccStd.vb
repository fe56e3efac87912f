Imports System.Data.OleDb
''' <summary>
''' The accreditation standards: domain, then standard, then its indicators edited in the grid and
''' saved.
''' </summary>
Public Class F_SchoolAccStd
    Private Sub F_SchoolAccStd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With generation off, only the columns laid out on the grid show. Btn_save reads cells by
        ' the names Rmz, name_m_a_m, school_kas and Moashr_id, so the grid must have columns with
        ' those names.
        DataGridView1.AutoGenerateColumns = False
        fillListBox(ListBox_Mgal, "Mjal_name", "Mjal_id", "SELECT Mjal_id, Mjal_name FROM MJAL_db ORDER BY Mjal_id;")
        ' This is called directly so that the first domain's standards, and through them its
        ' indicators, show at load without any user choice.
        ListBox_Mgal_SelectedIndexChanged(Nothing, Nothing)
    End Sub
    Private Sub ListBox_Mgal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Mgal.SelectedIndexChanged
        ' While a list is being bound, SelectedValue can be the whole DataRowView rather than the
        ' id. Leaving then avoids running a query with a row object as the id.
        If TypeOf ListBox_Mgal.SelectedValue Is DataRowView Then Exit Sub
        ' The domain id goes into the SQL text through Val. For example, id 3 gives "WHERE Mgal_id
        ' = 3".
        fillListBox(ListBox_miyar, "Mayar_name", "Mayar_id", "SELECT Mayar_id, Mayar_name FROM MAYAR_db WHERE Mgal_id = " & Val(ListBox_Mgal.SelectedValue) & " ORDER BY Mayar_id;")
        ListBox_miyar_SelectedIndexChanged(Nothing, Nothing)
    End Sub
    Private Sub ListBox_miyar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_miyar.SelectedIndexChanged
        If TypeOf ListBox_miyar.SelectedValue Is DataRowView Then Exit Sub
        Dim da As New OleDbDataAdapter("SELECT Moashr_id, Rmz, name_m_a_m, school_kas FROM tb_Moashrat_db WHERE Miyar_id = ? ORDER BY Moashr_id;", conn_main)
        ' OleDb binds ? marks by position, so the parameter's name need not match the column. The
        ' one value fills the one ?.
        da.SelectCommand.Parameters.AddWithValue("Miyar_id", Val(ListBox_miyar.SelectedValue))
        Dim dt As New DataTable
        da.Fill(dt)
        da.Dispose()
        DataGridView1.DataSource = dt
    End Sub
    Private Sub Btn_save_Click(sender As Object, e As EventArgs) Handles Btn_save.Click
        ' This commits the cell still being edited, so its value is in the row before the loop
        ' reads it.
        DataGridView1.EndEdit()
        Try
            For Each r As DataGridViewRow In DataGridView1.Rows
                ' One UPDATE is sent per grid row, keyed on Moashr_id, whether or not the row
                ' changed. If(…, False) turns a school_kas value of Nothing into False before
                ' CBool.
                RunCommand("UPDATE tb_Moashrat_db SET Rmz = ?, name_m_a_m = ?, school_kas = ? WHERE Moashr_id = ?;",
                           r.Cells("Rmz").Value, r.Cells("name_m_a_m").Value, CBool(If(r.Cells("school_kas").Value, False)), r.Cells("Moashr_id").Value)
            Next
            MsgBox(my_msgSaveOky, my_msgInfo_Style, my_msgCaption)
        Catch ex As Exception
            ' An error ends the loop. Rows already sent stay saved and later rows are not sent.
            ' The shared connection is closed before the message is shown.
            conn_main.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
