''' <summary>
''' Shows one school record, chosen by the shared school_id, for editing. On load, LodTable reads
''' twenty columns over connString_main and fills the text boxes and combo boxes by column position.
''' The save button builds an UPDATE from those same controls, hands it to UpData after a Yes
''' confirmation, then calls School_data_Loud. The print button passes a query for the same school
''' row, together with the report file name, to MyPrintReport.
''' </summary>
Public Class F_School
    '=============== زر الحفظ ===============
    Private Sub Butt_save_Click(sender As Object, e As EventArgs) Handles Butt_save.Click
        ' Answering No skips both the update and the reload.
        If MessageBox.Show("هل أنت متأكد أنك تريد تحديث بيانات المدرسة       ", "تنبية !", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
            ' Each control's text goes through SqlText so embedded quotes stay inside their
            ' literals, while school_id is appended unquoted as a number; the columns set here are
            ' the twenty that LodTable reads.
            UpData("UPDATE Schools Set schoolName= '" & SqlText(TxT_schoolName.Text) & "', number_wzarh='" & SqlText(TxT_number_wzarh.Text) & "',edartTalim='" & SqlText(TxT_edartTalim.Text) & "',mktabTalim='" & SqlText(TxT_mktabTalim.Text) & "',almrhalah='" & SqlText(Comb_almrhalah.Text) & "',sex_school='" & SqlText(Comb_sex_school.Text) & "',NoA_school='" & SqlText(Comb_NoA_school.Text) & "',mstgl_moshtrk='" & SqlText(Comb_mstgl_moshtrk.Text) & "',NoA_Building='" & SqlText(Comb_NoA_Building.Text) & "',mstgl_moshtrk_edarh='" & SqlText(Cmb_mstgl_moshtrk_edarh.Text) & "',NameSchoolMoshtrk='" & SqlText(Tx_NameSchoolMoshtrk.Text) & "',SLTAT_School='" & SqlText(TxT_SLTAT_School.Text) & "',school_email='" & SqlText(TxT_school_email.Text) & "',address='" & SqlText(TxT_address.Text) & "',manager_name='" & SqlText(TxT_manager_name.Text) & "',manager_Moahl='" & SqlText(TxT_manager_Moahl.Text) & "',manager_Tkss='" & SqlText(TxT_manager_Tkss.Text) & "',manager_year_Talem='" & SqlText(TxT_manager_year_Talem.Text) & "',manager_year_manager='" & SqlText(TxT_manager_year_manager.Text) & "',manager_mobile='" & SqlText(TxT_manager_mobile.Text) & "' WHERE school_id =" & school_id & " ;")
            School_data_Loud()
        End If
    End Sub

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function SqlText(value As String) As String
        Return value.Replace("'", "''")
    End Function
    '=============== دالة تحميل الجدول من قاعدة البيانات ===============
    Private Sub LodTable()
        Try
            Dim dt As New DataTable
            ' The SELECT order fixes the item indexes 0–19 used below, so reordering or adding
            ' columns means renumbering every assignment.
            Dim da_table As New OleDb.OleDbDataAdapter("SELECT schoolName,edartTalim,mktabTalim,number_wzarh,almrhalah,sex_school,NoA_school,mstgl_moshtrk , NoA_Building ,mstgl_moshtrk_edarh ,NameSchoolMoshtrk,SLTAT_School ,school_email ,address ,manager_name ,manager_Moahl , manager_Tkss , manager_year_Talem, manager_year_manager,manager_mobile  FROM Schools WHERE school_id = " & school_id & " ;", connString_main)
            da_table.Fill(dt)
            da_table.Dispose()
            ' Rows(0) requires at least one matching row; with none, the exception is caught
            ' below. A DBNull field becomes an empty string through ToString.
            TxT_schoolName.Text = dt.Rows(0).Item(0).ToString
            TxT_edartTalim.Text = dt.Rows(0).Item(1).ToString
            TxT_mktabTalim.Text = dt.Rows(0).Item(2).ToString
            TxT_number_wzarh.Text = dt.Rows(0).Item(3).ToString
            Comb_almrhalah.Text = dt.Rows(0).Item(4).ToString
            Comb_sex_school.Text = dt.Rows(0).Item(5).ToString
            Comb_NoA_school.Text = dt.Rows(0).Item(6).ToString
            Comb_mstgl_moshtrk.Text = dt.Rows(0).Item(7).ToString
            Comb_NoA_Building.Text = dt.Rows(0).Item(8).ToString
            Cmb_mstgl_moshtrk_edarh.Text = dt.Rows(0).Item(9).ToString
            Tx_NameSchoolMoshtrk.Text = dt.Rows(0).Item(10).ToString
            TxT_SLTAT_School.Text = dt.Rows(0).Item(11).ToString
            TxT_school_email.Text = dt.Rows(0).Item(12).ToString
            TxT_address.Text = dt.Rows(0).Item(13).ToString
            TxT_manager_name.Text = dt.Rows(0).Item(14).ToString
            TxT_manager_Moahl.Text = dt.Rows(0).Item(15).ToString
            TxT_manager_Tkss.Text = dt.Rows(0).Item(16).ToString
            TxT_manager_year_Talem.Text = dt.Rows(0).Item(17).ToString
            TxT_manager_year_manager.Text = dt.Rows(0).Item(18).ToString
            TxT_manager_mobile.Text = dt.Rows(0).Item(19).ToString

        Catch ex As Exception
            ' Any failure, whether connection, query or missing row, only shows the message, and
            ' controls not yet assigned keep their previous text.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    '=============== زر الطباعة ===============
    Private Sub Butt_print_Click(sender As Object, e As EventArgs) Handles Butt_print.Click
        MyPrintReport("SELECT Schools.* From Schools  WHERE (((Schools.school_id)=" & school_id & "));", "Rep_schoolData.rdlc")
    End Sub

    Private Sub F_School_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fields are filled once, when the form first loads.
        LodTable()
    End Sub
End Class
