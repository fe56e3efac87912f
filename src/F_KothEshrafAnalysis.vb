''' <summary>
''' This form loads the evaluation indicators of one plan and lets the user narrow them by
''' supervisory field, by level or by priority, or rebuild and print a per-field analysis.
''' List_Kotah lists the current school's plans, and every query takes List_Kotah.SelectedValue as
''' koth_main_id, so a plan must be selected first. Each indicator loader binds its result to
''' DGV_kotahMoashrat and writes the row count to TxT_addMosher. Button1 writes one
''' weakness/strength row per field into Mjalat_Analysis_Eshraf and then shows those rows in the
''' same grid. Button2 prints a report for the selected plan.
''' </summary>
Public Class F_KothEshrafAnalysis
    ''' <summary>
    ''' ff is pasted into the query as its whole ORDER BY clause, so it must be a comma-separated
    ''' list of view column names, such as "MJAL_Eshraf_id,Nsbah_moasher".
    ''' </summary>
    Private Sub laodDGVEshraf(ff As String)
        Dim dt As New DataTable
        dt = readData("SELECT MJAL_Eshraf as [المجال الاشرافي],Rmz as [رمز المؤشر],MoashrName as [المؤشر],Nsbah_moasher as [الأداء],Lavel_now as [المستوى],PriorityName as [الأولوية],Strengths_Weaknesses as [قوة / ضعف] FROM Sql_KOTH_Moashrat_Eshraf WHERE koth_main_id=" & List_Kotah.SelectedValue & " ORDER BY " & ff & " ; ")
        ' An empty result empties the grid and the count, so they show that the plan has no rows.
        TxT_addMosher.Text = dt.Rows.Count
        DGV_kotahMoashrat.DataSource = dt
    End Sub

    Private Sub sarchDGVEshrafLavel()
        Dim dt As New DataTable
        ' CMBFilter2.Text is matched as quoted text against Lavel_now, and rows are ordered by
        ' field, then by performance within each field.
        dt = readData("SELECT MJAL_Eshraf as [المجال الاشرافي],Rmz as [رمز المؤشر],MoashrName as [المؤشر],Nsbah_moasher as [الأداء],Lavel_now as [المستوى],PriorityName as [الأولوية],Strengths_Weaknesses as [قوة / ضعف] FROM Sql_KOTH_Moashrat_Eshraf WHERE koth_main_id=" & List_Kotah.SelectedValue & " AND Lavel_now='" & CMBFilter2.Text & "' ORDER BY MJAL_Eshraf_id,Nsbah_moasher ; ")
        TxT_addMosher.Text = dt.Rows.Count
        DGV_kotahMoashrat.DataSource = dt
    End Sub

    Private Sub sarchDGVEshrafMagl(MJAL_Eshraf_id As Integer)
        Dim dt As New DataTable
        ' Only one field is returned, so the rows are ordered by performance alone.
        dt = readData("SELECT MJAL_Eshraf as [المجال الاشرافي],Rmz as [رمز المؤشر],MoashrName as [المؤشر],Nsbah_moasher as [الأداء],Lavel_now as [المستوى],PriorityName as [الأولوية],Strengths_Weaknesses as [قوة / ضعف] FROM Sql_KOTH_Moashrat_Eshraf WHERE koth_main_id=" & List_Kotah.SelectedValue & " AND MJAL_Eshraf_id=" & MJAL_Eshraf_id & " ORDER BY Nsbah_moasher ; ")
        TxT_addMosher.Text = dt.Rows.Count
        DGV_kotahMoashrat.DataSource = dt
    End Sub

    Private Sub sarchDGVEshrafAolawyhl()
        Dim dt As New DataTable
        ' This works like the level filter, but it matches the chosen text against PriorityName.
        dt = readData("SELECT MJAL_Eshraf as [المجال الاشرافي],Rmz as [رمز المؤشر],MoashrName as [المؤشر],Nsbah_moasher as [الأداء],Lavel_now as [المستوى],PriorityName as [الأولوية],Strengths_Weaknesses as [قوة / ضعف] FROM Sql_KOTH_Moashrat_Eshraf WHERE koth_main_id=" & List_Kotah.SelectedValue & " AND PriorityName='" & CMBFilter2.Text & "' ORDER BY MJAL_Eshraf_id,Nsbah_moasher ; ")
        TxT_addMosher.Text = dt.Rows.Count
        DGV_kotahMoashrat.DataSource = dt
    End Sub

    Private Sub F_KothEshrafAnalysis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fillListBox(List_Kotah, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main.KOTH_Main_ID, KOTH_Main.KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")
        fillListBox(ListMgalEshraf, "MJAL_Eshraf", "MJAL_Eshraf_id", "SELECT MJAL_Eshraf_id, MJAL_Eshraf FROM MJAL_ESHRAF_db WHERE MJAL_Eshraf_id <> 0 order by MJAL_Eshraf_id;")
        addcmbfilter()
    End Sub
    ''' <summary>
    ''' The first four items are level values and the last three are priority values.
    ''' CMBFilter2_SelectedIndexChanged picks the query by the group a value is in, so a new item
    ''' also needs a branch there.
    ''' </summary>
    Private Sub addcmbfilter()
        CMBFilter2.Items.Clear()
        CMBFilter2.Items.Add("التميز")
        CMBFilter2.Items.Add("التقدم")
        CMBFilter2.Items.Add("الانطلاق")
        CMBFilter2.Items.Add("التهيئة")
        CMBFilter2.Items.Add("عال")
        CMBFilter2.Items.Add("متوسط")
        CMBFilter2.Items.Add("منخفظ")
    End Sub

    Private Sub List_Kotah_MouseClick(sender As Object, e As MouseEventArgs) Handles List_Kotah.MouseClick
        ' A click on a plan reloads all of its indicators, ordered by field and then by
        ' performance.
        laodDGVEshraf("MJAL_Eshraf_id,Nsbah_moasher")
    End Sub

    Private Sub ListMgalEshraf_MouseClick(sender As Object, e As MouseEventArgs) Handles ListMgalEshraf.MouseClick
        ' SelectedValue is the clicked field's MJAL_Eshraf_id, because the load step set it as the
        ' ValueMember. The plan chosen in List_Kotah still limits the rows.
        sarchDGVEshrafMagl(ListMgalEshraf.SelectedValue)
    End Sub

    Private Sub CMBFilter2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBFilter2.SelectedIndexChanged
        ' Text outside the seven items runs no query. An exception from a query is caught and
        ' ignored, and the grid keeps its previous contents.
        Try
            If CMBFilter2.Text = "التميز" Then
                sarchDGVEshrafLavel()
            End If

            If CMBFilter2.Text = "الانطلاق" Then
                sarchDGVEshrafLavel()
            End If
            If CMBFilter2.Text = "التقدم" Then
                sarchDGVEshrafLavel()
            End If

            If CMBFilter2.Text = "التهيئة" Then
                sarchDGVEshrafLavel()
            End If

            If CMBFilter2.Text = "عال" Then
                sarchDGVEshrafAolawyhl()
            End If

            If CMBFilter2.Text = "متوسط" Then
                sarchDGVEshrafAolawyhl()
            End If
            If CMBFilter2.Text = "منخفظ" Then
                sarchDGVEshrafAolawyhl()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub CMBFilter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBFilter.SelectedIndexChanged
        Try
            If CMBFilter.Text = "الأدء" Then
                ' Sorting looks up the column by its alias, so it works only while the grid shows
                ' indicator columns. After LaodAnalysis that column is absent, and the exception
                ' from Sort is caught below.
                If DGV_kotahMoashrat.Rows.Count = 0 Then
                    Exit Sub
                Else
                    DGV_kotahMoashrat.Sort(DGV_kotahMoashrat.Columns("الأداء"), System.ComponentModel.ListSortDirection.Ascending)
                End If
            ElseIf CMBFilter.Text = "الأولوية" Then
                If DGV_kotahMoashrat.Rows.Count = 0 Then
                    Exit Sub
                Else
                    DGV_kotahMoashrat.Sort(DGV_kotahMoashrat.Columns("الأولوية"), System.ComponentModel.ListSortDirection.Ascending)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Cursor = Cursors.WaitCursor
        Dim dtEshraf As DataTable = readData("SELECT MJAL_Eshraf_id, MJAL_Eshraf FROM MJAL_ESHRAF_db WHERE MJAL_Eshraf_id <> 0 order by MJAL_Eshraf_id;")
        ' Old rows for this plan are deleted first, so running the analysis again does not
        ' duplicate the per-field rows.
        DeletData("DELETE * FROM  Mjalat_Analysis_Eshraf WHERE KOTH_Main_id=" & List_Kotah.SelectedValue & ";")
        For i As Integer = 0 To dtEshraf.Rows.Count - 1
            ' One row is written per field. Apostrophes in the field name are doubled so the
            ' quoted SQL literal stays intact. The results of RatioMjal and RatioStrengths_Mjal go
            ' into madl_Weaknesses and madl_Strengths.
            InsertData2("INSERT INTO Mjalat_Analysis_Eshraf (MJAL_Eshraf_id,mjalName,madl_Weaknesses,madl_Strengths,koth_main_id ) values (" & dtEshraf.Rows(i)(0) & ",'" & dtEshraf.Rows(i)(1).ToString().Replace("'", "''") & "', " & RatioMjal(dtEshraf.Rows(i)(0), List_Kotah.SelectedValue) & "," & RatioStrengths_Mjal(dtEshraf.Rows(i)(0), List_Kotah.SelectedValue) & " ," & List_Kotah.SelectedValue & ")")
        Next
        ' The grid switches to the three analysis columns, and TxT_addMosher is not updated here.
        LaodAnalysis()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub LaodAnalysis()
        Dim dt As New DataTable
        ' The query has no ORDER BY, so the database decides the row order.
        dt = readData("SELECT mjalName as [المجال الاشرافي],madl_Weaknesses as [نسبة الضعف],madl_Strengths as [نسبة القوة] FROM Mjalat_Analysis_Eshraf WHERE koth_main_id=" & List_Kotah.SelectedValue & " ; ")
        DGV_kotahMoashrat.DataSource = dt
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The report reads its view filtered by the same plan and ordered by field id.
        MyPrintReport("SELECT * From Sql_Mjal_Analysis_Report WHERE KOTH_Main_ID=" & List_Kotah.SelectedValue & " ORDER BY MJAL_Eshraf_id;", "Rep_KothEshrafAnalysis.rdlc")
    End Sub
End Class
