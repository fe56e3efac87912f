''' <summary>
''' Lets the user attach indicators, each with a percentage and a level, to a saved report of the
''' current school, and then remove or print them. Two lists pick a domain and then a standard, and
''' together they filter the indicator grid. The reports grid lists the school's reports, and its
''' selected row drives the details grid. Adding copies the selected indicator row, plus the typed
''' percentage and level, into Rport_Quarinor_detales and then reloads the details grid. The
''' percentage box fills in the level as the user types.
''' </summary>
Public Class Frm_QuarinorReportAddMoashr

    Private Sub DGV_ReportsLaod()
        Dim dt As New DataTable
        ' Binds the table directly, unlike the other grids, which are filled cell by cell; column
        ' 0 holds Report_Quarinor_ID, and the details, add and print code all read that column
        ' from the selected row.
        dt = readData("SELECT Report_Quarinor_ID ,Report_Quarinor,Nsbah_school,Level_school,Report_date,TypeQuarinor,mgal_edarh_madl, mgal_edarh_level,mgal_Talem_madl,mgal_Talem_level, mgal_NwatgTalem_madl, mgal_NwatgTalem_level,mgal_biah_madl, mgal_biah_level  From Rport_Quarinor_main WHERE school_id=" & school_id & "")
        DGV_Reports.DataSource = dt
    End Sub
    Private Sub lodDataGridview()
        Try

            Dim dt As New DataTable
            ' The query selects eight columns, but only the first six (ids, Rmz and name_m_a_m)
            ' are copied. Btn_add_Click relies on this column order when it builds its insert.
            dt = readData("SELECT Moashr_id, Mgal_id, Miyar_id,MJAL_Eshraf_id, Rmz, name_m_a_m, Mjal_name, Mayar_name FROM ALL_Moasher WHERE (((ALL_Moasher.Mgal_id)=" & ListBox_Mgal2.SelectedValue & ") AND ((ALL_Moasher.Miyar_id)=" & ListBox_miyar2.SelectedValue & "));")
            DGV_Moshr_db.Rows.Clear()
            For p = 0 To dt.Rows.Count - 1
                DGV_Moshr_db.Rows.Add()
                DGV_Moshr_db.Item(0, p).Value = dt.Rows(p).Item(0)
                DGV_Moshr_db.Item(1, p).Value = dt.Rows(p).Item(1)
                DGV_Moshr_db.Item(2, p).Value = dt.Rows(p).Item(2)
                DGV_Moshr_db.Item(3, p).Value = dt.Rows(p).Item(3)
                DGV_Moshr_db.Item(4, p).Value = dt.Rows(p).Item(4)
                DGV_Moshr_db.Item(5, p).Value = dt.Rows(p).Item(5)
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lodDataGridview2()
        Try
            Dim dt As New DataTable
            ' Needs a selected report row; with none, SelectedRows(0) throws and the catch leaves
            ' the grid as it was. Rows come back sorted by NSBH in ascending order.
            dt = readData("SELECT Rep_Quarinor_detales_id, Moashr_id ,Mgal_id , Miyar_id ,Rmz,Moashr_name ,NSBH ,Moashr_Level FROM Rport_Quarinor_detales WHERE Report_Quarinor_ID=" & DGV_Reports.Item(0, DGV_Reports.SelectedRows(0).Index).Value & " ORDER BY NSBH;")
            DGV_ReportMosher.Rows.Clear()
            ' Shows how many indicators the selected report already holds.
            TxT_addMosher.Text = dt.Rows.Count
            For p = 0 To dt.Rows.Count - 1
                DGV_ReportMosher.Rows.Add()
                DGV_ReportMosher.Item(0, p).Value = dt.Rows(p).Item(0)
                DGV_ReportMosher.Item(1, p).Value = dt.Rows(p).Item(1)
                DGV_ReportMosher.Item(2, p).Value = dt.Rows(p).Item(2)
                DGV_ReportMosher.Item(3, p).Value = dt.Rows(p).Item(3)
                DGV_ReportMosher.Item(4, p).Value = dt.Rows(p).Item(4)
                DGV_ReportMosher.Item(5, p).Value = dt.Rows(p).Item(5)
                DGV_ReportMosher.Item(6, p).Value = dt.Rows(p).Item(6)
                DGV_ReportMosher.Item(7, p).Value = dt.Rows(p).Item(7)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Frm_QuarinorReportAddMoashr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Squary As String

        Squary = "SELECT MJAL_db.Mjal_id, MJAL_db.Mjal_name FROM MJAL_db;"
        ' The domain list must be filled first, because the standard query reads its
        ' SelectedValue, and lodDataGridview then reads both lists.
        fillListBox(ListBox_Mgal2, "Mjal_name", "Mjal_id", Squary)
        Squary = "SELECT MAYAR_db.Mayar_id, MAYAR_db.Mayar_name, MAYAR_db.Mgal_id FROM MAYAR_db WHERE (((MAYAR_db.Mgal_id)=" & ListBox_Mgal2.SelectedValue & "));"
        fillListBox(ListBox_miyar2, "Mayar_name", "Mayar_id", Squary)
        DGV_ReportsLaod()
        lodDataGridview()
        ' Runs last, after the reports grid is bound, so a selected report row can exist.
        lodDataGridview2()
    End Sub


    Private Sub Btn_add_Click(sender As Object, e As EventArgs) Handles Btn_add.Click
        Dim row As Integer
        If DGV_Moshr_db.SelectedRows.Count = 0 OrElse DGV_Reports.SelectedRows.Count = 0 Then Exit Sub
        row = DGV_Moshr_db.SelectedRows(0).Index
        If Not IsNumeric(TxT_NSBAH.Text) Then
            MessageBox.Show("فضلا يجب كتابة نسبة المؤشر الموجودة في التقرير الصادر من منصة التقويم", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Exit Sub
        End If
        If LB_Level.Text = String.Empty Then
            MessageBox.Show("فضلا يجب إختيار مستوى المؤشر الموجودة في التقرير الصادر من منصة التقويم", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Exit Sub
        End If

        ' Only inserts if the indicator is not already in the selected report, so each indicator
        ' appears at most once per report.
        If Serch_Count_Table("SELECT Moashr_id FROM Rport_Quarinor_detales WHERE  Moashr_id =" & DGV_Moshr_db(0, row).Value & " AND Report_Quarinor_ID=" & DGV_Reports(0, DGV_Reports.SelectedRows(0).Index).Value & ";") = False Then

            ' The percentage was checked above to be a number before it goes through CDbl.
            InsertData("INSERT INTO Rport_Quarinor_detales (Report_Quarinor_ID, Moashr_id ,Mgal_id ,Miyar_id ,MJAL_Eshraf_id,Rmz ,Moashr_name ,NSBH ,Moashr_Level,school_id ) values (" & DGV_Reports(0, DGV_Reports.SelectedRows(0).Index).Value & "," & DGV_Moshr_db(0, row).Value & "," & DGV_Moshr_db(1, row).Value & "," & DGV_Moshr_db(2, row).Value & "," & DGV_Moshr_db(3, row).Value & ",'" & Replace(DGV_Moshr_db(4, row).Value & "", "'", "''") & "','" & Replace(DGV_Moshr_db(5, row).Value & "", "'", "''") & "'," & CDbl(TxT_NSBAH.Text) & ",'" & LB_Level.Text & "'," & school_id & ")")
            lodDataGridview2()
            ' Clearing the text fires TextChanged, which exits on a box with no number, so the
            ' level is reset separately below.
            TxT_NSBAH.Text = String.Empty
            LB_Level.SelectedIndex = -1
        Else
            MessageBox.Show("  هذا المؤشر تم اختيارة مسبقاً", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
        End If
    End Sub

    Private Sub Butt_delet_Click(sender As Object, e As EventArgs) Handles Butt_delet.Click
        Dim row As Integer
        Dim Sql As String
        If DGV_ReportMosher.SelectedRows.Count = 0 Then Exit Sub
        row = DGV_ReportMosher.SelectedRows(0).Index
        ' Column 0 of the details grid holds Rep_Quarinor_detales_id, so only the one selected
        ' detail row is removed.
        Sql = "DELETE * FROM Rport_Quarinor_detales WHERE (((Rep_Quarinor_detales_id) =" & DGV_ReportMosher(0, row).Value & "));"
        If MessageBox.Show("هل أنت متأكد أنك تريد حذف  السجل الحالي     ", "تنبية !", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
            ' The row is deleted only after the user confirms, and the grid is then reloaded to
            ' show the change.
            DeletData(Sql)
            lodDataGridview2()
        End If
    End Sub

    Private Sub DGV_Reports_MouseClick(sender As Object, e As MouseEventArgs) Handles DGV_Reports.MouseClick
        If DGV_Reports.Rows.Count = 0 Then Exit Sub
        ' Each click on the reports grid reloads the details for whichever report row is then
        ' selected.
        lodDataGridview2()
    End Sub

    Private Sub ListBox_Mgal2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_Mgal2.SelectedIndexChanged
        Dim Squary As String
        Try
            Squary = "SELECT MAYAR_db.Mayar_id, MAYAR_db.Mayar_name, MAYAR_db.Mgal_id FROM MAYAR_db WHERE (((MAYAR_db.Mgal_id)=" & ListBox_Mgal2.SelectedValue & "));"
            ' Refills the standards for the new domain before reloading the indicator grid,
            ' because that grid filters on both lists.
            fillListBox(ListBox_miyar2, "Mayar_name", "Mayar_id", Squary)
            lodDataGridview()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ListBox_miyar2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox_miyar2.SelectedIndexChanged
        lodDataGridview()
    End Sub

    Private Sub Butt_print_Click(sender As Object, e As EventArgs) Handles Butt_print.Click
        Dim row As Integer
        If DGV_Reports.SelectedRows.Count = 0 Then Exit Sub
        row = DGV_Reports.SelectedRows(0).Index
        ' Prints the selected report's rows from Sql_ReportQuarinor, ordered by NSBH like the
        ' details grid, using the named rdlc layout.
        MyPrintReport("SELECT * From Sql_ReportQuarinor WHERE (((Report_Quarinor_ID) =" & DGV_Reports(0, row).Value & ")) ORDER BY NSBH;", "Rep_mosher_tableQuarinor.rdlc")
    End Sub

    Private Sub TxT_NSBAH_TextChanged(sender As Object, e As EventArgs) Handles TxT_NSBAH.TextChanged
        If Not IsNumeric(TxT_NSBAH.Text) Then Exit Sub
        Dim nsbah As Double
        ' The text is converted to Double implicitly; text that is not a number has left above.
        nsbah = TxT_NSBAH.Text
        ' Maps the percentage to a level: 40 gives the first label and 60 the second. A value
        ' above 75, such as 80, leaves LB_Level unchanged, so Btn_add_Click's empty-level check
        ' may still block the insert.
        If nsbah <= 50 Then
            LB_Level.Text = "التهيئة"
        End If
        If nsbah > 50 And nsbah <= 75 Then
            LB_Level.Text = "الانطلاق"
        End If

    End Sub
End Class
