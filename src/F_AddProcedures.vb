''' <summary>
''' A form for linking procedures to indicator rows of a chosen KOTH_Main entry. The form load fills
''' the main list, two filter lists and the Modah combo. Clicking a main entry fills DGV_kothMoasher
''' from Sql_Koth_Moashrat, and the two filter lists refill it with a narrower query. Clicking an
''' indicator row loads its Procedures_db rows into DGV_Procedures and ticks those already in
''' KOTH_Procedures. Saving rewrites KOTH_Procedures for that main entry and indicator row from the
''' ticked rows. The methods share ListBox_Koth_main.SelectedValue and the selected DGV_kothMoasher
''' row, and they read grid columns by position.
''' </summary>
Public Class F_AddProcedures



    ''' <summary>
    ''' Fills DGV_Procedures for the selected indicator row, filtering Procedures_db by the
    ''' Moashr_id in column 2 of that row, highest procedure_NoA first; with no row selected it does
    ''' nothing and leaves both grids as they are.
    ''' </summary>
    Private Sub lodProcedure()
        If DGV_kothMoasher.SelectedRows.Count = 0 Then
            Exit Sub
        End If
        Dim iSelectMoashr As Integer = DGV_kothMoasher.SelectedRows(0).Index

        Dim sqlProcedures As String = "SELECT procedure_id,procedureName,procedure_NoA,ehtyg,Eslob,Msool,Modh FROM Procedures_db " &
            "WHERE Moashr_id=" & DGV_kothMoasher.Item(2, iSelectMoashr).Value &
            "  ORDER BY procedure_NoA DESC ;"
        Dim dt_Procedures As New DataTable

        dt_Procedures = readData(sqlProcedures)
        DGV_Procedures.Rows.Clear()
        ' Shows how many procedures were loaded, 0 included.
        TxT_addProcedures.Text = dt_Procedures.Rows.Count

        ' One grid row is added per data row, so grid index i matches data row i, and cells 0 to 6
        ' follow the SELECT column order that Save later reads back.
        For i = 0 To dt_Procedures.Rows.Count - 1
            DGV_Procedures.Rows.Add()
            DGV_Procedures.Item(0, i).Value = dt_Procedures.Rows(i)(0)
            DGV_Procedures.Item(1, i).Value = dt_Procedures.Rows(i)(1)
            DGV_Procedures.Item(2, i).Value = dt_Procedures.Rows(i)(2)
            DGV_Procedures.Item(3, i).Value = dt_Procedures.Rows(i)(3)
            DGV_Procedures.Item(4, i).Value = dt_Procedures.Rows(i)(4)
            DGV_Procedures.Item(5, i).Value = dt_Procedures.Rows(i)(5)
            DGV_Procedures.Item(6, i).Value = dt_Procedures.Rows(i)(6)
        Next
        ' A procedure is already linked when KOTH_Procedures holds its id together with the row's
        ' koth_main_id (column 1) and Kotah_Moasher_ID (column 0); such rows get cell 7 ticked,
        ' and the other rows keep the new-row default.
        For Each kRowPro As DataGridViewRow In DGV_Procedures.Rows
            If Serch_Count_Table("SELECT * FROM KOTH_Procedures WHERE Procedure_id=" & kRowPro.Cells(0).Value & " AND KOTH_Main_id=" & DGV_kothMoasher.Item(1, DGV_kothMoasher.SelectedRows(0).Index).Value & " AND Kotah_Moashrat_id=" & DGV_kothMoasher.Item(0, DGV_kothMoasher.SelectedRows(0).Index).Value & ";") Then
                kRowPro.Cells(7).Value = True

            End If
        Next
    End Sub

    ''' <summary>
    ''' Loads every indicator row of the selected main entry, ordered by Rmz; grid columns 0 to 4
    ''' hold Kotah_Moasher_ID, koth_main_id, Moashr_id, Rmz and MoashrName, the positions
    ''' lodProcedure and Save depend on.
    ''' </summary>
    Private Sub LaodMoasherKoth()

        Dim sqlMoasherKoth As String = "SELECT Kotah_Moasher_ID ,koth_main_id ,Moashr_id ,Rmz ,MoashrName FROM Sql_Koth_Moashrat WHERE koth_main_id=" & ListBox_Koth_main.SelectedValue & " ORDER BY Rmz ;"
        Dim db_MoasherKoth As New DataTable
        db_MoasherKoth = readData(sqlMoasherKoth)
        ' The grid is cleared first, so with no indicators it stays empty and the count shows 0.
        DGV_kothMoasher.Rows.Clear()
        ' On no rows it shows an information message, sets the count to 0 and returns before the
        ' fill loop.
        If db_MoasherKoth.Rows.Count = 0 Then
            MessageBox.Show("  لايوجد مؤشرات مضافة لهذه الخطة" & Environment.NewLine & " فضلا اضف المؤشرات من شاشة إختيار المؤشرات للخطة ", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            TxT_addMoashrat.Text = db_MoasherKoth.Rows.Count
            Exit Sub
        End If
        For i = 0 To db_MoasherKoth.Rows.Count - 1
            DGV_kothMoasher.Rows.Add()
            DGV_kothMoasher.Item(0, i).Value = db_MoasherKoth.Rows(i)(0)
            DGV_kothMoasher.Item(1, i).Value = db_MoasherKoth.Rows(i)(1)
            DGV_kothMoasher.Item(2, i).Value = db_MoasherKoth.Rows(i)(2)
            DGV_kothMoasher.Item(3, i).Value = db_MoasherKoth.Rows(i)(3)
            DGV_kothMoasher.Item(4, i).Value = db_MoasherKoth.Rows(i)(4)
        Next
        TxT_addMoashrat.Text = db_MoasherKoth.Rows.Count
    End Sub
    ''' <summary>
    ''' Same load and column layout as LaodMoasherKoth, narrowed by the Mgal_id chosen in ListMgal;
    ''' with no matches it clears the grid and shows the same message.
    ''' </summary>
    Private Sub LaodMoasherKothMjal()
        Dim sqlMoasherKoth As String = "SELECT Kotah_Moasher_ID ,koth_main_id ,Moashr_id ,Rmz ,MoashrName FROM Sql_Koth_Moashrat WHERE koth_main_id=" & ListBox_Koth_main.SelectedValue & " AND Mgal_id=" & ListMgal.SelectedValue & " ORDER BY Rmz ;"
        Dim db_MoasherKoth As New DataTable
        db_MoasherKoth = readData(sqlMoasherKoth)
        DGV_kothMoasher.Rows.Clear()
        If db_MoasherKoth.Rows.Count = 0 Then
            MessageBox.Show("  لايوجد مؤشرات مضافة لهذه الخطة" & Environment.NewLine & " فضلا اضف المؤشرات من شاشة إختيار المؤشرات للخطة ", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            TxT_addMoashrat.Text = db_MoasherKoth.Rows.Count
            Exit Sub
        End If
        For i = 0 To db_MoasherKoth.Rows.Count - 1
            DGV_kothMoasher.Rows.Add()
            DGV_kothMoasher.Item(0, i).Value = db_MoasherKoth.Rows(i)(0)
            DGV_kothMoasher.Item(1, i).Value = db_MoasherKoth.Rows(i)(1)
            DGV_kothMoasher.Item(2, i).Value = db_MoasherKoth.Rows(i)(2)
            DGV_kothMoasher.Item(3, i).Value = db_MoasherKoth.Rows(i)(3)
            DGV_kothMoasher.Item(4, i).Value = db_MoasherKoth.Rows(i)(4)
        Next
        TxT_addMoashrat.Text = db_MoasherKoth.Rows.Count
    End Sub
    ''' <summary>
    ''' Same load again, narrowed by the MJAL_Eshraf_id chosen in ListMgalEshraf instead of Mgal_id.
    ''' </summary>
    Private Sub LaodMoasherKothMjalEshraf()
        Dim sqlMoasherKoth As String = "SELECT Kotah_Moasher_ID ,koth_main_id ,Moashr_id ,Rmz ,MoashrName FROM Sql_Koth_Moashrat WHERE koth_main_id=" & ListBox_Koth_main.SelectedValue & " AND MJAL_Eshraf_id=" & ListMgalEshraf.SelectedValue & " ORDER BY Rmz ;"
        Dim db_MoasherKoth As New DataTable
        db_MoasherKoth = readData(sqlMoasherKoth)
        DGV_kothMoasher.Rows.Clear()
        If db_MoasherKoth.Rows.Count = 0 Then
            MessageBox.Show("  لايوجد مؤشرات مضافة لهذه الخطة" & Environment.NewLine & " فضلا اضف المؤشرات من شاشة إختيار المؤشرات للخطة ", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            TxT_addMoashrat.Text = db_MoasherKoth.Rows.Count
            Exit Sub
        End If
        For i = 0 To db_MoasherKoth.Rows.Count - 1
            DGV_kothMoasher.Rows.Add()
            DGV_kothMoasher.Item(0, i).Value = db_MoasherKoth.Rows(i)(0)
            DGV_kothMoasher.Item(1, i).Value = db_MoasherKoth.Rows(i)(1)
            DGV_kothMoasher.Item(2, i).Value = db_MoasherKoth.Rows(i)(2)
            DGV_kothMoasher.Item(3, i).Value = db_MoasherKoth.Rows(i)(3)
            DGV_kothMoasher.Item(4, i).Value = db_MoasherKoth.Rows(i)(4)
        Next
        TxT_addMoashrat.Text = db_MoasherKoth.Rows.Count
    End Sub

    ''' <summary>
    ''' Main entries are limited to the current school_id, and the supervision list leaves out id 0;
    ''' each list's value member is the id that the loaders put in their WHERE clauses.
    ''' </summary>
    Private Sub F_AddProcedures_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        fillListBox(ListBox_Koth_main, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main.KOTH_Main_ID, KOTH_Main.KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")
        fillListBox(ListMgal, "Mjal_name", "Mjal_id", "SELECT MJAL_db.Mjal_id, MJAL_db.Mjal_name FROM MJAL_db;")
        fillListBox(ListMgalEshraf, "MJAL_Eshraf", "MJAL_Eshraf_id", "SELECT MJAL_Eshraf_id, MJAL_Eshraf FROM MJAL_ESHRAF_db WHERE MJAL_Eshraf_id <> 0 order by MJAL_Eshraf_id;")
        fillComb(Cmb_Modah, "Modah", "Modah",
                               "SELECT Modah FROM tb_Modah")
    End Sub

    ''' <summary>
    ''' A mouse click on the main list reloads the unfiltered indicator grid for the clicked entry.
    ''' </summary>
    Private Sub ListBox_Koth_main_MouseClick(sender As Object, e As MouseEventArgs) Handles ListBox_Koth_main.MouseClick
        LaodMoasherKoth()
    End Sub

    ''' <summary>
    ''' Any click in the indicator grid reloads procedures for whichever row is selected at that
    ''' moment.
    ''' </summary>
    Private Sub DGV_kothMoasher_MouseClick(sender As Object, e As MouseEventArgs) Handles DGV_kothMoasher.MouseClick
        lodProcedure()
    End Sub

    ''' <summary>
    ''' Every KOTH_Procedures row for this main entry and indicator row is deleted first, then only
    ''' ticked rows are inserted, so unticking a procedure removes its link. For example, 3 linked
    ''' and 2 ticked leaves 2 rows after saving.
    ''' </summary>
    Private Sub Butt_save_Click(sender As Object, e As EventArgs) Handles Butt_save.Click
        If DGV_kothMoasher.SelectedRows.Count = 0 Then Exit Sub
        DeletData("DELETE * FROM  KOTH_Procedures WHERE KOTH_Main_id=" & ListBox_Koth_main.SelectedValue & " AND Kotah_Moashrat_id=" & DGV_kothMoasher.Item(0, DGV_kothMoasher.SelectedRows(0).Index).Value & " ")
        For Each kRow As DataGridViewRow In DGV_Procedures.Rows

            ' Convert.ToBoolean turns an empty (Nothing) cell into False, so rows never ticked are
            ' skipped.
            If Convert.ToBoolean(kRow.Cells("chkProgram").Value) Then


                ' Because of the delete above, this check only prevents a second insert of a
                ' procedure id that appears twice in the grid during the same save.
                If Not Serch_Count_Table("SELECT * FROM KOTH_Procedures WHERE Procedure_id=" & kRow.Cells(0).Value & " AND KOTH_Main_id=" & ListBox_Koth_main.SelectedValue & " AND Kotah_Moashrat_id=" & DGV_kothMoasher.Item(0, DGV_kothMoasher.SelectedRows(0).Index).Value & " ") Then

                    ' Single quotes in the text values are doubled so they stay inside the SQL
                    ' literals; Modh takes the combo text, not grid cell 6.
                    InsertData2("INSERT INTO  KOTH_Procedures (KOTH_Main_id,Kotah_Moashrat_id, Procedure_id,ProcedureName, procedure_NoA,Ehtyg, Eslob,Msool, Modh) values (" & ListBox_Koth_main.SelectedValue & "," & DGV_kothMoasher.Item(0, DGV_kothMoasher.SelectedRows(0).Index).Value & "," & kRow.Cells(0).Value & ",'" & Convert.ToString(kRow.Cells(1).Value).Replace("'", "''") & "', '" & Convert.ToString(kRow.Cells(2).Value).Replace("'", "''") & "','" & Convert.ToString(kRow.Cells(3).Value).Replace("'", "''") & "','" & Convert.ToString(kRow.Cells(4).Value).Replace("'", "''") & "','" & Convert.ToString(kRow.Cells(5).Value).Replace("'", "''") & "','" & Cmb_Modah.Text.Replace("'", "''") & "')")
                    ' Runs once per inserted row with the same value; if nothing is ticked, Modah
                    ' on Koth_Moashrat is left unchanged.
                    UpData2("UPDATE Koth_Moashrat SET Modah='" & Cmb_Modah.Text.Replace("'", "''") & "' WHERE Kotah_Moasher_ID=" & DGV_kothMoasher.Item(0, DGV_kothMoasher.SelectedRows(0).Index).Value & ";")

                End If


            End If

        Next
        ' The message appears whether or not any row was inserted.
        MsgBox("تم حفظ جميع الإجراءات بنجاح ", my_msgInfo_Style, my_msgCaption)
    End Sub

    Private Sub ListMgal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListMgal.SelectedIndexChanged
        ' Any exception from the load is discarded, leaving the grid and count as far as the
        ' loader got.
        Try
            LaodMoasherKothMjal()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ListMgalEshraf_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListMgalEshraf.SelectedIndexChanged
        ' Same discarding of exceptions as the Mgal filter, for the supervision filter.
        Try
            LaodMoasherKothMjalEshraf()
        Catch ex As Exception

        End Try
    End Sub
End Class
