''' <summary>
''' Lets the user pick a plan in List_Kotah, optionally narrow it by a field (ListMgal) or a
''' criterion (ListBox_miyar), and set the wanted level and period of one indicator. Each selection
''' reloads two grids: indicators in DGV_kotahMoashrat and procedures in DGV_Proce. Clicking an
''' indicator copies its values into the edit controls and shows only its procedures. Saving writes
''' the two values back and patches the grid row in place. The lists' SelectedValue and the grid's
''' first selected row are the state every query reads, and grid cells are read by column position.
''' </summary>
Public Class F_Koth_Editing
    Private Sub laodDGVAll()
        'دالة عرض المؤشرات حسب الخطة المختارة
        Try
            ' If the query fails, the grid and count are emptied.
            Dim dt2 As New DataTable
            ' The SELECT order fixes the grid layout: cell 0 Kotah_Moasher_ID, 3 Rmz, 6 Lavel_now,
            ' 7 Lavel_wanted, 8 Modah. The click and save handlers read those positions, so the
            ' column order must stay in step across all three indicator loaders.
            dt2 = readData("SELECT Kotah_Moasher_ID ,Mjal_name ,Mayar_name ," &
                      "Rmz ,MoashrName ,Nsbah_moasher ,Lavel_now,Lavel_wanted,Modah FROM Sql_Koth_Moashrat " &
                          "WHERE koth_main_id=" & List_Kotah.SelectedValue & " ORDER BY Rmz ; ")

            ' The row count is set before the grid is filled, so an empty result shows 0 with an
            ' empty grid.
            TxT_addMosher.Text = dt2.Rows.Count
            ' Clearing first makes the X-th added row sit at index X, which the cell assignments
            ' below rely on.
            DGV_kotahMoashrat.Rows.Clear()
            For X = 0 To dt2.Rows.Count - 1
                DGV_kotahMoashrat.Rows.Add()
                DGV_kotahMoashrat.Item(0, X).Value = dt2.Rows(X).Item(0)
                DGV_kotahMoashrat.Item(1, X).Value = dt2.Rows(X).Item(1)
                DGV_kotahMoashrat.Item(2, X).Value = dt2.Rows(X).Item(2)
                DGV_kotahMoashrat.Item(3, X).Value = dt2.Rows(X).Item(3)
                DGV_kotahMoashrat.Item(4, X).Value = dt2.Rows(X).Item(4)
                DGV_kotahMoashrat.Item(5, X).Value = dt2.Rows(X).Item(5)
                DGV_kotahMoashrat.Item(6, X).Value = dt2.Rows(X).Item(6)
                DGV_kotahMoashrat.Item(7, X).Value = dt2.Rows(X).Item(7)
                DGV_kotahMoashrat.Item(8, X).Value = dt2.Rows(X).Item(8)
            Next
        Catch ex As Exception
            DGV_kotahMoashrat.Rows.Clear()
            TxT_addMosher.Text = 0
        End Try
    End Sub
    Private Sub laodDGV_Mjal()
        'دالة عرض المؤشرات حسب الخطة والمجال
        Try
            Dim dt2 As New DataTable
            ' Same layout as laodDGVAll, with results also limited to the field chosen in
            ' ListMgal. Both lists need a selected value for the WHERE clause to be complete.
            dt2 = readData("SELECT Kotah_Moasher_ID ,Mjal_name ,Mayar_name ,Rmz ,MoashrName ,Nsbah_moasher ,Lavel_now,Lavel_wanted,Modah  FROM Sql_Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & " AND Mgal_id=" & ListMgal.SelectedValue & " ORDER BY Rmz ; ")

            TxT_addMosher.Text = dt2.Rows.Count
            DGV_kotahMoashrat.Rows.Clear()
            For X = 0 To dt2.Rows.Count - 1
                DGV_kotahMoashrat.Rows.Add()
                DGV_kotahMoashrat.Item(0, X).Value = dt2.Rows(X).Item(0)
                DGV_kotahMoashrat.Item(1, X).Value = dt2.Rows(X).Item(1)
                DGV_kotahMoashrat.Item(2, X).Value = dt2.Rows(X).Item(2)
                DGV_kotahMoashrat.Item(3, X).Value = dt2.Rows(X).Item(3)
                DGV_kotahMoashrat.Item(4, X).Value = dt2.Rows(X).Item(4)
                DGV_kotahMoashrat.Item(5, X).Value = dt2.Rows(X).Item(5)
                DGV_kotahMoashrat.Item(6, X).Value = dt2.Rows(X).Item(6)
                DGV_kotahMoashrat.Item(7, X).Value = dt2.Rows(X).Item(7)
                DGV_kotahMoashrat.Item(8, X).Value = dt2.Rows(X).Item(8)
            Next
        Catch ex As Exception
            DGV_kotahMoashrat.Rows.Clear()
            TxT_addMosher.Text = 0
        End Try
    End Sub
    Private Sub laodDGV_Miyar()
        'دالة عرض المؤشرات حسب الخطة والمعيار
        Try
            Dim dt2 As New DataTable
            ' Same layout again, with results limited to the criterion chosen in ListBox_miyar
            ' instead of the field.
            dt2 = readData("SELECT Kotah_Moasher_ID ,Mjal_name ,Mayar_name ,Rmz ,MoashrName ,Nsbah_moasher ,Lavel_now,Lavel_wanted,Modah FROM Sql_Koth_Moashrat WHERE koth_main_id=" & List_Kotah.SelectedValue & " AND Miyar_id=" & ListBox_miyar.SelectedValue & " ORDER BY Rmz ; ")

            TxT_addMosher.Text = dt2.Rows.Count
            DGV_kotahMoashrat.Rows.Clear()
            For X = 0 To dt2.Rows.Count - 1
                DGV_kotahMoashrat.Rows.Add()
                DGV_kotahMoashrat.Item(0, X).Value = dt2.Rows(X).Item(0)
                DGV_kotahMoashrat.Item(1, X).Value = dt2.Rows(X).Item(1)
                DGV_kotahMoashrat.Item(2, X).Value = dt2.Rows(X).Item(2)
                DGV_kotahMoashrat.Item(3, X).Value = dt2.Rows(X).Item(3)
                DGV_kotahMoashrat.Item(4, X).Value = dt2.Rows(X).Item(4)
                DGV_kotahMoashrat.Item(5, X).Value = dt2.Rows(X).Item(5)
                DGV_kotahMoashrat.Item(6, X).Value = dt2.Rows(X).Item(6)
                DGV_kotahMoashrat.Item(7, X).Value = dt2.Rows(X).Item(7)
                DGV_kotahMoashrat.Item(8, X).Value = dt2.Rows(X).Item(8)
            Next
        Catch ex As Exception
            DGV_kotahMoashrat.Rows.Clear()
            TxT_addMosher.Text = 0
        End Try
    End Sub
    Private Sub LaodDGVProceAll()
        'دالة لتعبئة جدول الإجراءات الكلية لخطة
        Dim dt As DataTable = readData("SELECT ID,Mjal_name,ProcedureName FROM Sql_Koth_Procedures" &
                                       " WHERE KOTH_Main_id=" & List_Kotah.SelectedValue & ";")
        ' The procedure loaders have no Try of their own, so failures reach the caller. The plan
        ' handler clears DGV_Proce, the field and criterion handlers ignore the failure, and the
        ' cell-click handler has no handler at all.
        DGV_Proce.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            DGV_Proce.Rows.Add()
            DGV_Proce.Item(0, i).Value = dt.Rows(i).Item(0)
            DGV_Proce.Item(1, i).Value = dt.Rows(i).Item(1)
            DGV_Proce.Item(2, i).Value = dt.Rows(i).Item(2)
        Next
        ' Each procedure loader writes its own caption, so Label10 always names the filter the
        ' procedure grid was last loaded with.
        Label10.Text = " جميع الإجراءات المسجلة لكامل الخطة"

    End Sub
    Private Sub LaodDGVProceMjal()
        'دالة لتعبئة جدول الإجراءات حسب الخطة والمجال
        Dim dt As DataTable = readData("SELECT ID,Mjal_name,ProcedureName FROM Sql_Koth_Procedures" &
                                       " WHERE KOTH_Main_id=" & List_Kotah.SelectedValue &
                                       " AND Mgal_id=" & ListMgal.SelectedValue & ";")
        DGV_Proce.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            DGV_Proce.Rows.Add()
            DGV_Proce.Item(0, i).Value = dt.Rows(i).Item(0)
            DGV_Proce.Item(1, i).Value = dt.Rows(i).Item(1)
            DGV_Proce.Item(2, i).Value = dt.Rows(i).Item(2)
        Next
        Label10.Text = "الإجراءات المسجلة  للمجال المحدد"

    End Sub
    Private Sub LaodDGVProceMosher()
        'دالة لتعبئة جدول الإجراءات حسب الخطة والمؤشر المحدد
        Dim dt As DataTable = readData("SELECT ID,Mjal_name,ProcedureName FROM Sql_Koth_Procedures" &
                                       " WHERE KOTH_Main_id=" & List_Kotah.SelectedValue &
                                       " AND Kotah_Moashrat_id=" & DGV_kotahMoashrat.Item(0, DGV_kotahMoashrat.SelectedRows(0).Index).Value & ";")
        ' The indicator ID comes from cell 0 of the first selected row. The only caller checks
        ' SelectedRows.Count first, so there is always a row to read.
        DGV_Proce.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            DGV_Proce.Rows.Add()
            DGV_Proce.Item(0, i).Value = dt.Rows(i).Item(0)
            DGV_Proce.Item(1, i).Value = dt.Rows(i).Item(1)
            DGV_Proce.Item(2, i).Value = dt.Rows(i).Item(2)
        Next
        Label10.Text = " جميع الإجراءات المسجلة للمؤشر المحدد بالأعلى"

    End Sub
    Private Sub LaodDGVProceMiyar()
        'دالة لتعبئة جدول الإجراءات حسب الخطة والمعيار
        Dim dt As DataTable = readData("SELECT ID,Mjal_name,ProcedureName FROM Sql_Koth_Procedures" &
                                       " WHERE KOTH_Main_id=" & List_Kotah.SelectedValue &
                                       " AND Miyar_id=" & ListBox_miyar.SelectedValue & ";")
        DGV_Proce.Rows.Clear()

        For i As Integer = 0 To dt.Rows.Count - 1
            DGV_Proce.Rows.Add()
            DGV_Proce.Item(0, i).Value = dt.Rows(i).Item(0)
            DGV_Proce.Item(1, i).Value = dt.Rows(i).Item(1)
            DGV_Proce.Item(2, i).Value = dt.Rows(i).Item(2)
        Next
        Label10.Text = " جميع الإجراءات المسجلة للمعيار المحدد"

    End Sub

    Private Sub F_Koth_Editing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'اظهار الخطط حسب المدرسة
        fillListBox(List_Kotah, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main.KOTH_Main_ID, KOTH_Main.KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")
        ' ListMgal is filled before ListBox_miyar because the criteria query reads
        ' ListMgal.SelectedValue; reversing the two calls would filter criteria by no field.
        fillListBox(ListMgal, "Mjal_name", "Mjal_id", "SELECT MJAL_db.Mjal_id, MJAL_db.Mjal_name FROM MJAL_db;")
        fillListBox(ListBox_miyar, "Mayar_name", "Mayar_id", "SELECT MAYAR_db.Mayar_id, MAYAR_db.Mayar_name, MAYAR_db.Mgal_id " &
                    "FROM MAYAR_db WHERE (((MAYAR_db.Mgal_id)=" & ListMgal.SelectedValue & "));")
        ' Neither combo starts with a chosen value, so Butt_save refuses to save until an
        ' indicator row has been clicked and both values picked.
        Cmb_Lavel_wanted.SelectedIndex = -1
        Cmb_Modah.SelectedIndex = -1
    End Sub

    Private Sub List_Kotah_SelectedIndexChanged(sender As Object, e As EventArgs) Handles List_Kotah.SelectedIndexChanged

        Try
            ' laodDGVAll catches its own errors, so this Catch only handles failures from
            ' LaodDGVProceAll.
            laodDGVAll()
            LaodDGVProceAll()
        Catch ex As Exception
            DGV_Proce.Rows.Clear()
            Label10.Text = String.Empty
        End Try
    End Sub
    Private Sub ListMgal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListMgal.SelectedIndexChanged
        'معيار حسب المجال المختار للخطة المختارة
        Try
            ' The criteria list is refilled for the new field before the grids are filtered. The
            ' edit controls are then cleared because the previously chosen indicator may no longer
            ' be shown.
            fillListBox(ListBox_miyar, "Mayar_name", "Mayar_id", "SELECT MAYAR_db.Mayar_id, MAYAR_db.Mayar_name, MAYAR_db.Mgal_id " &
                        "FROM MAYAR_db WHERE (((MAYAR_db.Mgal_id)=" & ListMgal.SelectedValue & "));")
            laodDGV_Mjal()
            LaodDGVProceMjal()
            ClearText()

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This runs on mouse clicks only, so refilling ListBox_miyar in code never triggers the
    ''' criterion filter; only a user click does.
    ''' </summary>
    Private Sub ListBox_miyar_MouseClick(sender As Object, e As MouseEventArgs) Handles ListBox_miyar.MouseClick
        'عرض المؤشرات حسب المعيار
        Try
            laodDGV_Miyar()
            LaodDGVProceMiyar()
            ClearText()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DGV_kotahMoashrat_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV_kotahMoashrat.CellContentClick
        ' A click with no selected row does nothing.
        If DGV_kotahMoashrat.SelectedRows.Count = 0 Then

        Else
            ' Rmz and the current level are copied as they are. The wanted level and period may
            ' still be DBNull for an indicator not yet edited, so those combos are cleared instead
            ' of being given a null.
            TxT_Rmz.Text = DGV_kotahMoashrat.Item(3, DGV_kotahMoashrat.SelectedRows(0).Index).Value
            TxT_LevelNow.Text = DGV_kotahMoashrat.Item(6, DGV_kotahMoashrat.SelectedRows(0).Index).Value
            If Not IsDBNull(DGV_kotahMoashrat.Item(7, DGV_kotahMoashrat.SelectedRows(0).Index).Value) Then
                Cmb_Lavel_wanted.Text = (DGV_kotahMoashrat.Item(7, DGV_kotahMoashrat.SelectedRows(0).Index).Value)
            Else
                Cmb_Lavel_wanted.SelectedIndex = -1
            End If

            If Not IsDBNull(DGV_kotahMoashrat.Item(8, DGV_kotahMoashrat.SelectedRows(0).Index).Value) Then
                Cmb_Modah.Text = (DGV_kotahMoashrat.Item(8, DGV_kotahMoashrat.SelectedRows(0).Index).Value)
            Else
                Cmb_Modah.SelectedIndex = -1
            End If

            ' The procedure grid then narrows to the clicked indicator, replacing whatever plan,
            ' field or criterion filter it had.
            LaodDGVProceMosher()
        End If


    End Sub

    Private Sub Butt_save_Click(sender As Object, e As EventArgs) Handles Butt_save.Click
        ' All three must hold: a current level is present (it is filled only by clicking a row), a
        ' wanted level is chosen from the list, and a period is given, which may be typed. For
        ' example, a current level of 3, wanted-level index 2 and an empty period shows the
        ' message and writes nothing.
        If TxT_LevelNow.TextLength <> 0 And Not Cmb_Lavel_wanted.SelectedIndex = -1 And Not Cmb_Modah.Text = "" Then

            ' Single quotes are doubled so the chosen texts stay inside their SQL string literals.
            ' The grid is not reloaded here, so its hidden target and period cells are set to the
            ' saved values directly.
            UpData("UPDATE Koth_Moashrat SET Lavel_wanted = '" & Replace(Cmb_Lavel_wanted.Text, "'", "''") & "',Modah='" & Replace(Cmb_Modah.Text, "'", "''") &
                   "' WHERE Kotah_Moasher_ID=" & DGV_kotahMoashrat.Item(0, DGV_kotahMoashrat.SelectedRows(0).Index).Value & "")
            DGV_kotahMoashrat.Item(7, DGV_kotahMoashrat.SelectedRows(0).Index).Value = Cmb_Lavel_wanted.Text
            DGV_kotahMoashrat.Item(8, DGV_kotahMoashrat.SelectedRows(0).Index).Value = Cmb_Modah.Text
        Else
            MsgBox("فضلا اختر المؤشر من الجدول واكمل البيانات المطلوبه", my_msgCritical_Style, my_msgCaption)
        End If

    End Sub
    Private Sub ClearText()

        ' After this reset, Butt_save refuses to save until another indicator row is clicked,
        ' because TxT_LevelNow is empty and the wanted-level index is -1.
        TxT_Rmz.Text = String.Empty
        TxT_LevelNow.Text = String.Empty
        Cmb_Lavel_wanted.SelectedIndex = -1
        Cmb_Modah.SelectedIndex = -1

    End Sub

    Private Sub Butt_print_Click(sender As Object, e As EventArgs) Handles Butt_print.Click

        ' Both print buttons send the same plan query, ordered by Mgal_id, to MyPrintReport; they
        ' differ only in the report file used.
        MyPrintReport("SELECT * From Sql_Koth_Report WHERE KOTH_Main_ID=" & List_Kotah.SelectedValue & "  ORDER BY Mgal_id;", "Rep_cardKotah.rdlc")
    End Sub

    Private Sub Butt_printMnsah_Click(sender As Object, e As EventArgs) Handles Butt_printMnsah.Click
        MyPrintReport("SELECT * From Sql_Koth_Report WHERE KOTH_Main_ID=" & List_Kotah.SelectedValue & "  ORDER BY Mgal_id;", "Rep_cardKotah2.rdlc")
    End Sub
End Class
