Imports MySql.Data.MySqlClient
Public Class F_importData
    ''' <summary>
    ''' Supplies this computer's values (CodePc, Active_code, the saved school number) and stores
    ''' the school number and activation state after a lookup.
    ''' </summary>
    Dim clsit As New SydanexClass
    ''' <summary>
    ''' Runs the server queries through Fill_dataTable and holds the connection xConn that the
    ''' insert command uses.
    ''' </summary>
    Dim cls As New ClaWdata
    ''' <summary>
    ''' Kept as a form field, so it outlives one click; column 0 of its first row is used as the
    ''' school id in every later query.
    ''' </summary>
    Dim school_tb As New DataTable
    ''' <summary>
    ''' Pre-fills the two text boxes that Button2_Click reads back, so the computer code and any
    ''' saved school number are shown before the user acts.
    ''' </summary>
    Private Sub F_addPC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TxT_code_pc.Text = clsit.CodePc()
        TxT_number_school.Text = clsit.get_NumberSchoolWzarh()
    End Sub
    ''' <summary>
    ''' Looks up the school, then its subscription row for application_id, then its devices, and
    ''' ends in one of three outcomes: already registered, newly inserted, or over the device limit.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim NumberSchool As String = Trim(TxT_number_school.Text)
        Try
            ' The number is escaped because it is joined into the SQL text.
            Dim sq As String = "SELECT * FROM schools  WHERE number_school = '" & MySqlHelper.EscapeString(NumberSchool) & "';"
            ' Only the row count and column 0 of the first row are used from this result.
            cls.Fill_dataTable(sq, school_tb)
            If school_tb.Rows.Count <> 0 Then
                ' get data from school_apps
                Dim sq_apps As String = "SELECT `id`, `Subscrip_date_end`, `status_actived` ,`AddDevices` FROM `school_apps` WHERE `school_id`= " & school_tb.Rows(0)(0) & " AND `App_id`=" & application_id & " ;"
                Dim apps_tb As New DataTable
                cls.Fill_dataTable(sq_apps, apps_tb)
                ' A match on this computer's code means it is already registered, so nothing is
                ' inserted.
                Dim sq_apps_devices_PcCode As String = "SELECT `device_name`,`pc_code`,`active_code`  FROM `school_devices` WHERE `school_id`= " & school_tb.Rows(0)(0) & " AND `school_apps_id` = " & apps_tb.Rows(0)(0) & " AND `pc_code`='" & MySqlHelper.EscapeString(Trim(TxT_code_pc.Text)) & "' ;"
                Dim apps_devices_PcCode_tb As New DataTable
                cls.Fill_dataTable(sq_apps_devices_PcCode, apps_devices_PcCode_tb)
                ' get data from school_devices with school_app_id
                Dim sq_apps_devices As String = "SELECT `device_name`,`pc_code`,`active_code`  FROM `school_devices` WHERE `school_id`= " & school_tb.Rows(0)(0) & " AND `school_apps_id` = " & apps_tb.Rows(0)(0) & " ;"
                Dim apps_devices_tb As New DataTable
                cls.Fill_dataTable(sq_apps_devices, apps_devices_tb)
                ' This check comes before the limit check, so a computer that is already
                ' registered is re-linked even when the school is at its device limit.
                If apps_devices_PcCode_tb.Rows.Count <> 0 Then
                    clsit.Updat_NumberSchoolWzarh(Trim(TxT_number_school.Text))
                    clsit.Updat_AppActive(apps_tb.Rows(0)(2))
                    MsgBox("  تم جلب بيانات الاشتراك لهذا الجهاز بنجاح قم بإغلاق البرنامج وتشغيله عند عدم التفعيل تأكد من صلاحية اشتراكك  ", my_msgInfo_Style, my_msgCaption)
                ElseIf apps_devices_tb.Rows.Count <= apps_tb.Rows(0)(3) Then
                    Dim sqlQuery = "INSERT INTO `school_devices`(`device_name`,`pc_code` ,`active_code`,`created_at`,`school_id`,`school_apps_id` ) " &
                                             "VALUES (@device_name ,@pc_code ,@active_code,@created_at,@school_id ,@school_apps_id)"
                    ' Unlike the lookups above, the insert binds its values as parameters rather
                    ' than joining them into the SQL text.
                    Dim comm As New MySqlCommand(sqlQuery, cls.xConn)
                    comm.Parameters.Add("@device_name", MySqlDbType.VarChar, 255).Value = Cmb_PcName.Text
                    comm.Parameters.Add("@pc_code", MySqlDbType.VarChar, 255).Value = Trim(TxT_code_pc.Text)
                    comm.Parameters.Add("@active_code", MySqlDbType.VarChar, 255).Value = clsit.Active_code()
                    ' The timestamp comes from this computer's clock, not the server's.
                    comm.Parameters.Add("@created_at", MySqlDbType.Timestamp).Value = Date.Now
                    comm.Parameters.Add("@school_id", MySqlDbType.Int64).Value = school_tb.Rows(0)(0)
                    comm.Parameters.Add("@school_apps_id", MySqlDbType.Int64).Value = apps_tb.Rows(0)(0)
                    ' If the connection check fails, the method leaves without inserting or saving
                    ' anything locally.
                    If cls.CheckConnWeb = False Then Exit Sub
                    comm.ExecuteNonQuery()
                    cls.xConn.Close()
                    ' The school number and activation status are saved locally only after the
                    ' insert has run.
                    clsit.Updat_NumberSchoolWzarh(Trim(TxT_number_school.Text))
                    clsit.Updat_AppActive(apps_tb.Rows(0)(2))
                    MsgBox("  تم إضافة الجهاز الجديد بنجاح اطلب مفتاح التفعيل عن طريق الواتس اب ", my_msgInfo_Style, my_msgCaption)
                Else
                    ' Reached when the registered device count is greater than AddDevices; nothing
                    ' is written on the server or locally.
                    MsgBox(" نأسف قد تجاوزت العدد المخصص لكم في الاجهزة  تواصل عن طريق الواتس اب لإضافة الجهاز أو حذف الاجهزة التي لاتحتاجها", my_msgInfo_Style, my_msgCaption)
                End If
            Else
                ' Reached when no school has this number; nothing is saved.
                MsgBox("عفوا لاتوجد مدرسة مسجلة بهذا الرقم الوزاري  توجه لشاشة  إرسال طلب الإشتراك ", my_msgInfo_Style, my_msgCaption)
            End If
        Catch ex As Exception
            ' Any exception from the queries or the insert ends up here, and its message is shown
            ' to the user.
            MsgBox("  يوجد مشكلة ما حاول مرة اخرى" & vbCrLf & ex.Message, my_msgInfo_Style, my_msgCaption)
            ' A failed query may have left the connection open.
            cls.xConn.Close()
        End Try
    End Sub
End Class
