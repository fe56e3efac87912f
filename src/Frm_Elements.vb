''' <summary>
''' The elements of a supervision domain (Elements_ESHRAF_db): listed, added, renamed, deleted.
''' Opened from F_Kotah_Eshraf.
''' </summary>
Public Class Frm_Elements
    Private Sub Frm_Elements_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The domain with id 0 is left out of the list.
        fillComb(Cmb_MJAL_Eshraf, "MJAL_Eshraf", "MJAL_Eshraf_id", "SELECT MJAL_Eshraf_id, MJAL_Eshraf FROM MJAL_ESHRAF_db WHERE MJAL_Eshraf_id <> 0 ORDER BY MJAL_Eshraf_id;")
        elementsData()
    End Sub
    ''' <summary>
    ''' After load, add, rename and delete, this reloads the grid, refreshes the plan form and
    ''' resets the fields, so every change shows at once in both places.
    ''' </summary>
    Private Sub elementsData()
        ' The selected domain id goes into the SQL text through Val. For example, id 4 gives
        ' "WHERE MJAL_Eshraf_id = 4".
        DataGridView1.DataSource = readData("SELECT Elament_id, ElementName FROM Elements_ESHRAF_db WHERE MJAL_Eshraf_id = " & Val(Cmb_MJAL_Eshraf.SelectedValue) & " ORDER BY Elament_id;")
        ' The supervision plan that opened this screen offers the changed elements at once.
        F_Kotah_Eshraf.Cmb_Mjal_Eshraf_SelectedValueChanged(Me, EventArgs.Empty)
        ' This runs after the reload because the old selection no longer matches the fresh rows.
        ' Update and delete are disabled until a row is clicked again.
        clearText()
    End Sub
    Private Sub clearText()
        TxT_ElementName.Text = String.Empty
        Btn_save.Enabled = True
        Butt_update.Enabled = False
        Butt_delet.Enabled = False
    End Sub
    ''' <summary>
    ''' Returns the id in cell 0 of the first selected row. It throws when nothing is selected.
    ''' </summary>
    Private Function SelectedId() As Object
        Return DataGridView1.Item(0, DataGridView1.SelectedRows(0).Index).Value
    End Function
    Private Sub Cmb_MJAL_Eshraf_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles Cmb_MJAL_Eshraf.SelectionChangeCommitted
        elementsData()
    End Sub
    Private Sub Btn_save_Click(sender As Object, e As EventArgs) Handles Btn_save.Click
        If Trim(TxT_ElementName.Text) = String.Empty Then
            MsgBox("فضلا اكتب اسم العنصر", my_msgInfo_Style, my_msgCaption)
            Exit Sub
        End If
        ' No search for an existing name is made, so a name the domain already has is inserted as
        ' another row. The new element goes under the domain shown in the combo box.
        RunCommand("INSERT INTO Elements_ESHRAF_db (ElementName, MJAL_Eshraf_id) VALUES (?, ?);", Trim(TxT_ElementName.Text), Cmb_MJAL_Eshraf.SelectedValue)
        elementsData()
    End Sub
    Private Sub Butt_update_Click(sender As Object, e As EventArgs) Handles Butt_update.Click
        If Trim(TxT_ElementName.Text) = String.Empty Then
            MsgBox("فضلا اكتب اسم العنصر", my_msgInfo_Style, my_msgCaption)
            Exit Sub
        End If
        ' Only the name changes; the element keeps its domain. The button is enabled only after a
        ' grid click has filled the fields from a row.
        RunCommand("UPDATE Elements_ESHRAF_db SET ElementName = ? WHERE Elament_id = ?;", Trim(TxT_ElementName.Text), SelectedId())
        elementsData()
    End Sub
    Private Sub Butt_delet_Click(sender As Object, e As EventArgs) Handles Butt_delet.Click
        If MsgBox("هل أنت متأكد أنك تريد حذف العنصر", my_msgQuestion_Style, my_msgCaption) = MsgBoxResult.Yes Then
            ' The element with the selected id is deleted, and elementsData then refreshes both
            ' this grid and the plan form.
            RunCommand("DELETE FROM Elements_ESHRAF_db WHERE Elament_id = ?;", SelectedId())
            elementsData()
        End If
    End Sub
    Private Sub Butt_clear_Click(sender As Object, e As EventArgs) Handles Butt_clear.Click
        clearText()
    End Sub
    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        If DataGridView1.SelectedRows.Count <> 0 Then
            ' Cell 1 holds ElementName, because the query's second column is bound to it.
            TxT_ElementName.Text = DataGridView1.Item(1, DataGridView1.SelectedRows(0).Index).Value.ToString()
            ' Save is disabled so the loaded name cannot be inserted again as a new element.
            Btn_save.Enabled = False
            Butt_update.Enabled = True
            Butt_delet.Enabled = True
        End If
    End Sub
End Class
