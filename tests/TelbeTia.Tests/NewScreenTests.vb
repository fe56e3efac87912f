Imports TelbeTia

''' <summary>The committees, tools, standards and elements screens.</summary>
Public Class NewScreenTests
    Inherits TestBase

    <Fact>
    Public Sub Committees_AddRefuseADuplicateUpdateAndDelete()
        Dim f = Open(New F_SgL_MglS())
        ' Saving with an empty name shows a prompt and inserts nothing.
        f.Btn_save.PerformClick()
        Assert.Equal("فضلا اكتب اسم اللجنة", Messages.Last())
        ' Both committees are added. A third save under an existing name must be refused and leave
        ' the grid at two rows.
        For Each name In {"لجنة التميز", "لجنة الجودة"}
            f.TxT_lgan_name.Text = name
            f.TxT_lgan_members.Text = "المدير، الوكيل"
            f.Btn_save.PerformClick()
        Next
        f.TxT_lgan_name.Text = "لجنة الجودة"
        f.Btn_save.PerformClick()
        Assert.Equal("عفوا هذه اللجنة مسجلة مسبقا", Messages.Last())
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        ' SelectRow followed by OnClick acts like a user's click on the row. The click handler
        ' makes that row the target of the following update or delete.
        SelectRow(f.DataGridView1, 0)
        Raise(f.DataGridView1, "OnClick")
        ' Renaming to another committee's name is refused just as a duplicate insert is. A
        ' distinct name is accepted afterwards.
        f.TxT_lgan_name.Text = "لجنة الجودة"
        f.Butt_update.PerformClick()
        Assert.Equal("عفوا هذه اللجنة مسجلة مسبقا", Messages.Last())
        f.TxT_lgan_name.Text = "لجنة التميز المدرسي"
        f.Butt_update.PerformClick()
        ' Committees are stored in Ligan_db.mdb, not the main database, so the database argument
        ' is required.
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Ligan WHERE lgan_name = 'لجنة التميز المدرسي'", "Ligan_db.mdb"))
        SelectRow(f.DataGridView1, 1)
        Raise(f.DataGridView1, "OnClick")
        ' Deleting row 1 leaves only the renamed committee, and group_concat over that one row
        ' returns its name alone.
        f.Butt_delet.PerformClick()
        Assert.Equal("لجنة التميز المدرسي", Scalar("SELECT group_concat(lgan_name) FROM Ligan", "Ligan_db.mdb"))
    End Sub

    <Fact>
    Public Sub ToolsQuarinor_SavesTheItemsStatusEvidenceAndSource()
        Dim f = Open(New F_Tools_quarinor())
        ' The tool shown on opening has two seeded items.
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        f.DataGridView1.Rows(1).Cells("fkarh_status").Value = "متحقق"
        f.DataGridView1.Rows(1).Cells("shwahd").Value = "نتائج الاستبانة"
        f.DataGridView1.Rows(1).Cells("Source").Value = "الطلاب"
        ' One save writes the three edited cells of grid row 1 back to the item with fkarh_id 2.
        f.Btn_save.PerformClick()
        Assert.Equal("متحقق|نتائج الاستبانة|الطلاب", Scalar("SELECT fkarh_status || '|' || shwahd || '|' || Source FROM Tools_quarinor_fkrat WHERE fkarh_id = 2"))
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted. Raising that
        ' event is what reloads the grid with the second tool's single item.
        f.Cmb_Tools.SelectedIndex = 1
        Raise(f.Cmb_Tools, "OnSelectionChangeCommitted")
        Assert.Equal("تنوع أساليب التدريس", f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single().Cells("fkarh").Value)
    End Sub

    <Fact>
    Public Sub SchoolAccStd_ListsAStandardsIndicatorsAndSavesEdits()
        Dim f = Open(New F_SchoolAccStd())
        ' The domain is picked before the standard. The second domain's second standard holds one
        ' indicator, '2-2-1'.
        f.ListBox_Mgal.SelectedIndex = 1
        f.ListBox_miyar.SelectedIndex = 1
        Assert.Equal("2-2-1", f.DataGridView1.Rows.Cast(Of DataGridViewRow).Single().Cells("Rmz").Value)
        f.ListBox_Mgal.SelectedIndex = 0
        f.ListBox_miyar.SelectedIndex = 0
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        f.DataGridView1.Rows(1).Cells("name_m_a_m").Value = "توزع المهام بعدالة"
        ' A ticked checkbox cell is stored as 1 in school_kas.
        f.DataGridView1.Rows(1).Cells("school_kas").Value = True
        f.Btn_save.PerformClick()
        Assert.Equal("توزع المهام بعدالة|1", Scalar("SELECT name_m_a_m || '|' || school_kas FROM tb_Moashrat_db WHERE Moashr_id = 2"))
    End Sub

    <Fact>
    Public Sub Elements_OpenFromTheSupervisionPlan_AddRenameDelete()
        ' btn_openForm shows Frm_Elements modally. The OnDialog handler drives that form while it
        ' is open, and the asserts after PerformClick run once the handler closes it.
        Dim kotah = Open(Forms.F_Kotah_Eshraf)
        kotah.Cmb_Mjal_Eshraf.SelectedIndex = 1
        Dim offered As String() = Nothing
        OnDialog = Sub(d)
                       Dim f = CType(d, Frm_Elements)
                       ' The first save with an empty name produces the prompt that is later
                       ' checked as the first message.
                       f.Btn_save.PerformClick()
                       f.Cmb_MJAL_Eshraf.SelectedIndex = 1
                       Raise(f.Cmb_MJAL_Eshraf, "OnSelectionChangeCommitted")
                       f.TxT_ElementName.Text = "الاختبارات"
                       f.Btn_save.PerformClick()
                       ' This is read while the elements form is still open. The plan screen's
                       ' element combo already lists the element just saved in domain 2.
                       offered = kotah.Cmb_Elements.Items.Cast(Of DataRowView).Select(Function(r) r("ElementName").ToString()).ToArray()
                       f.TxT_ElementName.Text = "الواجبات"
                       f.Btn_save.PerformClick()
                       ' A rename and a delete follow. Afterwards domain 2 holds exactly the two
                       ' names checked at the end, in Elament_id order.
                       SelectRow(f.DataGridView1, 1)
                       Raise(f.DataGridView1, "OnClick")
                       f.TxT_ElementName.Text = "التقويم المستمر"
                       f.Butt_update.PerformClick()
                       SelectRow(f.DataGridView1, 0)
                       Raise(f.DataGridView1, "OnClick")
                       f.Butt_delet.PerformClick()
                       ' The handler closes the form itself, because it replaces the default
                       ' OnDialog, which closes it.
                       d.Close()
                   End Sub
        kotah.btn_openForm.PerformClick()
        Assert.Contains("Frm_Elements", Dialogs)
        Assert.Equal("فضلا اكتب اسم العنصر", Messages.First())
        Assert.Contains("الاختبارات", offered)
        Assert.Equal("التقويم المستمر,الواجبات", Scalar("SELECT group_concat(ElementName) FROM Elements_ESHRAF_db WHERE MJAL_Eshraf_id = 2 ORDER BY Elament_id"))
    End Sub
End Class
