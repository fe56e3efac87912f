''' <summary>
''' Shows the indicator rows of one plan, chosen in List_Kotah, in the DGV_kotahMoashrat grid, and
''' lets the user narrow them by field, level or priority, re-sort them, or print them. Every query
''' reads the same aliased columns from Sql_Koth_Moashrat and keys on List_Kotah.SelectedValue, so a
''' plan must be selected before any filter gives rows. Each query replaces the grid's DataSource
''' and writes the row count into TxT_addMosher.
''' </summary>
Public Class F_KothAnalysis
    ''' <summary>
    ''' The ff argument is concatenated straight into ORDER BY, so it must be a valid column list
    ''' such as "Mgal_id ,Miyar_id". Any exception, for example with no plan selected, is swallowed
    ''' and leaves the grid as the caller left it.
    ''' </summary>
    Private Sub laodDGVAll(ff As String)

        Try
            Dim DTa As New DataTable
            DTa = readData("SELECT Mjal_name as [المجال],Mayar_name as [المعيار],Rmz as [رمز المؤشر],MoashrName as [المؤشر],Nsbah_moasher as [الأداء],Lavel_now as [المستوى],PriorityName as [الأولوية],Strengths_Weaknesses as [قوة/ضعف] FROM Sql_Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & " ORDER BY " & ff & "; ")
            TxT_addMosher.Text = DTa.Rows.Count
            DGV_kotahMoashrat.DataSource = DTa
        Catch ex As Exception



        End Try


    End Sub
    Private Sub F_KothAnalysis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The plan list is limited to the current school_id, while the field list holds every
        ' field.
        fillListBox(List_Kotah, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main.KOTH_Main_ID, KOTH_Main.KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")
        fillListBox(ListMgal, "Mjal_name", "Mjal_id", "SELECT MJAL_db.Mjal_id, MJAL_db.Mjal_name FROM MJAL_db;")
        addcmbfilter()

    End Sub
    Private Sub addcmbfilter()

        ' Clearing first stops the items from doubling if this runs again. The first four texts
        ' are matched against Lavel_now and the last three against PriorityName, and
        ' CMBFilter2_SelectedIndexChanged depends on these exact strings.
        CMBFilter2.Items.Clear()
        CMBFilter2.Items.Add("التميز")
        CMBFilter2.Items.Add("التقدم")
        CMBFilter2.Items.Add("الانطلاق")
        CMBFilter2.Items.Add("التهيئة")
        CMBFilter2.Items.Add("عال")
        CMBFilter2.Items.Add("متوسط")
        CMBFilter2.Items.Add("منخفظ")

    End Sub
    Private Sub sarchMgal()

        Dim DTa As New DataTable
        ' It keeps the default load's Mgal_id, Miyar_id ordering, so the field filter only removes
        ' rows and does not reorder them.
        DTa = readData("SELECT Mjal_name as [المجال],Mayar_name as [المعيار],Rmz as [رمز المؤشر],MoashrName as [المؤشر],Nsbah_moasher as [الأداء],Lavel_now as [المستوى],PriorityName as [الأولوية],Strengths_Weaknesses as [قوة/ضعف] FROM Sql_Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & " AND Mgal_id=" & ListMgal.SelectedValue & " ORDER BY Mgal_id ,Miyar_id; ")
        TxT_addMosher.Text = DTa.Rows.Count
        DGV_kotahMoashrat.DataSource = DTa

    End Sub
    Private Sub sarchLavel()

        Dim DTa As New DataTable
        ' Matching is exact text equality on Lavel_now. The rows are ordered by performance, and
        ' there is no Try, so a failing query reaches the event handler.
        DTa = readData("SELECT Mjal_name as [المجال],Mayar_name as [المعيار],Rmz as [رمز المؤشر],MoashrName as [المؤشر],Nsbah_moasher as [الأداء],Lavel_now as [المستوى],PriorityName as [الأولوية],Strengths_Weaknesses as [قوة/ضعف] FROM Sql_Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & " AND Lavel_now='" & CMBFilter2.Text & "' ORDER BY Nsbah_moasher; ")
        TxT_addMosher.Text = DTa.Rows.Count
        DGV_kotahMoashrat.DataSource = DTa

    End Sub
    Private Sub sarchAolawyh()

        Dim DTa As New DataTable
        ' Same as sarchLavel, but it matches the selected text against PriorityName.
        DTa = readData("SELECT Mjal_name as [المجال],Mayar_name as [المعيار],Rmz as [رمز المؤشر],MoashrName as [المؤشر],Nsbah_moasher as [الأداء],Lavel_now as [المستوى],PriorityName as [الأولوية],Strengths_Weaknesses as [قوة/ضعف] FROM Sql_Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & " AND PriorityName='" & CMBFilter2.Text & "' ORDER BY Nsbah_moasher; ")
        TxT_addMosher.Text = DTa.Rows.Count
        DGV_kotahMoashrat.DataSource = DTa

    End Sub
    Private Sub CMBFilter2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBFilter2.SelectedIndexChanged

        ' A level text runs sarchLavel and a priority text runs sarchAolawyh. Since the texts
        ' differ, at most one query runs per change, and any other text runs none.
        If CMBFilter2.Text = "التميز" Then
            sarchLavel()
        End If
        If CMBFilter2.Text = "الانطلاق" Then
            sarchLavel()
        End If
        If CMBFilter2.Text = "التقدم" Then
            sarchLavel()
        End If
        If CMBFilter2.Text = "التهيئة" Then
            sarchLavel()
        End If
        If CMBFilter2.Text = "عال" Then
            sarchAolawyh()
        End If
        If CMBFilter2.Text = "متوسط" Then
            sarchAolawyh()
        End If
        If CMBFilter2.Text = "منخفظ" Then
            sarchAolawyh()
        End If
    End Sub

    Private Sub CMBFilter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CMBFilter.SelectedIndexChanged

        ' The grid is sorted in place without a new query. A Case runs only when CMBFilter's item
        ' text matches its label exactly, and the column is looked up by its alias.
        Select Case CMBFilter.Text
            Case "الأدء"
                If DGV_kotahMoashrat.Rows.Count <> 0 Then
                    DGV_kotahMoashrat.Sort(DGV_kotahMoashrat.Columns("الأداء"), System.ComponentModel.ListSortDirection.Ascending)

                End If
            Case "الأولوية"
                If DGV_kotahMoashrat.Rows.Count <> 0 Then
                    DGV_kotahMoashrat.Sort(DGV_kotahMoashrat.Columns("الأولوية"), System.ComponentModel.ListSortDirection.Ascending)

                End If
        End Select

    End Sub

    Private Sub ListMgal_MouseClick(sender As Object, e As MouseEventArgs) Handles ListMgal.MouseClick
        sarchMgal()

    End Sub

    Private Sub List_Kotah_MouseClick(sender As Object, e As MouseEventArgs) Handles List_Kotah.MouseClick
        ' The grid is cleared first, so if laodDGVAll fails it stays empty rather than showing the
        ' previous plan.
        DGV_kotahMoashrat.DataSource = Nothing
        laodDGVAll("Mgal_id ,Miyar_id")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The report uses every column for the selected plan, ordered by performance. It ignores
        ' any field, level or priority filter and any grid sort.
        MyPrintReport("SELECT * FROM Sql_Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & " ORDER BY Nsbah_moasher; ", "Rep_KothAnalysis.rdlc")

    End Sub
End Class
