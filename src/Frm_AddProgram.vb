Imports System.Data.OleDb
Public Class Frm_AddProgram
    ''' <summary>
    ''' Refills the grid with every procedure of the selected Moashr, ordered by procedure_id and
    ''' then procedure_NoA. Cells are written one by one rather than bound, so column 0 holds the id
    ''' that LodTable and Butt_print_Click read back later.
    ''' </summary>
    Private Sub lodDataGridVeiw()
        Try
            Dim DTa4 As New DataTable
            Dim DaPro As New OleDbDataAdapter("SELECT procedure_id,procedureName,procedure_NoA FROM Procedures_db WHERE Moashr_id = " & ComboBox_Moashr.SelectedValue & " ORDER BY procedure_id ,procedure_NoA ;", connString_main)
            DaPro.Fill(DTa4)
            DaPro.Dispose()
            ' Clearing first keeps grid row i in step with DataTable row i, so each Rows.Add is
            ' followed by writes into the row it just added.
            DataGridView1.Rows.Clear()
            For i As Integer = 0 To DTa4.Rows.Count - 1
                DataGridView1.Rows.Add()
                DataGridView1.Item(0, i).Value = DTa4.Rows(i).Item(0)
                DataGridView1.Item(1, i).Value = DTa4.Rows(i).Item(1)
                DataGridView1.Item(2, i).Value = DTa4.Rows(i).Item(2)
            Next
            ' The box gets the row count; for example, three returned procedures show "3". Any
            ' exception above is shown in a message box, and the grid stays as far as it was
            ' filled.
            TxT_AddProgram.Text = DTa4.Rows.Count

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Loads the full record of the selected grid row into the edit controls. SelectedRows(0)
    ''' throws when no row is selected; on any failure the form is cleared before the error is
    ''' shown.
    ''' </summary>
    Private Sub LodTable()
        Try
            Dim DTa4 As New DataTable
            Dim DaPro As New OleDbDataAdapter("SELECT procedure_id,Mgal_id,Mayar_id,Moashr_id,procedure_NoA,procedureName,ehtyg,Eslob,Msool,Modh,procedure_wsf FROM Procedures_db WHERE procedure_id = " & DataGridView1.Item(0, DataGridView1.SelectedRows(0).Index).Value & " ORDER BY procedure_id;", connString_main)
            DaPro.Fill(DTa4)
            DaPro.Dispose()
            TxT_Program_id.Text = DTa4.Rows(0)(0).ToString
            ' Setting a list's SelectedValue can raise its SelectedIndexChanged handler, which
            ' refills the next list down and calls clearMe. The Moashr combo is refilled for this
            ' Mayar before column 3 is selected in it, and the text fields are filled only after
            ' that.
            ListBox_Mgal.SelectedValue = DTa4.Rows(0)(1)
            ListBox_miyar.SelectedValue = DTa4.Rows(0)(2)
            Dim sqlM As String = "SELECT tb_Moashrat_db.Moashr_id, tb_Moashrat_db.name_m_a_m, tb_Moashrat_db.Miyar_id FROM tb_Moashrat_db WHERE (((tb_Moashrat_db.Miyar_id)=" & ListBox_miyar.SelectedValue & "));"
            fillComb(ComboBox_Moashr, "name_m_a_m", "Moashr_id", sqlM)
            ComboBox_Moashr.SelectedValue = DTa4.Rows(0)(3)
            ' procedure_NoA holds one of the two type labels that the Save and Update handlers
            ' write. Each radio button mirrors one label, so any other stored value leaves both
            ' unchecked.
            If DTa4.Rows(0)(4).ToString = "إجراء" Then
                RadioButton1.Checked = True
            Else
                RadioButton1.Checked = False
            End If
            If DTa4.Rows(0)(4).ToString = "مبادرة" Then
                RadioButton2.Checked = True
            Else
                RadioButton2.Checked = False
            End If
            TxT_procedureName.Text = DTa4.Rows(0)(5).ToString
            TxT_ehtyg.Text = DTa4.Rows(0)(6).ToString
            TxT_Eslob.Text = DTa4.Rows(0)(7).ToString
            TxT_Msool.Text = DTa4.Rows(0)(8).ToString
            Cmb_Modah.Text = DTa4.Rows(0)(9).ToString
            TxT_procedure_wsf.Text = DTa4.Rows(0)(10).ToString
        Catch ex As Exception
            clearMe()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the Mgal list, then the Mayar list filtered by whatever Mgal the first fill left
    ''' selected, then the Eshraf list without id 0. Update stays disabled until a grid row has been
    ''' loaded.
    ''' </summary>
    Private Sub Frm_AddProgram_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlM As String = "SELECT MJAL_db.Mjal_id, MJAL_db.Mjal_name FROM MJAL_db;"
        fillListBox(ListBox_Mgal, "Mjal_name", "Mjal_id", sqlM)

        Dim sqlM0 As String = "SELECT MAYAR_db.Mayar_id, MAYAR_db.Mayar_name, MAYAR_db.Mgal_id FROM MAYAR_db WHERE (((MAYAR_db.Mgal_id)=" & ListBox_Mgal.SelectedValue & "));"
        fillListBox(ListBox_miyar, "Mayar_name", "Mayar_id", sqlM0)

        Dim sql As String = "SELECT MJAL_Eshraf_id, MJAL_Eshraf FROM MJAL_ESHRAF_db WHERE MJAL_Eshraf_id <> 0 order by MJAL_Eshraf_id;"
        fillListBox(ListMgalEshraf, "MJAL_Eshraf", "MJAL_Eshraf_id", sql)
        Butt_update.Enabled = False

    End Sub
    ''' <summary>
    ''' Passes a Mgal change down to the Mayar list and resets the edit fields. Exceptions are
    ''' swallowed without any message.
    ''' </summary>
    Private Sub ListBox_Mgal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Mgal.SelectedIndexChanged
        Try
            Dim sqlM As String = "SELECT MAYAR_db.Mayar_id, MAYAR_db.Mayar_name, MAYAR_db.Mgal_id FROM MAYAR_db WHERE (((MAYAR_db.Mgal_id)=" & ListBox_Mgal.SelectedValue & "));"
            fillListBox(ListBox_miyar, "Mayar_name", "Mayar_id", sqlM)
            clearMe()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same cascade one level lower: the Moashr combo is refilled with the tb_Moashrat_db rows
    ''' whose Miyar_id matches the selected Mayar.
    ''' </summary>
    Private Sub ListBox_miyar_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_miyar.SelectedIndexChanged
        Try
            Dim sqlM As String = "SELECT tb_Moashrat_db.Moashr_id, tb_Moashrat_db.name_m_a_m, tb_Moashrat_db.Miyar_id FROM tb_Moashrat_db WHERE (((tb_Moashrat_db.Miyar_id)=" & ListBox_miyar.SelectedValue & "));"
            fillComb(ComboBox_Moashr, "name_m_a_m", "Moashr_id", sqlM)
            clearMe()

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Returns the form to insert mode, with Save enabled and Update disabled. TxT_procedure_wsf
    ''' and the list and combo selections are left as they are.
    ''' </summary>
    Private Sub clearMe()
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        TxT_Program_id.Text = String.Empty
        TxT_procedureName.Text = String.Empty
        TxT_Eslob.Text = String.Empty
        TxT_ehtyg.Text = String.Empty
        TxT_Msool.Text = String.Empty
        Cmb_Modah.Text = String.Empty
        Butt_save.Enabled = True
        Butt_update.Enabled = False
    End Sub
    ''' <summary>
    ''' The type label comes from the radio buttons; if both were checked, the second test runs
    ''' last, so its label wins.
    ''' </summary>
    Private Sub Butt_save_Click(sender As Object, e As EventArgs) Handles Butt_save.Click
        Dim myType As String = ""
        If RadioButton1.Checked = True Then
            myType = "إجراء"
        End If
        If RadioButton2.Checked = True Then
            myType = "مبادرة"
        End If
        ' The type and the name are the only required fields here; the other text fields may be
        ' saved empty.
        If RadioButton2.Checked = False And RadioButton1.Checked = False Then
            MessageBox.Show("فضلا يجب تحديد النوع  ", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Exit Sub
        End If
        If TxT_procedureName.Text.Length = 0 Then
            MessageBox.Show("فضلا يجب كتابة اسم للمبادرة أو إجراء   ", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Exit Sub
        End If

        ' An empty id box means a new record, and a filled one means a record loaded from the
        ' grid, which must go through Update instead. Single quotes in text values are doubled so
        ' they stay inside the SQL string literals.
        If TxT_Program_id.Text.Length = 0 Then
            InsertData("INSERT INTO Procedures_db (Moashr_id,Moashr_name,Mgal_id,Mayar_id,procedure_NoA,procedureName,ehtyg,Eslob,Msool,Modh,school_id ) values (" & ComboBox_Moashr.SelectedValue & ",'" & ComboBox_Moashr.Text.Replace("'", "''") & "', " _
                                   & ListBox_Mgal.SelectedValue & "," _
                                   & ListBox_miyar.SelectedValue & ",'" & myType & "','" & TxT_procedureName.Text.Replace("'", "''") & "','" & TxT_ehtyg.Text.Replace("'", "''") & "','" & TxT_Eslob.Text.Replace("'", "''") & "','" & TxT_Msool.Text.Replace("'", "''") & "','" & Cmb_Modah.Text.Replace("'", "''") & "'," & school_id & ")")
            ' The reload runs against the still-selected Moashr, so the new row appears in the
            ' grid.
            clearMe()
            lodDataGridVeiw()
        Else
            MessageBox.Show("عفوا هذه المبادرة أو الإجراء مسجل مسبقا " & vbNewLine & vbNewLine & "فضلا إضغط على تعديل بدلا من حفظ   ", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
        End If
    End Sub

    Private Sub Butt_delet_Click(sender As Object, e As EventArgs) Handles Butt_delet.Click
        ' The delete matches school_id as well as procedure_id, so only a record of the current
        ' school_id can be removed.
        Dim DataDelet As String = "DELETE * FROM Procedures_db WHERE (((procedure_id) =" & TxT_Program_id.Text & ") AND ((school_id)=" & school_id & "));"
        If MsgBox("هل أنت متأكد أنك تريد حذف المبادرة أو الإجراء    ", my_msgQuestion_Style, my_msgCaption) = MsgBoxResult.Yes Then
            DeletData(DataDelet)
            lodDataGridVeiw()
            clearMe()
        End If
    End Sub

    ''' <summary>
    ''' This handler has no type or name check: with neither radio button checked, procedure_NoA is
    ''' written as an empty string. The WHERE clause is limited by school_id, as in the delete.
    ''' </summary>
    Private Sub Butt_update_Click(sender As Object, e As EventArgs) Handles Butt_update.Click
        Dim myType As String = ""
        If RadioButton1.Checked = True Then
            myType = "إجراء"
        End If
        If RadioButton2.Checked = True Then
            myType = "مبادرة"
        End If
        If MsgBox("هل أنت متأكد أنك تريد تحديث المبادرة أو الإجراء الحالي      ", my_msgQuestion_Style, my_msgCaption) = MsgBoxResult.Yes Then
            UpData("UPDATE Procedures_db Set Moashr_id= " & ComboBox_Moashr.SelectedValue & ", Moashr_name='" & ComboBox_Moashr.Text.Replace("'", "''") & "',Mgal_id=" & ListBox_Mgal.SelectedValue & ",Mayar_id=" & ListBox_miyar.SelectedValue & ",procedureName='" & TxT_procedureName.Text.Replace("'", "''") & "',Eslob='" & TxT_Eslob.Text.Replace("'", "''") & "',procedure_NoA='" & myType & "',ehtyg='" & TxT_ehtyg.Text.Replace("'", "''") & "',Msool='" & TxT_Msool.Text.Replace("'", "''") & "',Modh='" & Cmb_Modah.Text.Replace("'", "''") & "' WHERE procedure_id =" & TxT_Program_id.Text & " AND school_id =" & school_id & " ;")
            lodDataGridVeiw()
            clearMe()
        End If
    End Sub

    ''' <summary>
    ''' Loads the clicked row and sets the buttons. Update is enabled only if LodTable filled the id
    ''' box, and Save is its opposite, so a failed load leaves the form in insert mode.
    ''' </summary>
    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        If DataGridView1.Rows.Count <> 0 Then
            LodTable()
            Butt_update.Enabled = TxT_Program_id.Text.Length <> 0
            Butt_save.Enabled = Not Butt_update.Enabled
        End If
    End Sub

    ''' <summary>
    ''' Reports only the selected row, passing its id from grid column 0 into the query used with
    ''' Rep_Program.rdlc.
    ''' </summary>
    Private Sub Butt_print_Click(sender As Object, e As EventArgs) Handles Butt_print.Click
        If DataGridView1.SelectedRows.Count = 0 Then Exit Sub
        MyPrintReport("SELECT * FROM Procedures_db " & " WHERE (((procedure_id)=" & DataGridView1.Item(0, DataGridView1.SelectedRows(0).Index).Value & ")) ; ", "Rep_Program.rdlc")
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires on a user's choice, not when SelectedValue is set in code.
    ''' Because of that, LodTable's assignment does not reload the grid and wipe the fields it has
    ''' just filled.
    ''' </summary>
    Private Sub ComboBox_Moashr_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles ComboBox_Moashr.SelectionChangeCommitted
        Try
            lodDataGridVeiw()
            clearMe()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' A second way to fill the Moashr combo: rows are filtered by the clicked item's
    ''' MJAL_Eshraf_id instead of Miyar_id. The grid is not reloaded until a Moashr is committed.
    ''' </summary>
    Private Sub ListMgalEshraf_MouseClick(sender As Object, e As MouseEventArgs) Handles ListMgalEshraf.MouseClick
        Try
            Dim sql As String = "SELECT tb_Moashrat_db.Moashr_id, tb_Moashrat_db.name_m_a_m, tb_Moashrat_db.Miyar_id FROM tb_Moashrat_db WHERE (((tb_Moashrat_db.MJAL_Eshraf_id)=" & ListMgalEshraf.SelectedValue & "));"
            fillComb(ComboBox_Moashr, "name_m_a_m", "Moashr_id", sql)
            clearMe()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resets only the edit fields and buttons; the grid and the list selections keep their current
    ''' state.
    ''' </summary>
    Private Sub Butt_clear_Click(sender As Object, e As EventArgs) Handles Butt_clear.Click
        clearMe()

    End Sub
End Class
