Imports TelbeTia

''' <summary>Reports, their indicators, plans, and copying report indicators into a plan.</summary>
Public Class PlanTests
    Inherits TestBase

    ''' <summary>
    ''' Seeds one report row straight into the table with school_id 1, so the indicator and plan
    ''' tests have a report to select. The name goes into the SQL text as a literal.
    ''' </summary>
    Private Sub AddReport(name As String)
        Query("INSERT INTO Rport_Quarinor_main (Report_Quarinor, Nsbah_school, Level_school, school_id) VALUES ('" & name & "', 70, 'التقدم', 1);")
    End Sub

    <Fact>
    Public Sub ReportMain_AddsAReportAndRefusesAnEmptyName()
        ' Add is clicked once with every field empty, and exactly one message must appear. This
        ' shows the report name is checked first and nothing further happens before it is given.
        Dim f = Open(New Frm_ReportMain())
        f.Btn_addReport.PerformClick()
        Assert.Equal("فضلا يجب كتابة مسمى التقرير الصادر من منصة التقويم", Messages.Single())
        f.Tx_Report_Quarinor.Text = "تقرير 1447"
        f.Tx_Nsbah_school.Text = "72.5"
        For Each t In {f.Tx_mgal_edarh_madl, f.Tx_mgal_Talem_madl, f.Tx_mgal_NwatgTalem_madl, f.Tx_mgal_biah_madl}
            t.Text = "70"
        Next
        f.Cmb_Level_school.Text = "التقدم"
        f.Btn_addReport.PerformClick()
        ' The text "72.5" must come back from the table as the number 72.5, so the form stores the
        ' value as numeric and not as its raw text.
        Assert.Equal(72.5, CDbl(Scalar("SELECT Nsbah_school FROM Rport_Quarinor_main WHERE Report_Quarinor = 'تقرير 1447'")))
        Assert.Equal(1, f.DGV_Reports.Rows.Count)
        ' Selecting the row alone is not enough: the grid's mouse click is raised too, because
        ' that event is what marks the report for the delete button.
        SelectRow(f.DGV_Reports, 0)
        Raise(f.DGV_Reports, "OnMouseClick")
        f.Btn_deletReport.PerformClick()
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Rport_Quarinor_main"))
    End Sub

    <Fact>
    Public Sub QuarinorReportAddMoashr_AddsIndicatorsWithTheirLevelsAndDeletesOne()
        AddReport("تقرير")
        Dim f = Open(New Frm_QuarinorReportAddMoashr())
        ' Add, delete and print are clicked with no report, indicator or row chosen, and
        ' Assert.Empty then requires that none of them showed any message.
        f.Btn_add.PerformClick()
        f.Butt_delet.PerformClick()
        f.DGV_Reports.ClearSelection()
        f.Butt_print.PerformClick()
        Assert.Empty(Messages)
        f.ListBox_Mgal2.SelectedIndex = 0
        f.ListBox_miyar2.SelectedIndex = 0
        SelectRow(f.DGV_Reports, 0)
        Raise(f.DGV_Reports, "OnMouseClick")
        ' Once the first domain and criterion are chosen and the report is clicked, the indicator
        ' grid lists the two indicators under that criterion.
        Assert.Equal(2, f.DGV_Moshr_db.Rows.Count)
        SelectRow(f.DGV_Moshr_db, 0)
        ' A non-numeric value is refused with a message before any row is written.
        f.TxT_NSBAH.Text = "أ"
        f.Btn_add.PerformClick()
        Assert.Equal("فضلا يجب كتابة نسبة المؤشر الموجودة في التقرير الصادر من منصة التقويم", Messages.Single())
        f.TxT_NSBAH.Text = "40"
        ' The level label follows the typed value before Add is clicked: 40 shows التهيئة here,
        ' and the table read below shows that 60 is stored as الانطلاق.
        Assert.Equal("التهيئة", f.LB_Level.Text)
        f.Btn_add.PerformClick()
        SelectRow(f.DGV_Moshr_db, 1)
        f.TxT_NSBAH.Text = "60"
        f.Btn_add.PerformClick()
        ' Choosing the same indicator again, this time with 61, is refused as already chosen, so
        ' each indicator appears at most once per report.
        SelectRow(f.DGV_Moshr_db, 1)
        f.TxT_NSBAH.Text = "61"
        f.Btn_add.PerformClick()
        Assert.Equal("  هذا المؤشر تم اختيارة مسبقاً", Messages.Last())
        ' Ordered by value, the rows are 40 then 60, which gives codes 1-1-1 then 1-1-2. The
        ' second row's level, الانطلاق, is the one worked out for 60.
        Dim rows = Query("SELECT Rmz, NSBH, Moashr_Level FROM Rport_Quarinor_detales ORDER BY NSBH")
        Assert.Equal({"1-1-1", "1-1-2"}, rows.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        Assert.Equal("الانطلاق", rows.Rows(1)(2))
        Assert.Equal(2, f.DGV_ReportMosher.Rows.Count)
        f.Butt_print.PerformClick()
        ' Print opens F_Report, and the shared helper reads its grid, which must hold both saved
        ' indicators.
        Assert.Equal(2, ReportTests.Shown().Item1.Rows.Count)
        SelectRow(f.DGV_ReportMosher, 0)
        f.Butt_delet.PerformClick()
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM Rport_Quarinor_detales"))
    End Sub

    <Fact>
    Public Sub KotahMain_AddsAPlanAndRefusesAnEmptyName()
        Dim f = Open(New Frm_KotahMain())
        f.Btn_save.PerformClick()
        ' An empty plan name is refused before anything is saved.
        Assert.Equal("فضلا يجب كتابة  مسمى للخطة", Messages.Single())
        f.Tx_KOTH_Name.Text = "خطة 1447"
        f.Cmb_Laval_ReportLast.Text = "التقدم"
        f.Cmb_Laval_NWTG.Text = "الانطلاق"
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' The save runs under ar-SA, whose default calendar in .NET is not Gregorian. The Finally
        ' block puts the thread culture back even if the save throws, so later tests keep their
        ' culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("ar-SA")
        Try
            f.Btn_save.PerformClick()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
        ' The stored date must equal the picker's date formatted yyyy/MM/dd with the invariant
        ' culture, so the saved text does not depend on the culture in force during the save.
        Assert.Equal("الانطلاق|" & f.DP_Date_Koth.Value.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture), Scalar("SELECT Laval_NWTG || '|' || Date_Koth FROM KOTH_Main WHERE KOTH_Name = 'خطة 1447'"))
        Assert.Equal(1, f.List_Kotah.Items.Count)
        f.List_Kotah.SelectedIndex = 0
        ' Raising the list's mouse click loads the selected plan into the fields, which the update
        ' button needs.
        Raise(f.List_Kotah, "OnMouseClick")
        f.Tx_KOTH_Name.Text = "خطة معدلة"
        f.Btn_update.PerformClick()
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM KOTH_Main WHERE KOTH_Name = 'خطة معدلة'"))
        ' After the update, the list shows the new name, so it is reloaded from the table.
        Assert.Equal("خطة معدلة", f.List_Kotah.GetItemText(f.List_Kotah.Items(0)))
        ' The click is raised again after the update so the delete acts on the reloaded plan.
        Raise(f.List_Kotah, "OnMouseClick")
        f.Btn_delet.PerformClick()
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM KOTH_Main"))
    End Sub

    <Fact>
    Public Sub KotahAddMoashrat_CopiesIndicatorsWithPrioritiesByLevelAndThreshold()
        AddReport("تقرير")
        Query("INSERT INTO KOTH_Main (KOTH_Name, school_id) VALUES ('خطة', 1);")
        ' Four indicators are seeded with values 30, 55, 70 and 90 and levels التهيئة, الانطلاق,
        ' الانطلاق and التميز; the priority expectations below rest on these numbers.
        Query("INSERT INTO Rport_Quarinor_detales (Report_Quarinor_ID, Moashr_id, Mgal_id, Miyar_id, MJAL_Eshraf_id, Rmz, Moashr_name, NSBH, Moashr_Level, school_id) VALUES " &
              "(1, 1, 1, 1, 1, '1-1-1', 'أ', 30, 'التهيئة', 1), (1, 2, 1, 1, 1, '1-1-2', 'ب', 55, 'الانطلاق', 1), (1, 3, 1, 2, 1, '1-2-1', 'ج', 70, 'الانطلاق', 1), (1, 4, 2, 3, 2, '2-1-1', 'د', 90, 'التميز', 1);")
        Dim f = Open(New Frm_KotahAddMoashrat())
        f.List_Kotah.SelectedIndex = 0
        f.List_Report.SelectedIndex = 0
        f.Tx_moadl.Text = ""
        f.Btn_AddMoashrarReportToKotah.PerformClick()
        ' An empty required rate is refused with a message, and nothing is copied.
        Assert.Equal("عفوا يجب إدخال رقم في معدل الأداء المطلوب لحتساب الاولوية", Messages.Single())
        f.Tx_moadl.Text = "60"
        f.Btn_AddMoashrarReportToKotah.PerformClick()
        Dim rows = Query("SELECT Moashr_id, Priority_id, Strengths_Weaknesses, Lavel_wanted FROM Koth_Moashrat ORDER BY Moashr_id")
        ' With the rate at 60, both 30 and 55 are below it and get priority 1. 70 is above it but
        ' still at الانطلاق, so it gets priority 2 and stays a weakness. 90 at التميز gets
        ' priority 3 and is a strength. Each wanted level is the one these rows pair with the
        ' current level.
        Assert.Equal({"1:1:ضعف:الانطلاق", "2:1:ضعف:التقدم", "3:2:ضعف:التقدم", "4:3:قوة:التطوير والإستدامة"},
                     rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join(":", r.ItemArray)))
        Assert.Equal(4, f.DGV_kotahMoashrat.Rows.Count)
        f.Btn_AddMoashrarReportToKotah.PerformClick()
        ' A second copy of the same report into the same plan is refused with a message.
        Assert.StartsWith("عفوا تم إضافة المؤشرات مسبقا", Messages.Last())
        f.Butt_deletALL.PerformClick()
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM Koth_Moashrat"))
    End Sub
End Class
