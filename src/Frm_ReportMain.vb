''' <summary>
''' Keeps the quarterly report rows of the current school_id in table Rport_Quarinor_main and lets
''' the user add, load, edit and delete them through one set of input controls. The grid is filled
''' on form load and again after every insert, update and delete. Clicking a grid row copies its
''' columns into the inputs and disables the add button. Clearing empties the inputs and enables add
''' again. Insert and update build SQL text in which text fields are escaped by SqlText and the five
''' averages must pass SqlNumber. Edit and delete act on the first selected grid row, keyed by its
''' column 0 ID.
''' </summary>
Public Class Frm_ReportMain
    ''' <summary>
    ''' The SELECT list order sets the grid column indexes used elsewhere: 0 is the ID, 1 the report
    ''' name, through 13 for mgal_biah_level. Reordering it shifts every field the row-click, edit
    ''' and delete handlers read.
    ''' </summary>
    Private Sub DGV_ReportsLaod()
        Dim Tbl_Users As New DataTable
        Tbl_Users = readData("SELECT Report_Quarinor_ID ,Report_Quarinor,Nsbah_school,Level_school,Report_date,TypeQuarinor,mgal_edarh_madl, mgal_edarh_level,mgal_Talem_madl,mgal_Talem_level, mgal_NwatgTalem_madl, mgal_NwatgTalem_level,mgal_biah_madl, mgal_biah_level  From Rport_Quarinor_main WHERE school_id=" & school_id)
        DGV_Reports.DataSource = Tbl_Users

    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal; for example
    ''' O'Neil becomes O''Neil. The caller still adds the surrounding quotes.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Parses with invariant culture and Float style and returns Nothing for any text that is not a
    ''' number, including an empty string. The "R" format always writes a dot decimal separator, so
    ''' " 85.5 " gives 85.5, while "85,5" fails and gives Nothing.
    ''' </summary>
    Private Function SqlNumber(ByVal value As String) As String
        Dim number As Double
        If Not Double.TryParse(value, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, number) Then Return Nothing
        Return number.ToString("R", System.Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub Btn_addReport_Click(sender As Object, e As EventArgs) Handles Btn_addReport.Click
        ' The name and the school average get their own messages first. The later numeric check
        ' also rejects empty domain averages, because an empty string fails parsing.
        If Tx_Report_Quarinor.Text = String.Empty Then
            MessageBox.Show("فضلا يجب كتابة مسمى التقرير الصادر من منصة التقويم", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Exit Sub

        End If
        If Tx_Nsbah_school.Text = String.Empty Then
            MessageBox.Show("فضلا يجب كتابة متوسط الأداء العام للمدرسة لتقرير الصادر من منصة التقويم", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Exit Sub

        End If
        Dim nsbah As String = SqlNumber(Tx_Nsbah_school.Text)
        Dim edarh As String = SqlNumber(Tx_mgal_edarh_madl.Text)
        Dim talem As String = SqlNumber(Tx_mgal_Talem_madl.Text)
        Dim nwatg As String = SqlNumber(Tx_mgal_NwatgTalem_madl.Text)
        Dim biah As String = SqlNumber(Tx_mgal_biah_madl.Text)
        If nsbah Is Nothing OrElse edarh Is Nothing OrElse talem Is Nothing OrElse nwatg Is Nothing OrElse biah Is Nothing Then
            MessageBox.Show("فضلا يجب كتابة قيم رقمية صحيحة للمتوسطات", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Exit Sub
        End If
        ' Text values are quoted and escaped, numbers go in unquoted as SqlNumber returned them,
        ' and the date is written as yyyy/MM/dd in invariant culture, so the separators never
        ' follow the machine's locale. school_id, placed last, ties the new row to the current
        ' school.
        InsertData("INSERT INTO Rport_Quarinor_main (Report_Quarinor,Nsbah_school,Level_school,Report_date,TypeQuarinor,mgal_edarh_madl, mgal_edarh_level,mgal_Talem_madl,mgal_Talem_level, mgal_NwatgTalem_madl, mgal_NwatgTalem_level,mgal_biah_madl, mgal_biah_level,school_id ) values ('" & SqlText(Tx_Report_Quarinor.Text) & "'," & nsbah & ",'" & SqlText(Cmb_Level_school.Text) & "','" & DP_Report_date.Value.ToString("yyyy/MM/dd", System.Globalization.CultureInfo.InvariantCulture) & "','" & SqlText(Cmb_TypeQuarinor.Text) & "'," & edarh & ",'" & SqlText(Cmb_mgal_edarh_level.Text) & "'," & talem & ",'" & SqlText(Cmb_mgal_Talem_level.Text) & "'," & nwatg & ",'" & SqlText(Cmb_mgal_NwatgTalem_level.Text) & "'," & biah & ",'" & SqlText(Cmb_mgal_biah_level.Text) & "'," & school_id & " )")
        DGV_ReportsLaod()
    End Sub

    Private Sub Frm_ReportMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DGV_ReportsLaod()
    End Sub

    Private Sub DGV_Reports_MouseClick(sender As Object, e As MouseEventArgs) Handles DGV_Reports.MouseClick
        ' Nothing is copied unless a row is selected.
        If DGV_Reports.SelectedRows.Count = 0 Then Exit Sub

        ' Indexes match the SELECT order in DGV_ReportsLaod. Column 0, the ID, is not copied, so
        ' edit and delete read it from the grid instead.
        Tx_Report_Quarinor.Text = DGV_Reports.Item(1, DGV_Reports.SelectedRows.Item(0).Index).Value
        Tx_Nsbah_school.Text = DGV_Reports.Item(2, DGV_Reports.SelectedRows.Item(0).Index).Value
        Cmb_Level_school.Text = DGV_Reports.Item(3, DGV_Reports.SelectedRows.Item(0).Index).Value
        DP_Report_date.Value = CDate(DGV_Reports.Item(4, DGV_Reports.SelectedRows.Item(0).Index).Value)
        Cmb_TypeQuarinor.Text = DGV_Reports.Item(5, DGV_Reports.SelectedRows.Item(0).Index).Value
        Tx_mgal_edarh_madl.Text = DGV_Reports.Item(6, DGV_Reports.SelectedRows.Item(0).Index).Value
        Cmb_mgal_edarh_level.Text = DGV_Reports.Item(7, DGV_Reports.SelectedRows.Item(0).Index).Value
        Tx_mgal_Talem_madl.Text = DGV_Reports.Item(8, DGV_Reports.SelectedRows.Item(0).Index).Value
        Cmb_mgal_Talem_level.Text = DGV_Reports.Item(9, DGV_Reports.SelectedRows.Item(0).Index).Value
        Tx_mgal_NwatgTalem_madl.Text = DGV_Reports.Item(10, DGV_Reports.SelectedRows.Item(0).Index).Value
        Cmb_mgal_NwatgTalem_level.Text = DGV_Reports.Item(11, DGV_Reports.SelectedRows.Item(0).Index).Value
        Tx_mgal_biah_madl.Text = DGV_Reports.Item(12, DGV_Reports.SelectedRows.Item(0).Index).Value
        Cmb_mgal_biah_level.Text = DGV_Reports.Item(13, DGV_Reports.SelectedRows.Item(0).Index).Value

        ' Once a row is loaded, the inputs describe an existing report. Only TextClear enables add
        ' again.
        Btn_addReport.Enabled = False
    End Sub

    Private Sub Btn_deletReport_Click(sender As Object, e As EventArgs) Handles Btn_deletReport.Click
        Dim ind As Integer
        Dim SqlDel As String
        If DGV_Reports.Rows.Count = 0 Then Exit Sub

        ' The first selected row is the target: its column 0 ID keys the DELETE, and its column 1
        ' name is shown in the confirmation.
        ind = DGV_Reports.SelectedRows.Item(0).Index
        SqlDel = "DELETE * FROM Rport_Quarinor_main WHERE (((Report_Quarinor_ID) =" & DGV_Reports.Item(0, ind).Value & "));"

        ' The table changes and the grid reloads only on Yes. Any other answer leaves both
        ' untouched.
        If MsgBox("    هل أنت متأكد أنك تريد حذف التقرير  " & vbCrLf & vbCrLf & DGV_Reports.Item(1, ind).Value, my_msgQuestion_Style, "تنبية !") = MsgBoxResult.Yes Then
            DeletData(SqlDel)
            DGV_ReportsLaod()

        Else : Exit Sub

        End If

    End Sub

    Private Sub Btn_clear_Click(sender As Object, e As EventArgs) Handles Btn_clear.Click
        TextClear()
    End Sub

    ''' <summary>
    ''' Undoes what the row click sets: it empties every input, sets the date to now and enables
    ''' add.
    ''' </summary>
    Private Sub TextClear()
        Tx_Report_Quarinor.Text = String.Empty
        Tx_Nsbah_school.Text = String.Empty
        Cmb_Level_school.Text = String.Empty
        DP_Report_date.Value = Now
        Cmb_TypeQuarinor.Text = String.Empty
        Tx_mgal_edarh_madl.Text = String.Empty
        Cmb_mgal_edarh_level.Text = String.Empty
        Tx_mgal_Talem_madl.Text = String.Empty
        Cmb_mgal_Talem_level.Text = String.Empty
        Tx_mgal_NwatgTalem_madl.Text = String.Empty
        Cmb_mgal_NwatgTalem_level.Text = String.Empty
        Tx_mgal_biah_madl.Text = String.Empty
        Cmb_mgal_biah_level.Text = String.Empty
        Btn_addReport.Enabled = True

    End Sub
    Private Sub Btn_editeReport_Click(sender As Object, e As EventArgs) Handles Btn_editeReport.Click
        If DGV_Reports.Rows.Count = 0 Then Exit Sub

        ' These are the same five numeric checks as in add, done before the prompt, so invalid
        ' input stops the edit without asking anything.
        Dim nsbah As String = SqlNumber(Tx_Nsbah_school.Text)
        Dim edarh As String = SqlNumber(Tx_mgal_edarh_madl.Text)
        Dim talem As String = SqlNumber(Tx_mgal_Talem_madl.Text)
        Dim nwatg As String = SqlNumber(Tx_mgal_NwatgTalem_madl.Text)
        Dim biah As String = SqlNumber(Tx_mgal_biah_madl.Text)
        If nsbah Is Nothing OrElse edarh Is Nothing OrElse talem Is Nothing OrElse nwatg Is Nothing OrElse biah Is Nothing Then
            MessageBox.Show("فضلا يجب كتابة قيم رقمية صحيحة للمتوسطات", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Exit Sub
        End If

        If MsgBox("    هل أنت متأكد أنك تريد تحديث التقرير  " & vbCrLf & vbCrLf & DGV_Reports.Item(1, DGV_Reports.SelectedRows.Item(0).Index).Value, my_msgQuestion_Style, "تنبية !") = MsgBoxResult.Yes Then
            Dim sql_Up As String
            ' Overwrites every report column of the row whose ID is in column 0 of the first
            ' selected grid row. school_id is not in the SET list, so the row keeps its school.
            sql_Up = "UPDATE Rport_Quarinor_main SET Report_Quarinor='" & SqlText(Tx_Report_Quarinor.Text) & "',Nsbah_school=" & nsbah & ",Level_school ='" & SqlText(Cmb_Level_school.Text) & "',Report_date ='" & DP_Report_date.Value.ToString("yyyy/MM/dd", System.Globalization.CultureInfo.InvariantCulture) & "',TypeQuarinor='" & SqlText(Cmb_TypeQuarinor.Text) & "',mgal_edarh_madl =" & edarh & ", mgal_edarh_level='" & SqlText(Cmb_mgal_edarh_level.Text) & "',mgal_Talem_madl=" & talem & ",mgal_Talem_level='" & SqlText(Cmb_mgal_Talem_level.Text) & "', mgal_NwatgTalem_madl=" & nwatg & ", mgal_NwatgTalem_level='" & SqlText(Cmb_mgal_NwatgTalem_level.Text) & "',mgal_biah_madl=" & biah & ", mgal_biah_level='" & SqlText(Cmb_mgal_biah_level.Text) & "'  WHERE Report_Quarinor_ID=" & DGV_Reports.Item(0, DGV_Reports.SelectedRows.Item(0).Index).Value & " "
            UpData(sql_Up)
            DGV_ReportsLaod()

        Else
            Exit Sub
        End If
    End Sub


End Class
