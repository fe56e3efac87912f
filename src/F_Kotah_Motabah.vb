''' <summary>
''' A form that loads rows from Sql_Koth_Procedures into DataGridView1 and saves edits back. The
''' rows shown depend on the current selections in List_Kotah, ListMgal and ListBox_miyar. Changing
''' ListMgal refills ListBox_miyar and reloads the grid, and changing ListBox_miyar narrows it
''' further. Saving writes grid columns 3 to 5 back to Koth_Procedures, matched on the ID held in
''' column 0. Printing passes the List_Kotah selection to a report.
''' </summary>
Public Class F_Kotah_Motabah

    ''' <summary>
    ''' Copies the six selected columns by position, so grid columns 0 to 5 must keep the SELECT
    ''' order that Butt_save_Click relies on. TxT_addProcedures shows the row count, which is 0 when
    ''' nothing matches.
    ''' </summary>
    Private Sub LaodProce()

        Dim DtProcedures As New DataTable
        DtProcedures = readData("SELECT ID,Mayar_name,ProcedureName,Do_program ,DrgaT_engaz ,HadF_status FROM Sql_Koth_Procedures WHERE Mgal_id=" & ListMgal.SelectedValue & " AND KOTH_Main_id= " & List_Kotah.SelectedValue & " ")

        TxT_addProcedures.Text = DtProcedures.Rows.Count

        DataGridView1.Rows.Clear()
        For I = 0 To DtProcedures.Rows.Count - 1
            DataGridView1.Rows.Add()
            DataGridView1.Item(0, I).Value = DtProcedures.Rows(I).Item(0)
            DataGridView1.Item(1, I).Value = DtProcedures.Rows(I).Item(1)
            DataGridView1.Item(2, I).Value = DtProcedures.Rows(I).Item(2)
            DataGridView1.Item(3, I).Value = DtProcedures.Rows(I).Item(3)
            DataGridView1.Item(4, I).Value = DtProcedures.Rows(I).Item(4)
            DataGridView1.Item(5, I).Value = DtProcedures.Rows(I).Item(5)
        Next

    End Sub
    ''' <summary>
    ''' Uses the same query and grid fill as LaodProce, with an extra filter on the ListBox_miyar
    ''' selection.
    ''' </summary>
    Private Sub LaodProceMyir()

        Dim DtProcedures As New DataTable
        DtProcedures = readData("SELECT ID,Mayar_name,ProcedureName,Do_program ,DrgaT_engaz ,HadF_status FROM Sql_Koth_Procedures WHERE Mgal_id=" & ListMgal.SelectedValue & " AND KOTH_Main_id= " & List_Kotah.SelectedValue & " AND Miyar_id=" & ListBox_miyar.SelectedValue & " ;")

        TxT_addProcedures.Text = DtProcedures.Rows.Count

        DataGridView1.Rows.Clear()
        For I = 0 To DtProcedures.Rows.Count - 1
            DataGridView1.Rows.Add()
            DataGridView1.Item(0, I).Value = DtProcedures.Rows(I).Item(0)
            DataGridView1.Item(1, I).Value = DtProcedures.Rows(I).Item(1)
            DataGridView1.Item(2, I).Value = DtProcedures.Rows(I).Item(2)
            DataGridView1.Item(3, I).Value = DtProcedures.Rows(I).Item(3)
            DataGridView1.Item(4, I).Value = DtProcedures.Rows(I).Item(4)
            DataGridView1.Item(5, I).Value = DtProcedures.Rows(I).Item(5)
        Next

    End Sub
    Private Sub F_Kotah_Motabah_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        fillListBox(List_Kotah, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main.KOTH_Main_ID, KOTH_Main.KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")
        fillListBox(ListMgal, "Mjal_name", "Mjal_id", "SELECT MJAL_db.Mjal_id, MJAL_db.Mjal_name FROM MJAL_db;")
        ' The ListBox_miyar list at load is filtered by whatever ListMgal holds once its own fill
        ' has finished.
        fillListBox(ListBox_miyar, "Mayar_name", "Mayar_id", ("SELECT MAYAR_db.Mayar_id, MAYAR_db.Mayar_name, MAYAR_db.Mgal_id FROM MAYAR_db WHERE (((MAYAR_db.Mgal_id)=" & ListMgal.SelectedValue & "));"))


    End Sub
    Private Sub ListMgal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListMgal.SelectedIndexChanged

        ' Any exception here is discarded, so the grid may be left unchanged or only partly
        ' filled.
        Try
            fillListBox(ListBox_miyar, "Mayar_name", "Mayar_id", ("SELECT MAYAR_db.Mayar_id, MAYAR_db.Mayar_name, MAYAR_db.Mgal_id FROM MAYAR_db WHERE (((MAYAR_db.Mgal_id)=" & ListMgal.SelectedValue & "));"))

            LaodProce()

        Catch ex As Exception

        End Try

    End Sub
    Private Sub Butt_save_Click(sender As Object, e As EventArgs) Handles Butt_save.Click

        If DataGridView1.Rows.Count <> 0 Then

            ' Issues one UPDATE per row. Column 3 is inserted unquoted, so it must hold a number,
            ' while columns 4 and 5 are quoted with their single quotes doubled.
            For I = 0 To DataGridView1.Rows.Count - 1
                UpData2("UPDATE Koth_Procedures SET Do_program =" & DataGridView1.Item(3, I).Value & " ,DrgaT_engaz ='" & Convert.ToString(DataGridView1.Item(4, I).Value).Replace("'", "''") & "' ,HadF_status ='" & Convert.ToString(DataGridView1.Item(5, I).Value).Replace("'", "''") & "' WHERE ID =" & DataGridView1.Item(0, I).Value & "; ")
            Next

            MsgBox("تم الحفظ  بنجاح ", my_msgInfo_Style, my_msgCaption)

        End If

    End Sub
    Private Sub ListBox_miyar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_miyar.SelectedIndexChanged
        Try
            LaodProceMyir()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btn_print_Click(sender As Object, e As EventArgs) Handles btn_print.Click

        ' The report covers every Mgal_id for the List_Kotah selection, whatever filters the grid
        ' currently shows.
        MyPrintReport("SELECT * From Sql_Koth_Report WHERE KOTH_Main_ID=" & List_Kotah.SelectedValue & "  ORDER BY Mgal_id;", "Rep_cardKotah_Mtabah.rdlc")

    End Sub
End Class
