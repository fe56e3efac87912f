Imports TelbeTia

''' <summary>The typed datasets: a TableAdapter of the program fills its typed table from the local database.</summary>
Public Class DataSetTests
    Inherits TestBase

    <Fact>
    Public Sub Sql_Koth_MoashratTableAdapter_FillsItsTypedTable()
        ' The inserted rows carry only ids. The adapter's query must supply Mjal_name and
        ' PriorityName for domain 2 and priority 3 from the seeded database.
        Query("INSERT INTO KOTH_Main (KOTH_Main_ID, KOTH_Name, school_id) VALUES (1, 'خطة', 1);" &
              "INSERT INTO Koth_Moashrat (koth_main_id, MJAL_Eshraf_id, Mgal_id, Miyar_id, Moashr_id, Rmz, MoashrName, Lavel_now, Nsbah_moasher, Priority_id, Strengths_Weaknesses) VALUES " &
              "(1, 1, 1, 1, 1, '1-1-1', 'أ', 'التهيئة', 30, 1, 'ضعف'), (1, 2, 2, 3, 4, '2-1-1', 'ب', 'التميز', 90.5, 3, 'قوة');")
        Dim data As New Quarinor_mainDataSet()
        Dim adapter As New Quarinor_mainDataSetTableAdapters.Sql_Koth_MoashratTableAdapter()
        ' Fill returns the number of rows it loaded, which is 2 here.
        Assert.Equal(2, adapter.Fill(data.Sql_Koth_Moashrat))
        Dim second = data.Sql_Koth_Moashrat.Single(Function(r) r.Rmz = "2-1-1")
        Assert.Equal("التعليم والتعلم", second.Mjal_name)
        Assert.Equal("منخفظ", second.PriorityName)
        ' 90.5 comes back as a Double, so the typed column keeps the fraction.
        Assert.Equal(90.5, second.Nsbah_moasher)
    End Sub
End Class
