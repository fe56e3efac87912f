''' <summary>
''' Lets the user pick a plan from List_Kotah and a report from List_Report, then copies each
''' indicator row of that report into Koth_Moashrat for the plan, giving it a Priority_id and a
''' strength or weakness marker based on its level and its NSBH value. On load, both lists are
''' filled with rows for the current school_id. The grid always shows the selected plan and is
''' rebuilt by laodDGVAll after each add, delete or plan change. Adding is refused once the plan has
''' any indicators, so after report data changes the user must delete everything with Butt_deletALL
''' and add again.
''' </summary>
Public Class Frm_KotahAddMoashrat

    ''' <summary>
    ''' Builds and runs the indicator query for the report chosen in List_Report, ordered by NSBH.
    ''' The resulting table is kept only in a local variable.
    ''' </summary>
    Private Sub DGV_ReportsLaod()
        Dim GetReports As String
        GetReports = "SELECT Rep_Quarinor_detales_id, Moashr_id ,Mgal_id , Miyar_id ,MJAL_Eshraf_id,Rmz,Moashr_name ,NSBH ,Moashr_Level FROM Rport_Quarinor_detales " _
            & "WHERE Report_Quarinor_ID=" &
                    List_Report.SelectedValue & " ORDER BY NSBH;"
        Dim DTrep As New DataTable
        DTrep = readData(GetReports)
    End Sub


    Private Sub Frm_KotahAddMoashrat_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            ' Each list shows the name column and carries the ID column as SelectedValue. The
            ' other handlers splice that SelectedValue into their SQL.
            Call fillListBox(List_Kotah, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main.KOTH_Main_ID, KOTH_Main.KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")
            Call fillListBox(List_Report, "Report_Quarinor", "Report_Quarinor_ID", "SELECT Report_Quarinor_ID, Report_Quarinor FROM Rport_Quarinor_main WHERE (((school_id)=" & school_id & "));")
            DGV_ReportsLaod()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub List_Report_SelectedIndexChanged(sender As Object, e As EventArgs) Handles List_Report.SelectedIndexChanged
        Try
            Call DGV_ReportsLaod()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' dtRep_MoasherList is read by column position further down: 0 MJAL_Eshraf_id, 1 Mgal_id, 2
    ''' Miyar_id, 3 Moashr_id, 4 Rmz, 5 Moashr_name, 6 NSBH, 7 Moashr_Level. Reordering this SELECT
    ''' would shift every value in the inserts.
    ''' </summary>
    Private Sub Btn_AddMoashrarReportToKotah_Click(sender As Object, e As EventArgs) Handles Btn_AddMoashrarReportToKotah.Click
        Dim dtRep_MoasherList As New DataTable
        dtRep_MoasherList = readData("SELECT MJAL_Eshraf_id, Mgal_id, Miyar_id, Moashr_id, Rmz, Moashr_name,NSBH,Moashr_Level FROM Rport_Quarinor_detales " _
       & "WHERE (((Rport_Quarinor_detales.Report_Quarinor_ID)=" &
                 List_Report.SelectedValue & ")) ORDER BY NSBH ;")
        ' This is a whole-plan guard. If the plan already has any indicator rows, nothing is
        ' added, even if the report differs from the one used before.
        If Serch_Count_Table("SELECT * FROM Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & "") Then
            'تم اضافة المؤشرات الى الخطة 
            MsgBox("عفوا تم إضافة المؤشرات مسبقا  إذا تم تعديل في بيانات التقرير  احذف جميع المؤشرات وأعد إضافتها من جديد", my_msgInfo_Style, my_msgCaption)
            Exit Sub

        End If
        ' The threshold must be numeric because CDbl(Tx_moadl.Text) below is compared with NSBH
        ' for rows at the "الانطلاق" level.
        If Tx_moadl.Text.Length = 0 Or IsNumeric(Tx_moadl.Text) = False Then
            MsgBox("عفوا يجب إدخال رقم في معدل الأداء المطلوب لحتساب الاولوية", my_msgInfo_Style, my_msgCaption)
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor
        ' Every branch repeats the Moashr_id check before inserting, so a Moashr_id that appears
        ' twice in the report is written only once.
        For i As Integer = 0 To dtRep_MoasherList.Rows.Count - 1
            'التهيئة  Moashr_Level
            If dtRep_MoasherList.Rows(i)(7) = "التهيئة" Then

                If Serch_Count_Table("SELECT * FROM Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & " AND Moashr_id =" & dtRep_MoasherList.Rows(i)(3) & "") = False Then
                    Call InsertData2("INSERT INTO Koth_Moashrat (koth_main_id, MJAL_Eshraf_id, Mgal_id,Miyar_id, Moashr_id, Rmz, MoashrName, Nsbah_moasher, Lavel_now,Lavel_wanted ,Priority_id, " _
                                       & "Strengths_Weaknesses, school_id ) values (" &
                    List_Kotah.SelectedValue & "," & dtRep_MoasherList.Rows(i)(0) & "," & dtRep_MoasherList.Rows(i)(1) & "," & dtRep_MoasherList.Rows(i)(2) & "," &
                    dtRep_MoasherList.Rows(i)(3) & ",'" & SqlText(dtRep_MoasherList.Rows(i)(4)) & "','" & SqlText(dtRep_MoasherList.Rows(i)(5)) & "','" &
                    SqlText(dtRep_MoasherList.Rows(i)(6)) & "','" & SqlText(dtRep_MoasherList.Rows(i)(7)) & "','" & SqlText(LevelWant(dtRep_MoasherList.Rows(i)(7))) & "',1,'ضعف'," & school_id & " )")
                End If

            ElseIf dtRep_MoasherList.Rows(i)(7) = "الانطلاق" Then
                ' With Tx_moadl = 70, NSBH 55 gives Priority_id 1, while NSBH 70 or 80 gives
                ' Priority_id 2. Both are stored with the weakness marker 'ضعف'. The comparison is
                ' strict, so a value equal to the threshold falls into the Else branch.
                If dtRep_MoasherList.Rows(i)(6) < CDbl(Tx_moadl.Text) Then
                    If Serch_Count_Table("SELECT * FROM Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & " AND Moashr_id =" & dtRep_MoasherList.Rows(i)(3) & "") = False Then
                        Call InsertData2("INSERT INTO Koth_Moashrat (koth_main_id, MJAL_Eshraf_id, Mgal_id,Miyar_id, Moashr_id, Rmz, MoashrName, Nsbah_moasher, Lavel_now,Lavel_wanted, Priority_id, " _
                                         & "Strengths_Weaknesses, school_id ) values (" &
                                         List_Kotah.SelectedValue & "," & dtRep_MoasherList.Rows(i)(0) & "," & dtRep_MoasherList.Rows(i)(1) & "," & dtRep_MoasherList.Rows(i)(2) & "," &
                                         dtRep_MoasherList.Rows(i)(3) & ",'" & SqlText(dtRep_MoasherList.Rows(i)(4)) & "','" & SqlText(dtRep_MoasherList.Rows(i)(5)) & "','" &
                                         SqlText(dtRep_MoasherList.Rows(i)(6)) & "','" & SqlText(dtRep_MoasherList.Rows(i)(7)) & "','" & SqlText(LevelWant(dtRep_MoasherList.Rows(i)(7))) & "',1,'ضعف'," & school_id & " )")
                    End If

                Else
                    If Serch_Count_Table("SELECT * FROM Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & " AND Moashr_id =" & dtRep_MoasherList.Rows(i)(3) & "") = False Then
                        Call InsertData2("INSERT INTO Koth_Moashrat (koth_main_id, MJAL_Eshraf_id, Mgal_id,Miyar_id, Moashr_id, Rmz, MoashrName, Nsbah_moasher, Lavel_now,Lavel_wanted, Priority_id, " _
                                         & "Strengths_Weaknesses, school_id ) values (" &
                            List_Kotah.SelectedValue & "," & dtRep_MoasherList.Rows(i)(0) & "," & dtRep_MoasherList.Rows(i)(1) & "," & dtRep_MoasherList.Rows(i)(2) & "," &
                            dtRep_MoasherList.Rows(i)(3) & ",'" & SqlText(dtRep_MoasherList.Rows(i)(4)) & "','" & SqlText(dtRep_MoasherList.Rows(i)(5)) & "','" &
                            SqlText(dtRep_MoasherList.Rows(i)(6)) & "','" & SqlText(dtRep_MoasherList.Rows(i)(7)) & "','" & SqlText(LevelWant(dtRep_MoasherList.Rows(i)(7))) & "',2,'ضعف'," & school_id & " )")
                    End If


                End If
            Else
                ' Any level other than the two matched above, including an empty or unexpected
                ' one, is stored as Priority_id 3 with the strength marker 'قوة'. Tx_moadl is
                ' ignored for these rows.
                If Serch_Count_Table("SELECT * FROM Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & " AND Moashr_id =" & dtRep_MoasherList.Rows(i)(3) & "") = False Then
                    Call InsertData2("INSERT INTO Koth_Moashrat (koth_main_id, MJAL_Eshraf_id, Mgal_id,Miyar_id, Moashr_id, Rmz, MoashrName, Nsbah_moasher, Lavel_now,Lavel_wanted, Priority_id, " _
                                     & "Strengths_Weaknesses, school_id ) values (" &
                        List_Kotah.SelectedValue & "," & dtRep_MoasherList.Rows(i)(0) & "," & dtRep_MoasherList.Rows(i)(1) & "," & dtRep_MoasherList.Rows(i)(2) & "," &
                        dtRep_MoasherList.Rows(i)(3) & ",'" & SqlText(dtRep_MoasherList.Rows(i)(4)) & "','" & SqlText(dtRep_MoasherList.Rows(i)(5)) & "','" &
                        SqlText(dtRep_MoasherList.Rows(i)(6)) & "','" & SqlText(dtRep_MoasherList.Rows(i)(7)) & "','" & SqlText(LevelWant(dtRep_MoasherList.Rows(i)(7))) & "',3,'قوة'," & school_id & " )")
                End If
            End If
        Next
        Me.Cursor = Cursors.Default
        MsgBox(" تم توزيع كامل المؤشرات للخطة المختارة", my_msgInfo_Style, my_msgCaption)
        ' The grid is refreshed so the new rows appear, and TxT_addMosher shows their count.
        laodDGVAll("Mgal_id ,Miyar_id")
    End Sub
    ''' <summary>
    ''' ff is placed directly after ORDER BY, so callers must pass valid column names from
    ''' Sql_Koth_Moashrat. Every call here uses "Mgal_id ,Miyar_id". Columns are aliased to Arabic
    ''' headers for display.
    ''' </summary>
    Private Sub laodDGVAll(ff As String)
        Try
            Dim dt_KotahMoashrat As New DataTable
            dt_KotahMoashrat = readData("SELECT Mjal_name as [المجال],Mayar_name as [المعيار],Rmz as [رمز المؤشر],MoashrName as [المؤشر],Nsbah_moasher as [الأداء]," _
                                        & "Lavel_now as [المستوى],PriorityName as [الأولوية],Strengths_Weaknesses as [قوة/ضعف] FROM Sql_Koth_Moashrat WHERE koth_main_id=" &
                                        List_Kotah.SelectedValue & " ORDER BY " & ff & "; ")
            TxT_addMosher.Text = dt_KotahMoashrat.Rows.Count
            DGV_kotahMoashrat.DataSource = dt_KotahMoashrat

        Catch ex As Exception
            DGV_kotahMoashrat.DataSource = Nothing
            TxT_addMosher.Text = ""
        End Try

    End Sub

    Private Sub List_Kotah_SelectedIndexChanged(sender As Object, e As EventArgs) Handles List_Kotah.SelectedIndexChanged
        DGV_kotahMoashrat.DataSource = Nothing
        Call laodDGVAll("Mgal_id ,Miyar_id")
    End Sub

    Private Sub Butt_deletALL_Click(sender As Object, e As EventArgs) Handles Butt_deletALL.Click
        Dim MyAns As Integer = MsgBox("هل أنت متأكد أنك تريد حذف  جميع المؤشرات التي تم إضافتها للخطة سوف تفقد أي برامج أو إجراءات تم عملها ", my_msgQuestion_Style, "تنبية !")
        If MyAns = vbYes Then
            ' Indicators are deleted first, then the plan's KOTH_Procedures rows, as the
            ' confirmation message warns. Together these clear the plan so the add button's
            ' whole-plan guard no longer blocks it.
            DeletData("DELETE * FROM Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & ";")
            DeletData("DELETE * FROM KOTH_Procedures WHERE koth_main_id=" & List_Kotah.SelectedValue & ";")
            laodDGVAll("Mgal_id ,Miyar_id")
        End If
    End Sub

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal; for example, O'Neil
    ''' becomes O''Neil. Convert.ToString turns Nothing and DBNull into an empty string, so null
    ''' fields are inserted as ''.
    ''' </summary>
    Private Shared Function SqlText(value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

    Private Sub Butt_print_Click(sender As Object, e As EventArgs)

    End Sub
End Class
