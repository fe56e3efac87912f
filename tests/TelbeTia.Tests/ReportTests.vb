Imports TelbeTia

''' <summary>The reports: F_Report shows each report that a print button names.</summary>
Public Class ReportTests
    Inherits TestBase

    ''' <summary>The grid of the report that F_Report shows now, and the parameters' text.</summary>
    Friend Shared Function Shown() As Tuple(Of DataGridView, String)
        Dim viewer = Forms.F_Report.ReportViewer1
        ' Single requires exactly one grid and one label among the viewer's controls, and throws
        ' otherwise. The label text holds the parameters as "name: value" pairs.
        Return Tuple.Create(viewer.Controls.OfType(Of DataGridView).Single(), viewer.Controls.OfType(Of Label).Single().Text)
    End Function

    <Theory>
    <InlineData("Rep_schoolData.rdlc")> <InlineData("Rep_mosher_tableQuarinor.rdlc")> <InlineData("Report1.rdlc")>
    <InlineData("Rep_Program.rdlc")> <InlineData("Rep_KothAnalysis.rdlc")> <InlineData("Rep_cardKotah.rdlc")>
    <InlineData("Rep_cardKotah2.rdlc")> <InlineData("Rep_KothEshrafAnalysis.rdlc")> <InlineData("KothEshrafReport.rdlc")>
    <InlineData("Rep_cardKotah_Mtabah.rdlc")> <InlineData("KothEshrafMtabahReport.rdlc")>
    Public Sub EveryReport_LoadsWithTheParametersThatF_ReportSets(report As String)
        ' The school data is loaded first so the report parameters have values to show.
        Module_fun.School_data_Loud()
        Module_fun.MyPrintReport("SELECT * FROM Schools;", report)
        Dim r = Shown()
        Assert.NotEqual(0, r.Item1.Columns.Count)
        ' Every report must receive the school name and manager parameters, filled with the
        ' default school's values.
        Assert.Contains("School_name: مدرستي", r.Item2)
        Assert.Contains("Mdeer: مدير المدرسة", r.Item2)
    End Sub

    <Fact>
    Public Sub School_LoadsSavesAfterYesAndPrints()
        Dim f = Open(New F_School())
        Assert.Equal("مدرستي", f.TxT_schoolName.Text)
        f.TxT_schoolName.Text = "مدرسة النور"
        f.TxT_number_wzarh.Text = "123456"
        ' The queued No answers the save prompt, so the first save leaves the stored name
        ' unchanged. The second save, with nothing queued, writes the new name.
        Answers.Enqueue(DialogResult.No)
        f.Butt_save.PerformClick()
        Assert.Equal("مدرستي", Scalar("SELECT schoolName FROM Schools"))
        f.Butt_save.PerformClick()
        Assert.Equal("مدرسة النور", Scalar("SELECT schoolName FROM Schools"))
        ' Saving also updates the name held in MyVariables that other forms read.
        Assert.Equal("مدرسة النور", MyVariables.School_name_v)
        f.Butt_print.PerformClick()
        Dim r = Shown()
        ' The printed grid shows the saved ministry number, and the label shows the new school
        ' name.
        Assert.Equal("123456", r.Item1.Rows(0).Cells("number_wzarh").Value)
        Assert.Contains("School_name: مدرسة النور", r.Item2)
    End Sub
End Class
