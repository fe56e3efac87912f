' Shows indicator rows from Sql_ReportQuarinor in DGV_ReportMosher for the report selected in
' ListBoxQuarinorREport, and writes the row count to TxT_addMosher. Each loader builds its SQL by
' concatenating list box selections and fixed values into the query text. Loading fills both list
' boxes and then shows every row of the selected report. Choosing a report resets the grid to all
' of its rows, choosing a Mgal narrows it further, and each level button narrows it to one
' Moashr_Level. Printing and Excel export use the same report ID but ignore the other filters.
Imports MySql.Data.MySqlClient
Public Class Frm_ReportAnalysis
#Region "Sub"
    ''' <summary>
    ''' Filters by both list box selections at once; with no selection, SelectedValue concatenates
    ''' as an empty string and leaves nothing after the equals sign.
    ''' </summary>
    Private Sub DGV_ReportsLaod()
        Dim DTM As New DataTable
        DTM = readData(" SELECT Rmz,Moashr_name ,NSBH ,Moashr_Level FROM Sql_ReportQuarinor WHERE Report_Quarinor_ID=" & ListBoxQuarinorREport.SelectedValue & " AND Mgal_id=" & ListBox_Mgal2.SelectedValue & " ORDER BY NSBH;")
        ' The integer count converts implicitly to text, so 12 returned rows display as "12".
        TxT_addMosher.Text = DTM.Rows.Count
        DGV_ReportMosher.DataSource = DTM
    End Sub
    ''' <summary>
    ''' Filters only by report; used on load and whenever the report selection changes.
    ''' </summary>
    Private Sub DGV_ReportsLaodALL()
        Dim DTM As New DataTable
        DTM = readData(" SELECT Rmz,Moashr_name ,NSBH ,Moashr_Level FROM Sql_ReportQuarinor WHERE Report_Quarinor_ID=" & ListBoxQuarinorREport.SelectedValue & " ORDER BY NSBH;")
        TxT_addMosher.Text = DTM.Rows.Count
        DGV_ReportMosher.DataSource = DTM
    End Sub
    ''' <summary>
    ''' The four level loaders differ only in the fixed Moashr_Level literal, and each is reached
    ''' from exactly one button.
    ''' </summary>
    Private Sub DGV_ReportsLaodALL1()
        Dim DTM As New DataTable
        DTM = readData(" SELECT Rmz,Moashr_name ,NSBH ,Moashr_Level FROM Sql_ReportQuarinor WHERE Report_Quarinor_ID=" & ListBoxQuarinorREport.SelectedValue & "  AND Moashr_Level='التميز' ORDER BY NSBH;")
        TxT_addMosher.Text = DTM.Rows.Count
        DGV_ReportMosher.DataSource = DTM
    End Sub
    Private Sub DGV_ReportsLaodALL2()
        Dim DTM As New DataTable
        DTM = readData(" SELECT Rmz,Moashr_name ,NSBH ,Moashr_Level FROM Sql_ReportQuarinor WHERE Report_Quarinor_ID=" & ListBoxQuarinorREport.SelectedValue & "  AND Moashr_Level='التقدم' ORDER BY NSBH;")
        TxT_addMosher.Text = DTM.Rows.Count
        DGV_ReportMosher.DataSource = DTM
    End Sub
    Private Sub DGV_ReportsLaodALL3()
        Dim DTM As New DataTable
        DTM = readData(" SELECT Rmz,Moashr_name ,NSBH ,Moashr_Level FROM Sql_ReportQuarinor WHERE Report_Quarinor_ID=" & ListBoxQuarinorREport.SelectedValue & "  AND Moashr_Level='الانطلاق' ORDER BY NSBH;")
        TxT_addMosher.Text = DTM.Rows.Count
        DGV_ReportMosher.DataSource = DTM
    End Sub
    Private Sub DGV_ReportsLaodALL4()
        Dim DTM As New DataTable
        DTM = readData(" SELECT Rmz,Moashr_name ,NSBH ,Moashr_Level FROM Sql_ReportQuarinor WHERE Report_Quarinor_ID=" & ListBoxQuarinorREport.SelectedValue & "  AND Moashr_Level='التهيئة' ORDER BY NSBH;")
        TxT_addMosher.Text = DTM.Rows.Count
        DGV_ReportMosher.DataSource = DTM
    End Sub
#End Region
    Private Sub F_ReportAnalysis_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Sql_MJal1 As String = "SELECT MJAL_db.Mjal_id, MJAL_db.Mjal_name FROM MJAL_db;"
        fillListBox(ListBox_Mgal2, "Mjal_name", "Mjal_id", Sql_MJal1)
        fillListBox(ListBoxQuarinorREport, "Report_Quarinor", "Report_Quarinor_ID", "SELECT Report_Quarinor_ID, Report_Quarinor FROM Rport_Quarinor_main WHERE (((school_id)=" & school_id & "));")
        ' Runs after both list boxes are filled, so the grid opens on whichever report ends up
        ' selected.
        DGV_ReportsLaodALL()
    End Sub

    Private Sub ListBox_Mgal2_SelectedValueChanged(sender As Object, e As EventArgs) Handles ListBox_Mgal2.SelectedValueChanged
        Try
            ' Query errors here, such as those from an empty selection, are caught and leave the
            ' grid unchanged.
            Call DGV_ReportsLaod()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ListBoxQuarinorREport_SelectedValueChanged(sender As Object, e As EventArgs) Handles ListBoxQuarinorREport.SelectedValueChanged
        Try
            ' Reloads without the Mgal or level filter, so any earlier narrowing is dropped.
            Call DGV_ReportsLaodALL()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LB_Level_SelectedValueChanged(sender As Object, e As EventArgs)
        Try
            Call DGV_ReportsLaod()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Btn_Tmyz_Click(sender As Object, e As EventArgs) Handles Btn_Tmyz.Click
        Call DGV_ReportsLaodALL1()
    End Sub

    Private Sub Btn_Tgdm_Click_1(sender As Object, e As EventArgs) Handles Btn_Tgdm.Click
        Call DGV_ReportsLaodALL2()
    End Sub

    Private Sub Btn_Entlq_Click(sender As Object, e As EventArgs) Handles Btn_Entlq.Click
        Call DGV_ReportsLaodALL3()
    End Sub

    Private Sub Btn_Thyah_Click(sender As Object, e As EventArgs) Handles Btn_Thyah.Click
        Call DGV_ReportsLaodALL4()
    End Sub

    Private Sub Btn_Print_1_Click(sender As Object, e As EventArgs) Handles Btn_Print_1.Click
        ' Sends every column of the selected report, in the grid's NSBH order, to the Report1.rdlc
        ' layout.
        MyPrintReport("SELECT * From Sql_ReportQuarinor WHERE Report_Quarinor_ID=" & ListBoxQuarinorREport.SelectedValue & " ORDER BY NSBH;", "Report1.rdlc")
    End Sub

    Private Sub Btn_ExportExcel_Click(sender As Object, e As EventArgs) Handles Btn_ExportExcel.Click
        Dim DTEX As New DataTable
        ' Aliases the columns to Arabic headers for the spreadsheet and selects the same rows as
        ' the unfiltered grid, before the folder dialog opens.
        DTEX = readData(" SELECT Rmz as [الرمز],Moashr_name as [المؤشر] ,NSBH as [المعدل],Moashr_Level as [المستوى] FROM Sql_ReportQuarinor WHERE Report_Quarinor_ID=" & ListBoxQuarinorREport.SelectedValue & " ORDER BY NSBH;")
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            ' The file is named after the report's display text, so folder X with report text Q1
            ' gives X\Q1.xlsx.
            Dim Xl_path As String = FolderBrowserDialog1.SelectedPath & "\" & ListBoxQuarinorREport.Text & ".xlsx"
            ' An empty result writes no file, even after a folder is chosen.
            If DTEX.Rows.Count > 0 Then
                ExportToExcel_DT(DTEX, Xl_path)
            End If
        End If
    End Sub

End Class
