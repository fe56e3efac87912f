Imports TelbeTia

''' <summary>The staff, supervision-domain, procedure and plan screens.</summary>
Public Class PlanScreenTests
    Inherits TestBase

    ''' <summary>A plan with three indicators, one in each supervision domain, and two procedures for the first.</summary>
    Private Sub SeedPlan()
        ' Plan indicators 1 and 4 share supervision domain 1 and standard 1, indicator 2 is in
        ' domain 2, and indicator 3 is in domain 3. Indicators 1 and 3 are weaknesses with
        ' Priority_id 1; indicators 2 and 4 are strengths with Priority_id 3. Both catalogue
        ' procedures belong to Moashr_id 1.
        Query("INSERT INTO KOTH_Main (KOTH_Main_ID, KOTH_Name, school_id) VALUES (1, 'خطة', 1);" &
              "INSERT INTO Koth_Moashrat (Kotah_Moasher_ID, koth_main_id, MJAL_Eshraf_id, Mgal_id, Miyar_id, Moashr_id, Rmz, MoashrName, Lavel_now, Nsbah_moasher, Priority_id, Strengths_Weaknesses, school_id) VALUES " &
              "(1, 1, 1, 1, 1, 1, '1-1-1', 'أ', 'التهيئة', 30, 1, 'ضعف', 1), (2, 1, 2, 2, 3, 4, '2-1-1', 'ب', 'التميز', 90, 3, 'قوة', 1), (3, 1, 3, 4, 6, 7, '4-1-1', 'ج', 'الانطلاق', 55, 1, 'ضعف', 1), (4, 1, 1, 1, 1, 2, '1-1-2', 'د', 'التقدم', 80, 3, 'قوة', 1);" &
              "INSERT INTO Procedures_db (procedure_id, Moashr_id, Mgal_id, Mayar_id, procedure_NoA, procedureName, ehtyg, Eslob, Msool, Modh, school_id) VALUES " &
              "(1, 1, 1, 1, 'إجراء', 'تدريب القادة', 'تدريب', 'ورشة', 'المدير', 'شهر', 1), (2, 1, 1, 1, 'مبادرة', 'مجتمع تعلم', 'تجهيزات', 'لقاء', 'الوكيل', 'شهر', 1);")
    End Sub

    Private Sub SeedProcedures()
        SeedPlan()
        ' IDs 1 and 2 copy the two catalogue procedures onto plan indicator 1, with NeedSupport 1
        ' and 0. ID 3 belongs to plan indicator 3 (domain 3) with Procedure_id 0, which matches no
        ' catalogue row, and has NeedSupport 1.
        Query("INSERT INTO KOTH_Procedures (ID, KOTH_Main_id, Kotah_Moashrat_id, Procedure_id, ProcedureName, procedure_NoA, Ehtyg, Eslob, Msool, Modh, NeedSupport) VALUES " &
              "(1, 1, 1, 1, 'تدريب القادة', 'إجراء', 'تدريب', 'ورشة', 'المدير', 'شهر', 1), (2, 1, 1, 2, 'مجتمع تعلم', 'مبادرة', 'تجهيزات', 'لقاء', 'الوكيل', 'شهر', 0), (3, 1, 3, 0, 'صيانة', 'إجراء', '', '', 'المدير', 'شهر', 1);")
    End Sub

    Private Shared Function Column(grid As DataGridView, i As Integer) As String()
        ' Convert.ToString turns an empty cell's Nothing into "", so a missing value compares as
        ' an empty string.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) Convert.ToString(r.Cells(i).Value)).ToArray()
    End Function

    <Fact>
    Public Sub Emp_AddsUpdatesAndClears()
        ' This employee belongs to school 2. The grid listing only the two names added below shows
        ' that the screen lists school 1 alone.
        Query("INSERT INTO employees (empName, empJob, school_id) VALUES ('من مدرسة أخرى', 'معلم', 2);")
        Dim f = Open(New F_Emp())
        f.TxT_empName.Text = "خالد"
        f.Cmb_empJob.Text = "معلم"
        f.Btn_save.PerformClick()
        f.TxT_empName.Text = "سعد"
        f.Cmb_empJob.Text = "إداري"
        f.Btn_save.PerformClick()
        Assert.Equal({"خالد", "سعد"}, Column(f.DataGridView1, 1))
        ' Clicking a row puts the screen into edit mode: save stays disabled until clear is
        ' pressed.
        SelectRow(f.DataGridView1, 1)
        Raise(f.DataGridView1, "OnClick")
        Assert.False(f.Btn_save.Enabled)
        ' Only the job changes; the updated row is then looked up by name.
        f.Cmb_empJob.Text = "وكيل الشؤون التعليمية"
        f.Butt_update.PerformClick()
        Assert.Equal("وكيل الشؤون التعليمية", Scalar("SELECT empJob FROM employees WHERE empName = 'سعد'"))
        ' Clear empties the name even after it was typed over, and it re-enables save.
        f.TxT_empName.Text = "س"
        f.Butt_clear.PerformClick()
        Assert.Equal("", f.TxT_empName.Text)
        Assert.True(f.Btn_save.Enabled)
    End Sub

    <Fact>
    Public Sub TwziaMoashrat_SavesTheChosenSupervisionDomain()
        ' Report rows for indicators 1 and 2 start in supervision domain 1. The save must move
        ' these rows along with tb_Moashrat_db.
        Query("INSERT INTO Rport_Quarinor_detales (Report_Quarinor_ID, Moashr_id, MJAL_Eshraf_id) VALUES (1, 1, 1), (1, 2, 1);")
        Dim f = Open(New F_TwziaMoashratToMgalEshraf())
        ' Each list is driven by its mouse-click event, which is raised after every selection.
        f.ListMgal.SelectedIndex = 0
        Raise(f.ListMgal, "OnMouseClick")
        f.ListBox_miyar.SelectedIndex = 0
        Raise(f.ListBox_miyar, "OnMouseClick")
        Assert.Equal({"1-1-1", "1-1-2"}, Column(f.DGV_Moashrat, 3))
        ' Column 5 is a combo column, and FormattedValue gives the displayed name for domain 1.
        Assert.Equal("الإشراف الإداري", f.DGV_Moashrat.Item(5, 0).FormattedValue)
        ' Picked as a user does: in the cell's drop-down, row after row, then on to another cell.
        For Each pick In {(Row:=0, Index:=2), (Row:=1, Index:=3)}
            ' Drop-down indices 2 and 3 give domains 2 and 3 to rows 0 and 1, as the asserts after
            ' the save show. Moving the current cell to column 4 ends each edit.
            f.DGV_Moashrat.CurrentCell = f.DGV_Moashrat.Item(5, pick.Row)
            f.DGV_Moashrat.BeginEdit(True)
            CType(f.DGV_Moashrat.EditingControl, ComboBox).SelectedIndex = pick.Index
            f.DGV_Moashrat.CurrentCell = f.DGV_Moashrat.Item(4, pick.Row)
        Next
        ' A drop-down opened and left without a pick keeps the row's area.
        f.DGV_Moashrat.CurrentCell = f.DGV_Moashrat.Item(5, 0)
        ' Row 0 must still save as domain 2 after this empty edit.
        f.DGV_Moashrat.BeginEdit(True)
        f.DGV_Moashrat.CurrentCell = f.DGV_Moashrat.Item(4, 0)
        f.Butt_save.PerformClick()
        ' Both tables receive the new domains in Moashr_id order: 2 for indicator 1 and 3 for
        ' indicator 2.
        Assert.Equal("2,3", Scalar("SELECT group_concat(MJAL_Eshraf_id) FROM (SELECT MJAL_Eshraf_id FROM tb_Moashrat_db WHERE Moashr_id IN (1, 2) ORDER BY Moashr_id)"))
        Assert.Equal("2,3", Scalar("SELECT group_concat(MJAL_Eshraf_id) FROM (SELECT MJAL_Eshraf_id FROM Rport_Quarinor_detales ORDER BY Moashr_id)"))
        ' The third supervision domain now lists '1-1-2', which was just moved there, and '4-1-1'.
        f.ListMgalEshraf.SelectedIndex = 2
        Raise(f.ListMgalEshraf, "OnMouseClick")
        Assert.Equal({"1-1-2", "4-1-1"}, Column(f.DGV_Moashrat, 3))
    End Sub

    <Fact>
    Public Sub AddProgram_AddsEditsDeletesAndPrintsAProcedure()
        Dim f = Open(New Frm_AddProgram())
        ' Domain, standard and indicator are picked from the top down. SelectionChangeCommitted is
        ' raised because setting SelectedIndex does not fire it; indicator index 1 turns out to be
        ' Moashr_id 2.
        f.ListBox_Mgal.SelectedIndex = 0
        f.ListBox_miyar.SelectedIndex = 0
        f.ComboBox_Moashr.SelectedIndex = 1
        Raise(f.ComboBox_Moashr, "OnSelectionChangeCommitted")
        f.TxT_procedureName.Text = "لقاء تنسيقي"
        ' With no type radio checked, save shows a prompt and adds nothing.
        f.Butt_save.PerformClick()
        Assert.Equal("فضلا يجب تحديد النوع  ", Messages.Last())
        ' RadioButton2 stores the type checked at the assert below. RadioButton1 is used for the
        ' second procedure.
        f.RadioButton2.Checked = True
        f.Butt_save.PerformClick()
        f.RadioButton1.Checked = True
        f.TxT_procedureName.Text = "توزيع المهام"
        f.Butt_save.PerformClick()
        Assert.Equal({"لقاء تنسيقي", "توزيع المهام"}, Column(f.DataGridView1, 1))
        Assert.Equal("مبادرة|2", Scalar("SELECT procedure_NoA || '|' || Moashr_id FROM Procedures_db WHERE procedureName = 'لقاء تنسيقي'"))
        ' The click loads row 1 so that the update writes Msool and Modh to that procedure.
        SelectRow(f.DataGridView1, 1)
        Raise(f.DataGridView1, "OnClick")
        f.TxT_Msool.Text = "الوكيل"
        f.Cmb_Modah.Text = "فصل دراسي"
        f.Butt_update.PerformClick()
        Assert.Equal("الوكيل|فصل دراسي", Scalar("SELECT Msool || '|' || Modh FROM Procedures_db WHERE procedureName = 'توزيع المهام'"))
        ' The row is selected again before printing, and the first printed row is the selected
        ' procedure.
        SelectRow(f.DataGridView1, 1)
        f.Butt_print.PerformClick()
        Assert.Equal("توزيع المهام", ReportTests.Shown().Item1.Rows(0).Cells("procedureName").Value)
        ' The click makes delete act on the selected row, leaving one of the two procedures.
        Raise(f.DataGridView1, "OnClick")
        f.Butt_delet.PerformClick()
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Procedures_db"))
    End Sub

    <Fact>
    Public Sub AddProcedures_TicksProceduresForAPlanIndicatorWithADuration()
        SeedPlan()
        ' Plan 2 has no indicators; it is used at the end to save from an empty grid.
        Query("INSERT INTO KOTH_Main (KOTH_Main_ID, KOTH_Name, school_id) VALUES (2, 'خطة بلا مؤشرات', 1);")
        Dim f = Open(New F_AddProcedures())
        f.ListBox_Koth_main.SelectedIndex = 0
        Raise(f.ListBox_Koth_main, "OnMouseClick")
        Assert.Equal("4", f.TxT_addMoashrat.Text)
        SelectRow(f.DGV_kothMoasher, 0)
        ' Clicking plan indicator 1 lists its two catalogue procedures with a tick column.
        Raise(f.DGV_kothMoasher, "OnMouseClick")
        Assert.Equal(2, f.DGV_Procedures.Rows.Count)
        f.DGV_Procedures.Rows(0).Cells("chkProgram").Value = True
        f.DGV_Procedures.Rows(1).Cells("chkProgram").Value = True
        f.Cmb_Modah.Text = "فصل دراسي"
        ' Save writes one KOTH_Procedures row per ticked procedure and stores the duration on plan
        ' indicator 1.
        f.Butt_save.PerformClick()
        Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM KOTH_Procedures WHERE Kotah_Moashrat_id = 1 AND KOTH_Main_id = 1"))
        Assert.Equal("فصل دراسي", Scalar("SELECT Modah FROM Koth_Moashrat WHERE Kotah_Moasher_ID = 1"))
        ' Unticking and saving again removes that procedure's row, so save matches the ticks
        ' rather than appending to them.
        f.DGV_Procedures.Rows(1).Cells("chkProgram").Value = False
        f.Butt_save.PerformClick()
        Assert.Equal("مجتمع تعلم", Scalar("SELECT group_concat(ProcedureName) FROM KOTH_Procedures"))
        ' With plan 2 selected the indicator grid is empty, and saving leaves the one existing row
        ' in place.
        f.ListBox_Koth_main.SelectedIndex = 1
        Raise(f.ListBox_Koth_main, "OnMouseClick")
        Assert.Equal(0, f.DGV_kothMoasher.Rows.Count)
        f.Butt_save.PerformClick()
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM KOTH_Procedures"))
    End Sub

    <Fact>
    Public Sub KothAnalysis_FiltersThePlanAndPrints()
        SeedPlan()
        Dim f = Open(New F_KothAnalysis())
        f.List_Kotah.SelectedIndex = 0
        Raise(f.List_Kotah, "OnMouseClick")
        ' The count box shows all four of the plan's indicators.
        Assert.Equal("4", f.TxT_addMosher.Text)
        ' Setting Text alone applies the filter. The first text keeps indicators 1 and 3, which
        ' share Priority_id 1; the second keeps indicator 2 by its level.
        f.CMBFilter2.Text = "عال"
        Assert.Equal({"1-1-1", "4-1-1"}, Column(f.DGV_kotahMoashrat, 2))
        f.CMBFilter2.Text = "التميز"
        Assert.Equal({"2-1-1"}, Column(f.DGV_kotahMoashrat, 2))
        ' Domain 1 keeps indicators 1 and 4, and the count box follows this filter.
        f.ListMgal.SelectedIndex = 0
        Raise(f.ListMgal, "OnMouseClick")
        Assert.Equal("2", f.TxT_addMosher.Text)
        ' The print holds all four indicators, whatever the filters show.
        f.Button1.PerformClick()
        Assert.Equal(4, ReportTests.Shown().Item1.Rows.Count)
    End Sub

    <Fact>
    Public Sub KothEditing_SavesTheTargetLevelAndDuration_RefusesWithoutAnIndicator_AndPrints()
        SeedProcedures()
        Dim f = Open(New F_Koth_Editing())
        f.List_Kotah.SelectedIndex = 0
        ' Saving before any indicator is clicked produces the single prompt.
        f.Butt_save.PerformClick()
        Assert.Equal("فضلا اختر المؤشر من الجدول واكمل البيانات المطلوبه", Messages.Single())
        SelectRow(f.DGV_kotahMoashrat, 0)
        ' A content click on cell (3, 0) loads plan indicator 1 into the edit boxes.
        Raise(f.DGV_kotahMoashrat, "OnCellContentClick", New DataGridViewCellEventArgs(3, 0))
        Assert.Equal("1-1-1", f.TxT_Rmz.Text)
        f.Cmb_Lavel_wanted.SelectedIndex = 1
        f.Cmb_Modah.Text = "عام دراسي"
        f.Butt_save.PerformClick()
        ' The expected level is read back from the combo rather than written out here.
        Assert.Equal(f.Cmb_Lavel_wanted.Text & "|عام دراسي", Scalar("SELECT Lavel_wanted || '|' || Modah FROM Koth_Moashrat WHERE Kotah_Moasher_ID = 1"))
        ' Clearing the duration and clicking the row again reloads the value saved in the
        ' database.
        f.Cmb_Modah.Text = ""
        Raise(f.DGV_kotahMoashrat, "OnCellContentClick", New DataGridViewCellEventArgs(3, 0))
        Assert.Equal("عام دراسي", f.Cmb_Modah.Text)
        f.Butt_print.PerformClick()
        Assert.Equal(5, ReportTests.Shown().Item1.Rows.Count)
        f.Butt_printMnsah.PerformClick()
        ' Item2 is searched for the School_name entry passed to the second print.
        Assert.Contains("School_name: مدرستي", ReportTests.Shown().Item2)
    End Sub

    <Fact>
    Public Sub KothEshrafAnalysis_WritesTheDomainRatiosAndPrints()
        SeedPlan()
        Dim f = Open(New F_KothEshrafAnalysis())
        f.List_Kotah.SelectedIndex = 0
        ' Button1 is clicked twice, and the table still holds exactly one row per domain. Domain 1
        ' has one weakness and one strength, giving 50 and 50. Domain 2 has one strength, giving 0
        ' and 100. Domain 3 has one weakness, giving 100 and 0.
        f.Button1.PerformClick()
        f.Button1.PerformClick()
        Dim rows = Query("SELECT MJAL_Eshraf_id, madl_Weaknesses, madl_Strengths FROM Mjalat_Analysis_Eshraf ORDER BY MJAL_Eshraf_id")
        Assert.Equal({"1:50:50", "2:0:100", "3:100:0"}, rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join(":", r.ItemArray)))
        Assert.Equal(3, f.DGV_kotahMoashrat.Rows.Count)
        f.Button2.PerformClick()
        ' The print covers the plan's four indicators.
        Assert.Equal(4, ReportTests.Shown().Item1.Rows.Count)
    End Sub

    <Fact>
    Public Sub KothEshrafAnalysis_ADomainWithNoIndicatorGetsZero()
        SeedPlan()
        ' All four indicators move to domain 1, which has two weaknesses and two strengths, giving
        ' 50 and 50. Domains 2 and 3 have no indicators and still get a row, with 0 and 0.
        Query("UPDATE Koth_Moashrat SET MJAL_Eshraf_id = 1;")
        Dim f = Open(New F_KothEshrafAnalysis())
        f.List_Kotah.SelectedIndex = 0
        f.Button1.PerformClick()
        Dim rows = Query("SELECT MJAL_Eshraf_id, madl_Weaknesses, madl_Strengths FROM Mjalat_Analysis_Eshraf ORDER BY MJAL_Eshraf_id")
        Assert.Equal({"1:50:50", "2:0:0", "3:0:0"}, rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join(":", r.ItemArray)))
        Assert.Equal(3, f.DGV_kotahMoashrat.Rows.Count)
    End Sub

    <Fact>
    Public Sub NeedSupport_SavesTheTickedProcedures()
        SeedProcedures()
        Dim f = Open(New F_NeedSupport())
        f.List_Kotah.SelectedIndex = 0
        ' Domain 1 lists both procedures of plan indicator 1, and the tick reflects NeedSupport,
        ' which is 1 for ID 1.
        f.ListMgalEshraf.SelectedIndex = 0
        Assert.Equal({"تدريب القادة", "مجتمع تعلم"}, Column(f.DGV_ProceduresEshraf, 2))
        Assert.True(CBool(f.DGV_ProceduresEshraf.Rows(0).Cells(3).Value))
        f.DGV_ProceduresEshraf.Rows(0).Cells(3).Value = False
        f.DGV_ProceduresEshraf.Rows(1).Cells(3).Value = True
        ' Save writes the ticks back, so ID 1 becomes 0 and ID 2 becomes 1.
        f.Butt_save.PerformClick()
        Assert.Equal("0|1", Scalar("SELECT group_concat(NeedSupport, '|') FROM KOTH_Procedures WHERE ID < 3"))
    End Sub

    <Fact>
    Public Sub KotahEshraf_EditsAProcedureWithItsElementAndPrints()
        SeedProcedures()
        Dim f = Open(New F_Kotah_Eshraf())
        f.List_Kotah.SelectedIndex = 0
        ' Only ID 1 is listed; ID 2, in the same domain, has NeedSupport 0.
        f.ListMgalEshraf.SelectedIndex = 0
        Assert.Equal({"تدريب القادة"}, Column(f.DGV_ProceduresEshraf, 5))
        SelectRow(f.DGV_ProceduresEshraf, 0)
        Raise(f.DGV_ProceduresEshraf, "OnMouseClick")
        ' Element index 1 is saved as Element_id 2.
        f.Cmb_Elements.SelectedIndex = 1
        f.TxT_Eslob.Text = "ورشة عمل"
        f.Butt_save.PerformClick()
        Assert.Equal("ورشة عمل|2", Scalar("SELECT Eslob || '|' || Element_id FROM KOTH_Procedures WHERE ID = 1"))
        ' The combo is reset before the click. The click reloads the procedure's saved element, so
        ' the second save keeps Element_id 2.
        f.Cmb_Elements.SelectedIndex = 0
        SelectRow(f.DGV_ProceduresEshraf, 0)
        Raise(f.DGV_ProceduresEshraf, "OnMouseClick")
        f.TxT_Msool.Text = "الوكيل"
        f.Butt_save.PerformClick()
        Assert.Equal("الوكيل|2", Scalar("SELECT Msool || '|' || Element_id FROM KOTH_Procedures WHERE ID = 1"))
        f.Butt_print.PerformClick()
        ' The print has two rows. The second row has no element, and Column reads it as "".
        Assert.Equal({"السجلات", ""}, Column(ReportTests.Shown().Item1, ReportTests.Shown().Item1.Columns("ElementName").Index))
    End Sub

    <Fact>
    Public Sub KotahMotabah_SavesTheFollowUpAndPrints()
        SeedProcedures()
        Dim f = Open(New F_Kotah_Motabah())
        f.List_Kotah.SelectedIndex = 0
        ' Domain 1 lists both procedures of indicator 1, including ID 2 with NeedSupport 0.
        f.ListMgal.SelectedIndex = 0
        Assert.Equal({"تدريب القادة", "مجتمع تعلم"}, Column(f.DataGridView1, 2))
        f.DataGridView1.Item(3, 0).Value = True
        f.DataGridView1.Item(4, 0).Value = "100"
        ' The single quotes check that the status text is stored exactly as typed.
        f.DataGridView1.Item(5, 0).Value = "تحقق 'جزئيا'"
        f.Butt_save.PerformClick()
        Assert.Equal("1|100|تحقق 'جزئيا'", Scalar("SELECT Do_program || '|' || DrgaT_engaz || '|' || HadF_status FROM KOTH_Procedures WHERE ID = 1"))
        f.btn_print.PerformClick()
        ' The print of the follow-up has five rows for this seed.
        Assert.Equal(5, ReportTests.Shown().Item1.Rows.Count)
    End Sub

    <Fact>
    Public Sub KotahMotabahEshraf_SavesTheNotesAndPrints()
        SeedProcedures()
        Dim f = Open(New F_Kotah_Motabah_Eshraf())
        f.List_Kotah.SelectedIndex = 0
        ' The third supervision domain lists only procedure ID 3.
        f.ListMgalEshraf.SelectedIndex = 2
        Assert.Equal({"صيانة"}, Column(f.DataGridView1, 3))
        SelectRow(f.DataGridView1, 0)
        Raise(f.DataGridView1, "OnClick")
        f.TxT_DAM_ligan.Text = "تمت المتابعة"
        f.TxT_DAM_mshref.Text = "يحتاج دعم"
        f.Butt_save.PerformClick()
        Assert.Equal("تمت المتابعة|يحتاج دعم", Scalar("SELECT DAM_ligan || '|' || DAM_mshref FROM KOTH_Procedures WHERE ID = 3"))
        f.Butt_printMjal.PerformClick()
        ' Printing the domain gives its one procedure.
        Assert.Equal(1, ReportTests.Shown().Item1.Rows.Count)
        ' ID 2 now needs support, so domain 1 lists it as row 1. Two saves on that row leave the
        ' second note, and ID 1 keeps no note, which ifnull turns into "".
        Query("UPDATE KOTH_Procedures SET NeedSupport = 1 WHERE ID = 2;")
        f.ListMgalEshraf.SelectedIndex = 0
        SelectRow(f.DataGridView1, 1)
        Raise(f.DataGridView1, "OnClick")
        f.TxT_DAM_ligan.Text = "أولى"
        f.Butt_save.PerformClick()
        f.TxT_DAM_ligan.Text = "ثانية"
        f.Butt_save.PerformClick()
        Assert.Equal("|ثانية", Scalar("SELECT group_concat(ifnull(DAM_ligan, ''), '|') FROM KOTH_Procedures WHERE ID < 3"))
    End Sub
End Class
