' Lets a school record two text notes against each plan procedure that needs support, grouped by
' supervision field. Loading fills the plan and field lists; choosing a field runs LaodProce,
' which rebuilds the grid from the view for the chosen plan and field. Clicking a row copies its
' two note columns into the text boxes. Saving writes those boxes back to that row by its ID,
' reloads, then reselects the same row position. The print buttons send a report for the whole
' plan or for one field.
Imports MySql.Data.MySqlClient


Imports System.Data

Imports Microsoft.Reporting.WinForms

Public Class F_Kotah_Motabah_Eshraf
    ''' <summary>
    ''' Grid columns 0 to 5 follow the SELECT order, so save relies on column 0 being ID and the row
    ''' click relies on columns 4 and 5 being the notes.
    ''' </summary>
    Private Sub LaodProce()


        Dim mydt = New DataTable

        mydt = readData("SELECT ID,MJAL_Eshraf,ElementName,ProcedureName,DAM_ligan ,DAM_mshref  FROM Sql_Koth_Procedures WHERE MJAL_Eshraf_id=" & ListMgalEshraf.SelectedValue & " AND KOTH_Main_id= " & List_Kotah.SelectedValue & " AND NeedSupport=True ; ")
        ' Shows how many procedures matched.
        TxT_addProcedures.Text = mydt.Rows.Count
        ' Cleared so a reload replaces rows instead of appending.
        DataGridView1.Rows.Clear()
        For i As Integer = 0 To mydt.Rows.Count - 1
            DataGridView1.Rows.Add()
            DataGridView1.Item(0, i).Value = mydt.Rows(i).Item(0)
            DataGridView1.Item(1, i).Value = mydt.Rows(i).Item(1)
            DataGridView1.Item(2, i).Value = mydt.Rows(i).Item(2)
            DataGridView1.Item(3, i).Value = mydt.Rows(i).Item(3)
            DataGridView1.Item(4, i).Value = mydt.Rows(i).Item(4)
            DataGridView1.Item(5, i).Value = mydt.Rows(i).Item(5)

        Next

    End Sub

    Private Sub F_Kotah_Motabah_Eshraf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fillListBox(List_Kotah, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main.KOTH_Main_ID, KOTH_Main.KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")
        fillListBox(ListMgalEshraf, "MJAL_Eshraf", "MJAL_Eshraf_id", "SELECT MJAL_Eshraf_id, MJAL_Eshraf FROM MJAL_ESHRAF_db WHERE MJAL_Eshraf_id <> 0 order by MJAL_Eshraf_id;")
    End Sub

    Private Sub ListMgalEshraf_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListMgalEshraf.SelectedIndexChanged
        Try
            ' Any exception while loading is caught and dropped, so the grid and count keep their
            ' last contents.
            LaodProce()

            ' No row is chosen after a reload, so stale notes are cleared.
            TxT_DAM_ligan.Clear()
            TxT_DAM_mshref.Clear()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Butt_save_Click(sender As Object, e As EventArgs) Handles Butt_save.Click
        If (DataGridView1.Rows.Count <> 0) Then
            ' Needs a selected row; the first selected row is the one saved.
            Dim index As Integer = DataGridView1.SelectedRows(0).Index
            ' Single quotes are doubled so note text stays inside the SQL string literals.
            UpData2("UPDATE Koth_Procedures SET DAM_ligan ='" & Replace(TxT_DAM_ligan.Text, "'", "''") & "' ,DAM_mshref ='" & Replace(TxT_DAM_mshref.Text, "'", "''") & "' WHERE ID =" & DataGridView1.Item(0, index).Value & "; ")
            LaodProce()
            ' The reload may shrink the list, e.g. index 3 is reselected only when at least four
            ' rows return.
            If index < DataGridView1.Rows.Count Then
                DataGridView1.ClearSelection()
                DataGridView1.Rows(index).Selected = True
            End If

            MsgBox("تم الحفظ  بنجاح ", my_msgInfo_Style, my_msgCaption)
        End If
    End Sub
    Private Sub filldatagridviewCombobox(ByVal x As Integer)
        ' Binds the Element_id combo column to the element list, keyed by Elament_id.
        Dim cb As DataGridViewComboBoxColumn = DataGridView1.Columns("Element_id")
        cb.DataSource = readData("SELECT Elament_id, ElementName FROM Elements_ESHRAF_db  ORDER BY Elament_id;")
        cb.DisplayMember = "ElementName"
        cb.ValueMember = "Elament_id"
    End Sub

    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        If (DataGridView1.SelectedRows.Count <> 0) Then
            TxT_DAM_ligan.Clear()
            TxT_DAM_mshref.Clear()
            Dim index As Integer = DataGridView1.SelectedRows(0).Index
            ' DBNull notes are skipped, leaving the boxes empty.
            If Not IsDBNull(DataGridView1.Item(4, index).Value) Then
                TxT_DAM_ligan.Text = DataGridView1.Item(4, index).Value
            End If
            If Not IsDBNull(DataGridView1.Item(5, index).Value) Then
                TxT_DAM_mshref.Text = DataGridView1.Item(5, index).Value
            End If

        End If
    End Sub

    Private Sub Butt_print_Click(sender As Object, e As EventArgs) Handles Butt_print.Click
        MyPrintReport("SELECT * From Sql_KothEshrafReport WHERE KOTH_Main_ID=" & List_Kotah.SelectedValue & " AND NeedSupport=True ORDER BY MJAL_Eshraf_id;", "KothEshrafMtabahReport.rdlc")
    End Sub

    Private Sub Butt_printMjal_Click(sender As Object, e As EventArgs) Handles Butt_printMjal.Click
        ' Same report as the whole-plan print, narrowed to the selected field.
        MyPrintReport("SELECT * From Sql_KothEshrafReport WHERE KOTH_Main_ID=" & List_Kotah.SelectedValue & " AND MJAL_Eshraf_id =" & ListMgalEshraf.SelectedValue & " AND NeedSupport=True ORDER BY MJAL_Eshraf_id;", "KothEshrafMtabahReport.rdlc")

    End Sub
End Class
