''' <summary>
''' Lets the user tick which procedures need support for the items chosen in List_Kotah and
''' ListMgalEshraf, then save those ticks. On load both list boxes are filled, the first filtered by
''' school_id. Changing either selection reloads the grid from Sql_Koth_Procedures and ticks column
''' 3 from KOTH_Procedures. Saving writes each row's tick back to KOTH_Procedures by the ID in
''' column 0.
''' </summary>
Public Class F_NeedSupport
    Private Sub LaodDGV_ProceduresEshraf()
        Dim dt_Table As DataTable
        dt_Table = readData("SELECT ID,Kotah_Moashrat_id,ProcedureName FROM Sql_Koth_Procedures WHERE KOTH_Main_id=" & List_Kotah.SelectedValue & " AND MJAL_Eshraf_id=" & ListMgalEshraf.SelectedValue & ";")
        ' Clearing first stops a reload from appending to the previous selection's rows.
        DGV_ProceduresEshraf.Rows.Clear()
        For i = 0 To dt_Table.Rows.Count - 1
            DGV_ProceduresEshraf.Rows.Add()
            DGV_ProceduresEshraf.Item(0, i).Value = dt_Table.Rows(i).Item(0)
            DGV_ProceduresEshraf.Item(1, i).Value = dt_Table.Rows(i).Item(1)
            DGV_ProceduresEshraf.Item(2, i).Value = dt_Table.Rows(i).Item(2)
        Next i
        ' Only rows flagged True get a tick; the rest keep an empty cell.
        For Each row As DataGridViewRow In DGV_ProceduresEshraf.Rows
            If Serch_Count_Table("SELECT * FROM KOTH_Procedures WHERE ID=" & row.Cells(0).Value & " AND NeedSupport=True ;") = True Then
                row.Cells(3).Value = True
            End If
        Next
    End Sub

    Private Sub F_NeedSupport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call fillListBox(List_Kotah, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main.KOTH_Main_ID, KOTH_Main.KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")
        Call fillListBox(ListMgalEshraf, "MJAL_Eshraf", "MJAL_Eshraf_id", "SELECT MJAL_Eshraf_id, MJAL_Eshraf FROM MJAL_ESHRAF_db WHERE MJAL_Eshraf_id <> 0 order by MJAL_Eshraf_id;")
    End Sub

    ''' <summary>
    ''' One handler serves both lists, so changing either reloads the grid.
    ''' </summary>
    Private Sub ListMgalEshraf_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListMgalEshraf.SelectedIndexChanged, List_Kotah.SelectedIndexChanged
        Try
            LaodDGV_ProceduresEshraf()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Butt_save_Click(sender As Object, e As EventArgs) Handles Butt_save.Click
        For Each row As DataGridViewRow In DGV_ProceduresEshraf.Rows
            ' An untouched checkbox holds Nothing, which Convert.ToBoolean reads as False, so such
            ' rows are saved as not needing support.
            UpData2("UPDATE KOTH_Procedures SET NeedSupport=" & Convert.ToBoolean(row.Cells("NeedSupport").Value) & " WHERE ID=" & row.Cells(0).Value & "")
        Next
        MsgBox("تم الحفظ بنجاح ", my_msgInfo_Style, my_msgCaption)
    End Sub
End Class
