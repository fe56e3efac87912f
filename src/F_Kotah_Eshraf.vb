''' <summary>
''' A Windows form that loads rows from Sql_Koth_Procedures into DGV_ProceduresEshraf for the
''' entries chosen in List_Kotah and ListMgalEshraf, copies a clicked row into the editing controls,
''' and writes edits back to KOTH_Procedures before reloading the grid. The Load handler fills the
''' two lists and three combos. Changing ListMgalEshraf reloads the grid, and changing
''' Cmb_Mjal_Eshraf refills Cmb_Elements so the element choices follow it. Grid columns 0 to 9
''' follow the SELECT order in LaodDGV_Moasher, and the click and save handlers rely on that order:
''' 0 is ID, 3 and 4 are ids, and 5 to 9 are text.
''' </summary>
Public Class F_Kotah_Eshraf
    Private Sub LaodDGV_Moasher()
        Dim dtt As DataTable
        dtt = readData("SELECT ID," & "Kotah_Moashrat_id, KOTH_Main_id," & "MJAL_Eshraf_id,Element_id, ProcedureName," &
                        "Ehtyg, Eslob, Msool,Modh FROM Sql_Koth_Procedures WHERE KOTH_Main_id=" & List_Kotah.SelectedValue & " AND MJAL_Eshraf_id=" & ListMgalEshraf.SelectedValue & " AND NeedSupport=True ;")

        ' Clearing first keeps grid row i aligned with table row i, so Item(c, i) writes into the
        ' row just added.
        DGV_ProceduresEshraf.Rows.Clear()

        For i = 0 To dtt.Rows.Count - 1
            DGV_ProceduresEshraf.Rows.Add()

            ' Each grid column c takes query column c. For example, column 0 holds the ID used by
            ' the save handler's WHERE, and columns 3 and 4 feed the combos' SelectedValue on
            ' click.
            DGV_ProceduresEshraf.Item(0, i).Value = dtt.Rows(i)(0)
            DGV_ProceduresEshraf.Item(1, i).Value = dtt.Rows(i)(1)
            DGV_ProceduresEshraf.Item(2, i).Value = dtt.Rows(i)(2)
            DGV_ProceduresEshraf.Item(3, i).Value = dtt.Rows(i)(3)
            DGV_ProceduresEshraf.Item(4, i).Value = dtt.Rows(i)(4)
            DGV_ProceduresEshraf.Item(5, i).Value = dtt.Rows(i)(5)
            DGV_ProceduresEshraf.Item(6, i).Value = dtt.Rows(i)(6)
            DGV_ProceduresEshraf.Item(7, i).Value = dtt.Rows(i)(7)
            DGV_ProceduresEshraf.Item(8, i).Value = dtt.Rows(i)(8)
            DGV_ProceduresEshraf.Item(9, i).Value = dtt.Rows(i)(9)

        Next
    End Sub

    Private Sub F_KotahBuild_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fillListBox(List_Kotah, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main.KOTH_Main_ID, KOTH_Main.KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")

        fillListBox(ListMgalEshraf, "MJAL_Eshraf", "MJAL_Eshraf_id", "SELECT MJAL_Eshraf_id, MJAL_Eshraf FROM MJAL_ESHRAF_db WHERE MJAL_Eshraf_id <> 0 order by MJAL_Eshraf_id;")
        fillComb(Cmb_Mjal_Eshraf, "MJAL_Eshraf", "MJAL_Eshraf_id", "SELECT MJAL_Eshraf_id, MJAL_Eshraf FROM MJAL_ESHRAF_db WHERE MJAL_Eshraf_id <> 0 order by MJAL_Eshraf_id;")
        ' Cmb_Elements is filtered by whatever Cmb_Mjal_Eshraf holds right after the previous line
        ' fills it. The SelectedValueChanged handler refills it on later changes.
        fillComb(Cmb_Elements, "ElementName", "Elament_id", "SELECT Elament_id, ElementName FROM Elements_ESHRAF_db WHERE (((MJAL_Eshraf_id)=" & Cmb_Mjal_Eshraf.SelectedValue & "));")
        ' Modah is both display and value member, so a row click sets Cmb_Modh through Text rather
        ' than SelectedValue.
        fillComb(Cmb_Modh, "Modah", "Modah", "SELECT Modah FROM tb_Modah")
    End Sub
    Private Sub ListMgalEshraf_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListMgalEshraf.SelectedIndexChanged
        Try
            ' Errors are swallowed, so on failure the grid keeps its previous contents.
            LaodDGV_Moasher()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DGV_ProceduresEshraf_MouseClick(sender As Object, e As MouseEventArgs) Handles DGV_ProceduresEshraf.MouseClick
        ' A click that leaves no row selected is ignored.
        If DGV_ProceduresEshraf.SelectedRows.Count = 0 Then Exit Sub

        Dim rowNum As Integer = DGV_ProceduresEshraf.SelectedRows(0).Index

        ' Setting this value first raises Cmb_Mjal_Eshraf_SelectedValueChanged when the value
        ' changes. That refills Cmb_Elements for this field, so the next line can find the element
        ' id among the new items.
        Cmb_Mjal_Eshraf.SelectedValue = DGV_ProceduresEshraf.Item(3, rowNum).Value
        Cmb_Elements.SelectedValue = DGV_ProceduresEshraf.Item(4, rowNum).Value
        TxT_ProcedureName.Text = CStr(DGV_ProceduresEshraf.Item(5, rowNum).Value)
        TxT_Ehtyg.Text = CStr(DGV_ProceduresEshraf.Item(6, rowNum).Value)
        TxT_Eslob.Text = CStr(DGV_ProceduresEshraf.Item(7, rowNum).Value)
        TxT_Msool.Text = CStr(DGV_ProceduresEshraf.Item(8, rowNum).Value)
        Cmb_Modh.Text = CStr(DGV_ProceduresEshraf.Item(9, rowNum).Value)
    End Sub

    Private Sub Butt_save_Click(sender As Object, e As EventArgs) Handles Butt_save.Click
        If MsgBox("هل أنت متأكد أنك تريد تحديث  بيانات السجل الحالي      ", my_msgQuestion_Style, my_msgCaption) = MsgBoxResult.Yes Then  ' check  if The user needs to replace
            ' The selection check comes after the confirmation, so answering Yes with no row
            ' selected does nothing.
            If DGV_ProceduresEshraf.SelectedRows.Count = 0 Then Exit Sub
            Dim rowNum As Integer = DGV_ProceduresEshraf.SelectedRows(0).Index
            ' Single quotes are doubled so the text fits inside SQL string literals, while
            ' Element_id and ID are inserted unquoted. Only the element id is written from the
            ' combos; Cmb_Mjal_Eshraf's value is not part of the SET list.
            UpData("UPDATE KOTH_Procedures SET  ProcedureName='" & Replace(TxT_ProcedureName.Text, "'", "''") & "',Ehtyg=" & "'" & Replace(TxT_Ehtyg.Text, "'", "''") & "'" &
                   ", Eslob=" & "'" & Replace(TxT_Eslob.Text, "'", "''") & "'" & ", Msool=" & "'" & Replace(TxT_Msool.Text, "'", "''") & "'" & ",Modh=" & "'" & Replace(Cmb_Modh.Text, "'", "''") & "',Element_id=" & Cmb_Elements.SelectedValue &
                    " WHERE ID=" & DGV_ProceduresEshraf.Item(0, rowNum).Value & " ") ' change selectd row  in DB file (Update file)
            ' Reloading runs the Sql_Koth_Procedures query again, so the grid shows the updated
            ' values.
            LaodDGV_Moasher()
        End If
    End Sub

    Private Sub ClearText()
        ' Cmb_Mjal_Eshraf is cleared first because its change handler may refill Cmb_Elements,
        ' which the next line then deselects.
        Cmb_Mjal_Eshraf.SelectedIndex = -1
        Cmb_Elements.SelectedIndex = -1

        TxT_ProcedureName.Text = String.Empty
        TxT_Ehtyg.Text = String.Empty
        TxT_Eslob.Text = String.Empty
        TxT_Msool.Text = String.Empty
        Cmb_Modh.Text = String.Empty
    End Sub

    Private Sub Butt_clear_Click(sender As Object, e As EventArgs) Handles Butt_clear.Click
        ClearText()
    End Sub

    Public Sub Cmb_Mjal_Eshraf_SelectedValueChanged(sender As Object, e As EventArgs) Handles Cmb_Mjal_Eshraf.SelectedValueChanged
        Try
            fillComb(Cmb_Elements, "ElementName", "Elament_id", "SELECT Elament_id, ElementName FROM Elements_ESHRAF_db WHERE (((MJAL_Eshraf_id)=" & Cmb_Mjal_Eshraf.SelectedValue & "));")

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Butt_print_Click(sender As Object, e As EventArgs) Handles Butt_print.Click

        ' Selects every NeedSupport record for the chosen List_Kotah entry across all fields,
        ' ordered by MJAL_Eshraf_id. The other print button adds the ListMgalEshraf filter to
        ' limit it to one field.
        MyPrintReport("SELECT * From Sql_KothEshrafReport WHERE KOTH_Main_ID=" & List_Kotah.SelectedValue & " AND NeedSupport=True ORDER BY MJAL_Eshraf_id;",
                      "KothEshrafReport.rdlc")
    End Sub

    Private Sub Butt_printMjal_Click(sender As Object, e As EventArgs) Handles Butt_printMjal.Click

        MyPrintReport("SELECT * From Sql_KothEshrafReport WHERE KOTH_Main_ID=" & List_Kotah.SelectedValue & " AND MJAL_Eshraf_id =" & ListMgalEshraf.SelectedValue &
                        " AND NeedSupport=True ORDER BY MJAL_Eshraf_id;",
                      "KothEshrafReport.rdlc")
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Each selected item is followed by a line break, and the result replaces TxT_Msool. With
        ' nothing selected, the text box becomes empty.
        Dim r As String = ""
        For Each item In ListBox1.SelectedItems
            r += item.ToString + vbNewLine
        Next

        TxT_Msool.Text = r
    End Sub

    Private Sub List_Eslob_SelectedIndexChanged(sender As Object, e As EventArgs) Handles List_Eslob.SelectedIndexChanged
        ' Works like the ListBox1 handler, but writes the joined selection into TxT_Eslob.
        Dim r As String = ""
        For Each item In List_Eslob.SelectedItems
            r += item.ToString + vbNewLine
        Next

        TxT_Eslob.Text = r
    End Sub

    Private Sub btn_openForm_Click(sender As Object, e As EventArgs) Handles btn_openForm.Click
        ' ShowDialog blocks until Frm_Elements closes. Nothing is refilled afterwards, so
        ' Cmb_Elements only shows newly added elements after Cmb_Mjal_Eshraf changes.
        Frm_Elements.ShowDialog()
    End Sub
End Class
