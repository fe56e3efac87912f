Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
''' <summary>
''' Manages a school's improvement plans stored in the KOTH_Main table. A list box shows the plans
''' for the current school_id. Clicking an entry loads its fields into the editor, and buttons add,
''' update or delete a row. Each write is followed by re-running the list query so the list matches
''' the table. Button enabling acts as a mode switch: a selection enables update and delete and
''' disables save, while TextClear restores add mode. Update and delete use List_Kotah.SelectedValue
''' as the row key, so they need a prior list selection.
''' </summary>
Public Class Frm_KotahMain
    Private Sub Frm_KotahMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '--------------------------------------------------وضع خطط التحسين والتطوير في القائمة ------------------------
        fillListBox(List_Kotah, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main_ID, KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")
        ' Nothing is selected at startup, so only save is usable.
        Btn_delet.Enabled = False
        Btn_update.Enabled = False
    End Sub
    Private Sub Btn_addKotah_Click(sender As Object, e As EventArgs) Handles Btn_save.Click
        ' The checks run in order and stop at the first empty field; the date needs no check
        ' because the picker always holds a value.
        If Tx_KOTH_Name.Text = String.Empty Then
            MessageBox.Show("فضلا يجب كتابة  مسمى للخطة", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return
        ElseIf Cmb_Laval_ReportLast.Text = String.Empty Then
            MessageBox.Show("فضلا يجب   اختيار مستوى اخر تقييم عام للمدرسة", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return
        ElseIf Cmb_Laval_NWTG.Text = String.Empty Then
            MessageBox.Show("فضلا يجب اختيار   مستوى نواتج التعلم", "تنبية", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            Return
        End If
        ' Single quotes are doubled so the text fits inside SQL literals. The date is formatted
        ' with the invariant culture, so it is always year/month/day digits with slashes, whatever
        ' the user's locale.
        InsertData(" INSERT INTO KOTH_Main (KOTH_Name, Laval_ReportLast, Laval_NWTG,Date_Koth,school_id ) values ('" & Tx_KOTH_Name.Text.Replace("'", "''") & "','" & Cmb_Laval_ReportLast.Text.Replace("'", "''") & "','" & Cmb_Laval_NWTG.Text.Replace("'", "''") & "','" & DP_Date_Koth.Value.ToString("yyyy/MM/dd", System.Globalization.CultureInfo.InvariantCulture) & "', " & school_id & ")")
        '--------------------------------------------------وضع خطط التحسين والتطوير في القائمة ------------------------
        fillListBox(List_Kotah, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main.KOTH_Main_ID, KOTH_Main.KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")
    End Sub

    Private Sub Btn_editeReport_Click(sender As Object, e As EventArgs) Handles Btn_update.Click
        ' The row is chosen by the selected list value rather than by school_id, and the text
        ' fields are escaped the same way as in the insert.
        UpData(" UPDATE KOTH_Main SET KOTH_Name='" & Tx_KOTH_Name.Text.Replace("'", "''") & "', Laval_ReportLast ='" & Cmb_Laval_ReportLast.Text.Replace("'", "''") & "', Laval_NWTG ='" & Cmb_Laval_NWTG.Text.Replace("'", "''") & "',Date_Koth ='" & DP_Date_Koth.Value.ToString("yyyy/MM/dd", System.Globalization.CultureInfo.InvariantCulture) & "' WHERE koth_main_id = " & List_Kotah.SelectedValue & "; ")
        fillListBox(List_Kotah, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main_ID, KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")
        ' Clearing after the update returns the form to add mode.
        TextClear()
    End Sub

    Private Sub List_Kotah_MouseClick(sender As Object, e As MouseEventArgs) Handles List_Kotah.MouseClick
        Dim data As New DataTable
        ' A click on an empty area leaves SelectedValue as Nothing, so no query is built.
        If List_Kotah.SelectedValue Is Nothing Then Return
        data = readData("SELECT KOTH_Main_ID, KOTH_Name ,Laval_ReportLast, Laval_NWTG,Date_Koth FROM KOTH_Main WHERE koth_main_id = " & List_Kotah.SelectedValue & ";")
        If data.Rows.Count = 0 Then
        Else
            ' Columns are read by position in SELECT order: 1 name, 2 last report level, 3
            ' outcomes level, 4 date.
            Tx_KOTH_Name.Text = data.Rows(0)(1)
            Cmb_Laval_ReportLast.Text = data.Rows(0)(2)
            Cmb_Laval_NWTG.Text = data.Rows(0)(3)
            DP_Date_Koth.Value = CDate(data.Rows(0)(4))
            Btn_delet.Enabled = True
            Btn_update.Enabled = True
            ' Save is disabled so a loaded plan cannot be inserted again as a duplicate.
            Btn_save.Enabled = False
        End If
    End Sub
    Private Sub TextClear()
        Tx_KOTH_Name.Text = String.Empty
        Cmb_Laval_ReportLast.Text = String.Empty
        Cmb_Laval_NWTG.Text = String.Empty
        ' Now resets the picker to the current date and time.
        DP_Date_Koth.Value = Now

        Btn_delet.Enabled = False
        Btn_update.Enabled = False
        Btn_save.Enabled = True
    End Sub

    Private Sub Btn_clear_Click(sender As Object, e As EventArgs) Handles Btn_clear.Click
        TextClear()
    End Sub

    Private Sub Btn_delet_Click(sender As Object, e As EventArgs) Handles Btn_delet.Click
        Dim iResult As MsgBoxResult
        iResult = MsgBox("هل أنت متأكد أنك تريد حذف  للخطة سوف تفقد أي برامج أو إجراءات تم عملها ", my_msgQuestion_Style, "تنبية !")
        ' Only a Yes answer proceeds; any other answer leaves the data unchanged.
        If iResult = vbYes Then
            Dim DataDelet As String
            DataDelet = "DELETE * FROM KOTH_Main WHERE koth_main_id = " & List_Kotah.SelectedValue & ";"
            DeletData(DataDelet)
            '--------------------------------------------------وضع خطط التحسين والتطوير في القائمة ------------------------
            fillListBox(List_Kotah, "KOTH_Name", "KOTH_Main_ID", "SELECT KOTH_Main_ID, KOTH_Name FROM KOTH_Main WHERE (((school_id)=" & school_id & "));")
            ' The list is reloaded before clearing, so the deleted plan disappears and the editor
            ' returns to add mode.
            TextClear()
        End If
    End Sub

End Class
