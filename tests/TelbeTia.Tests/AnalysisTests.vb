Imports ClosedXML.Excel
Imports TelbeTia

''' <summary>A report's analysis, its filters, its print and its export to .xlsx.</summary>
Public Class AnalysisTests
    Inherits TestBase

    ''' <summary>
    ''' Seeds report 1 for school 1, which is the school_id TestBase sets, then opens the analysis
    ''' screen under the main window. Selecting the first report loads its indicators. Both tests
    ''' start from this state.
    ''' </summary>
    Private Function OpenWithReport() As Frm_ReportAnalysis
        Query("INSERT INTO Rport_Quarinor_main (Report_Quarinor, school_id) VALUES ('تقرير أول', 1);")
        ' The three indicators are '1-1-1' at 80 in domain 1, and '2-1-1' at 45 and '2-2-1' at 60
        ' in domain 2. Each filter below keeps a different subset of these codes.
        Query("INSERT INTO Rport_Quarinor_detales (Report_Quarinor_ID, Moashr_id, Mgal_id, Miyar_id, Rmz, Moashr_name, NSBH, Moashr_Level, school_id) VALUES " &
              "(1, 1, 1, 1, '1-1-1', 'أ', 80, 'التميز', 1), (1, 4, 2, 3, '2-1-1', 'ب', 45, 'التهيئة', 1), (1, 5, 2, 4, '2-2-1', 'ج', 60, 'الانطلاق', 1);")
        Dim f = Open(New Frm_ReportAnalysis())
        f.ListBoxQuarinorREport.SelectedIndex = 0
        Return f
    End Function

    <Fact>
    Public Sub ReportAnalysis_FiltersByDomainAndLevelAndPrints()
        Dim f = OpenWithReport()
        Assert.Equal("3", f.TxT_addMosher.Text)
        ' The second domain leaves only the two domain-2 rows.
        f.ListBox_Mgal2.SelectedIndex = 1
        Assert.Equal({"2-1-1", "2-2-1"}, f.DGV_ReportMosher.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
        ' A level button replaces the domain filter rather than narrowing it. Btn_Tmyz returns
        ' '1-1-1' from domain 1 even though domain 2 was selected, and Btn_Thyah then keeps only
        ' the row at 45.
        f.Btn_Tmyz.PerformClick()
        Assert.Equal("1-1-1", f.DGV_ReportMosher.Rows.Cast(Of DataGridViewRow).Single().Cells(0).Value)
        f.Btn_Thyah.PerformClick()
        Assert.Equal("2-1-1", f.DGV_ReportMosher.Rows.Cast(Of DataGridViewRow).Single().Cells(0).Value)
        ' The print holds all three rows, not the one left in the grid, so printing ignores the
        ' grid's filters.
        f.Btn_Print_1.PerformClick()
        Assert.Equal(3, ReportTests.Shown().Item1.Rows.Count)
    End Sub

    <Fact>
    Public Sub ReportAnalysis_ExportsTheReportToXlsx_AndReplacesAnExistingFileOnlyAfterYes()
        Dim f = OpenWithReport()
        ' The folder is set on the dialog beforehand and OnDialog answers OK, so the export writes
        ' into this test's folder.
        f.FolderBrowserDialog1.SelectedPath = Folder
        OnDialog = Sub(d) d.DialogResult = DialogResult.OK
        f.Btn_ExportExcel.PerformClick()
        ' The file is named after the report title, with .xlsx added.
        Dim file = Path.Combine(Folder, "تقرير أول.xlsx")
        Using book As New XLWorkbook(file)
            Dim sheet = book.Worksheet(1)
            Assert.True(sheet.RightToLeft)
            Assert.Equal({"الرمز", "المؤشر", "المعدل", "المستوى"}, Enumerable.Range(1, 4).Select(Function(c) sheet.Cell(1, c).GetString()))
            ' The sheet rows are not in code order: '1-1-1', the row at 80, is written last, as
            ' sheet row 4.
            Assert.Equal({"2-1-1", "2-2-1", "1-1-1"}, Enumerable.Range(2, 3).Select(Function(r) sheet.Cell(r, 1).GetString()))
            Assert.Equal(80.0, sheet.Cell(4, 3).GetDouble())
        End Using
        Assert.Equal("تمت عملية تصدير البيانات الى اكسل بنجاح", Messages.Last())
        ' Changing a code in the database lets the next checks tell whether the file on disk was
        ' rewritten. The cell reads '1-1-1' if the file was kept and 'X' if it was replaced.
        Query("UPDATE Rport_Quarinor_detales SET Rmz = 'X' WHERE Rmz = '1-1-1';")
        ' The export now finds the file and asks whether to delete it. Answering No must leave the
        ' old file as it was.
        Answers.Enqueue(DialogResult.No)
        f.Btn_ExportExcel.PerformClick()
        Assert.Equal("الملف موجود مسبقا هل تريد حذفه", Messages.Last())
        Using book As New XLWorkbook(file)
            Assert.Equal("1-1-1", book.Worksheet(1).Cell(4, 1).GetString())
        End Using
        ' Answers is empty, so the box gets the default Yes and this export replaces the file.
        f.Btn_ExportExcel.PerformClick()
        Using book As New XLWorkbook(file)
            Assert.Equal("X", book.Worksheet(1).Cell(4, 1).GetString())
        End Using
    End Sub
End Class
