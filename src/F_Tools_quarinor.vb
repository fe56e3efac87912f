Imports System.Data.OleDb
''' <summary>
''' The items of a self-evaluation tool (Tools_quarinor_fkrat): their status, evidence and source
''' are edited in the grid and saved.
''' </summary>
Public Class F_Tools_quarinor
    Private Sub F_Tools_quarinor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid shows only its designed columns. Btn_save reads cells by the names
        ' fkarh_status, shwahd, Source and fkarh_id, so these must exist.
        DataGridView1.AutoGenerateColumns = False
        fillComb(Cmb_Tools, "Toll_name", "Tool_id", "SELECT Tool_id, Toll_name FROM Tools_quarinor ORDER BY Tool_id;")
        fkratData()
    End Sub
    Private Sub fkratData()
        Dim da As New OleDbDataAdapter("SELECT fkarh_id, fkarh, fkarh_status, shwahd, Source FROM Tools_quarinor_fkrat WHERE Tool_id = ? ORDER BY fkarh_id;", conn_main)
        ' With no tool selected, SelectedValue is Nothing, and If binds 0 in its place.
        da.SelectCommand.Parameters.AddWithValue("Tool_id", If(Cmb_Tools.SelectedValue, 0))
        Dim dt As New DataTable
        da.Fill(dt)
        da.Dispose()
        DataGridView1.DataSource = dt
    End Sub
    ''' <summary>
    ''' SelectionChangeCommitted is raised only by a user's choice, not when fillComb binds the
    ''' list, so the Load handler calls fkratData itself.
    ''' </summary>
    Private Sub Cmb_Tools_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles Cmb_Tools.SelectionChangeCommitted
        fkratData()
    End Sub
    Private Sub Btn_save_Click(sender As Object, e As EventArgs) Handles Btn_save.Click
        DataGridView1.EndEdit()
        Try
            For Each r As DataGridViewRow In DataGridView1.Rows
                ' Each row is written back by fkarh_id. Only status, evidence and source are
                ' updated; the item text fkarh is never written.
                RunCommand("UPDATE Tools_quarinor_fkrat SET fkarh_status = ?, shwahd = ?, Source = ? WHERE fkarh_id = ?;",
                           r.Cells("fkarh_status").Value, r.Cells("shwahd").Value, r.Cells("Source").Value, r.Cells("fkarh_id").Value)
            Next
            MsgBox(my_msgSaveOky, my_msgInfo_Style, my_msgCaption)
        Catch ex As Exception
            ' An error ends the loop, leaving earlier rows saved. The shared connection is closed
            ' before the message is shown.
            conn_main.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
