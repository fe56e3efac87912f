''' <summary>
''' A form that lists rows of tb_Moashrat_db in DGV_Moashrat and lets the user reassign each row's
''' MJAL_Eshraf_id through a drop-down column. The grid is filtered either by the ListMgal and
''' ListBox_miyar selections together or by the ListMgalEshraf selection. Each list click reloads
''' the grid and then rebinds the drop-down column to MJAL_ESHRAF_db. The formatting and edit
''' handlers turn the stored ids into names and keep the picked id in column 5. Saving writes column
''' 5 of every row to two tables, keyed by the Moashr_id in column 0.
''' </summary>
Public Class F_TwziaMoashratToMgalEshraf

    ''' <summary>
    ''' Loads the rows matching both the selected Mgal_id and the selected Miyar_id, and puts the
    ''' row count in TxT_addMosher.
    ''' </summary>
    Private Sub laodDGVAll()
        Try
            Dim dt As New DataTable
            ' Both SelectedValues are joined into the SQL text as they are, so the lists must
            ' already hold selections whose values are ids.
            dt = readData("SELECT Moashr_id, Mgal_id, Miyar_id, Rmz, name_m_a_m, MJAL_Eshraf_id" &
                                             " FROM tb_Moashrat_db " &
                                             "WHERE (((Mgal_id)=" & Me.ListMgal.SelectedValue & ") AND ((Miyar_id)=" & Me.ListBox_miyar.SelectedValue & ")); ")
            Me.TxT_addMosher.Text = dt.Rows.Count


            ' The grid is emptied first so that each Rows.Add lands at index i, keeping grid row i
            ' aligned with table row i.
            Me.DGV_Moashrat.Rows.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                Me.DGV_Moashrat.Rows.Add()

                ' Columns are copied by position: 0 is Moashr_id and 5 is MJAL_Eshraf_id, the two
                ' indexes that SaveData and the cell handlers rely on.
                Me.DGV_Moashrat.Item(0, i).Value = dt.Rows(i).Item(0)
                Me.DGV_Moashrat.Item(1, i).Value = dt.Rows(i).Item(1)
                Me.DGV_Moashrat.Item(2, i).Value = dt.Rows(i).Item(2)
                Me.DGV_Moashrat.Item(3, i).Value = dt.Rows(i).Item(3)
                Me.DGV_Moashrat.Item(4, i).Value = dt.Rows(i).Item(4)
                Me.DGV_Moashrat.Item(5, i).Value = dt.Rows(i).Item(5)

            Next
        Catch ex As Exception
            ' On any failure the grid is left empty rather than partly filled, though
            ' TxT_addMosher may already hold the new count.
            Me.DGV_Moashrat.Rows.Clear()
            MsgBox(ex.Message, my_msgCritical_Style, my_msgCaption)
        End Try
    End Sub


    ''' <summary>
    ''' Same load as laodDGVAll, but it filters only on the MJAL_Eshraf_id selected in
    ''' ListMgalEshraf.
    ''' </summary>
    Private Sub laodDGVAllEshraf()
        Try
            Dim dt As New DataTable
            dt = readData("SELECT Moashr_id, Mgal_id, Miyar_id, Rmz, name_m_a_m, MJAL_Eshraf_id " &
                                             " FROM tb_Moashrat_db " &
                                             "WHERE (((MJAL_Eshraf_id)=" & Me.ListMgalEshraf.SelectedValue & ")); ")
            Me.TxT_addMosher.Text = dt.Rows.Count

            Me.DGV_Moashrat.Rows.Clear()
            For i As Integer = 0 To dt.Rows.Count - 1
                Me.DGV_Moashrat.Rows.Add()

                Me.DGV_Moashrat.Item(0, i).Value = dt.Rows(i).Item(0)
                Me.DGV_Moashrat.Item(1, i).Value = dt.Rows(i).Item(1)
                Me.DGV_Moashrat.Item(2, i).Value = dt.Rows(i).Item(2)
                Me.DGV_Moashrat.Item(3, i).Value = dt.Rows(i).Item(3)
                Me.DGV_Moashrat.Item(4, i).Value = dt.Rows(i).Item(4)
                Me.DGV_Moashrat.Item(5, i).Value = dt.Rows(i).Item(5)
            Next
        Catch ex As Exception
            Me.DGV_Moashrat.Rows.Clear()
            MsgBox(ex.Message, my_msgCritical_Style, my_msgCaption)
        End Try
    End Sub

    Private Sub F_TwziaMoashratToMgalEshraf_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' ListMgal is filled first because the ListBox_miyar query below reads its SelectedValue.
        fillListBox(ListMgal, "Mjal_name", "Mjal_id",
                    "SELECT MJAL_db.Mjal_id, MJAL_db.Mjal_name FROM MJAL_db;")

        fillListBox(ListBox_miyar, "Mayar_name", "Mayar_id",
                    "SELECT MAYAR_db.Mayar_id, MAYAR_db.Mayar_name, MAYAR_db.Mgal_id " &
                                  "FROM MAYAR_db " &
                                  "WHERE (((MAYAR_db.Mgal_id)=" & Me.ListMgal.SelectedValue & "));")

        ' This list leaves out id 0, while the drop-down column source in filldatagridviewCombobox
        ' keeps every id.
        fillListBox(ListMgalEshraf, "MJAL_Eshraf", "MJAL_Eshraf_id",
                   "SELECT MJAL_Eshraf_id, MJAL_Eshraf FROM MJAL_ESHRAF_db WHERE MJAL_Eshraf_id <> 0 order by MJAL_Eshraf_id;")

    End Sub

    Private Sub ListMgal_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListMgal.MouseClick

        ' ListBox_miyar is refilled for the clicked Mgal before the grid loads, so laodDGVAll
        ' filters on the new Miyar selection.
        fillListBox(ListBox_miyar, "Mayar_name", "Mayar_id", "SELECT MAYAR_db.Mayar_id, MAYAR_db.Mayar_name, MAYAR_db.Mgal_id " &
                        "FROM MAYAR_db " &
                        "WHERE (((MAYAR_db.Mgal_id)=" & Me.ListMgal.SelectedValue & "));")

        laodDGVAll()
        filldatagridviewCombobox()
    End Sub

    Private Sub filldatagridviewCombobox()


        Dim cmb As DataGridViewComboBoxColumn
        ' This cast assumes the column named MJAL_Eshraf_id is a DataGridViewComboBoxColumn.
        cmb = Me.DGV_Moashrat.Columns("MJAL_Eshraf_id")
        ' The source is re-queried on every list click, after the grid rows are filled.
        cmb.DataSource = readData("SELECT MJAL_Eshraf_id, MJAL_Eshraf FROM MJAL_ESHRAF_db order by MJAL_Eshraf_id;")
        cmb.DisplayMember = "MJAL_Eshraf"
        cmb.ValueMember = "MJAL_Eshraf_id"

    End Sub


    Private Sub ListMgalEshraf_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListMgalEshraf.MouseClick

        laodDGVAllEshraf()
        filldatagridviewCombobox()
    End Sub

    Private Sub ListBox_miyar_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox_miyar.MouseClick

        laodDGVAll()

        filldatagridviewCombobox()

    End Sub

    Private Sub SaveData()
        For i As Integer = 0 To Me.DGV_Moashrat.Rows.Count - 1


            ' Each row sends two updates, one to tb_Moashrat_db and one to Rport_Quarinor_detales,
            ' with cell values joined into the SQL text.
            UpData2("UPDATE tb_Moashrat_db SET MJAL_Eshraf_id=" & Me.DGV_Moashrat.Item(5, i).Value & " WHERE Moashr_id=" & Me.DGV_Moashrat.Item(0, i).Value & "; ")

            UpData2("UPDATE Rport_Quarinor_detales SET MJAL_Eshraf_id=" & Me.DGV_Moashrat.Item(5, i).Value & " WHERE Moashr_id=" & Me.DGV_Moashrat.Item(0, i).Value & "; ")

        Next

        ' This message appears once the loop ends, whatever the update calls did.
        MsgBox("تم الحفظ بنجاح ", my_msgInfo_Style, my_msgCaption)
    End Sub


    Private Sub DGV_Moashrat_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DGV_Moashrat.EditingControlShowing
        ' The drop-down opens on the supervision area the row holds.
        If TypeOf e.Control Is ComboBox Then CType(e.Control, ComboBox).SelectedValue = Me.DGV_Moashrat.CurrentCell.Value
    End Sub

    Private Sub DGV_Moashrat_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DGV_Moashrat.DataError
        ' The supervision area picked in the cell's drop-down is kept as its id, and the edit ends.
        If e.ColumnIndex = 5 AndAlso TypeOf Me.DGV_Moashrat.EditingControl Is ComboBox Then
            ' The id the combo box holds is written straight into the cell, and CancelEdit then
            ' drops the value that raised the error.
            Me.DGV_Moashrat.Item(5, e.RowIndex).Value = CType(Me.DGV_Moashrat.EditingControl, ComboBox).SelectedValue
            Me.DGV_Moashrat.CancelEdit()
        End If
    End Sub

    Private Sub DGV_Moashrat_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DGV_Moashrat.CellFormatting
        ' The supervision-area column shows the name of the id it holds.
        If e.ColumnIndex = 5 AndAlso IsNumeric(e.Value) AndAlso Me.MJAL_Eshraf_id.DataSource IsNot Nothing Then
            ' For example, a cell value of 3 gives the filter "MJAL_Eshraf_id=3", and the
            ' MJAL_Eshraf text of the first match is displayed. If nothing matches, the raw id
            ' stays visible.
            Dim found() As DataRow = CType(Me.MJAL_Eshraf_id.DataSource, DataTable).Select("MJAL_Eshraf_id=" & e.Value)
            If found.Length <> 0 Then e.Value = found(0)("MJAL_Eshraf")
        End If
    End Sub

    Private Sub Butt_save_Click(sender As Object, e As EventArgs) Handles Butt_save.Click
        ' With an empty grid, nothing is written and no success message is shown.
        If Me.DGV_Moashrat.Rows.Count = 0 Then
            Exit Sub
        End If

        Me.SaveData()
    End Sub
End Class
