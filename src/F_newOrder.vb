' Registers a school, its subscription to the current application and the requesting computer in a
' MySQL database as three chained steps, run when the send button is clicked. Each step first asks
' ClaWdata whether the record already exists and inserts only if it does not, so a repeated
' submission reuses existing rows. The order is fixed: the school id is read back after the first
' step and feeds the subscription step, whose own id feeds the device step. ClaWdata supplies the
' connection, the existence checks and the table fills, while SydanexClass supplies the computer
' code on load and the activation code.
Imports System.Globalization
Imports MySql.Data.MySqlClient

Public Class F_newOrder
    ''' <summary>
    ''' Shared helper: its xConn connection and its schoolData table are reused by every step of the
    ''' click handler.
    ''' </summary>
    Dim cls As New ClaWdata
    Dim clsit As New SydanexClass
    Private Sub Btn_sent_Click(sender As Object, e As EventArgs) Handles Btn_sent.Click
        Dim arCultureInfo As New CultureInfo("ar-eg")
        ' The checks run in this order, so only the first empty field is reported. Text made only
        ' of spaces counts as filled in.
        If TxT_school_n.Text = String.Empty Then
            MsgBox("عفوا ادخل اسم المدرسة اولاً", my_msgInfo_Style, my_msgCaption)
            Exit Sub

        ElseIf Cmb_almarhala.Text = String.Empty Then
            MsgBox("عفوا ادخل مرحلة المدرسة اولاً", my_msgInfo_Style, my_msgCaption)
            Exit Sub
        ElseIf Cmb_Bnin_BnaT.Text = String.Empty Then
            MsgBox("عفوا ادخل جنس المدرسة اولاً", my_msgInfo_Style, my_msgCaption)
            Exit Sub
        ElseIf TxT_city.Text = String.Empty Then
            MsgBox("عفوا ادخل المدينة اولاً", my_msgInfo_Style, my_msgCaption)
            Exit Sub
        ElseIf TxT_number_school.Text = String.Empty Then
            MsgBox("عفوا ادخل الرقم الوزاري اولاً", my_msgInfo_Style, my_msgCaption)
            Exit Sub
        ElseIf TxT_mobile.Text = String.Empty Then
            MsgBox("عفوا ادخل رقم الجوال اولاً", my_msgInfo_Style, my_msgCaption)
            Exit Sub
        ElseIf TxT_manager.Text = String.Empty Then
            MsgBox("عفوا ادخل اسم الدير /ة", my_msgInfo_Style, my_msgCaption)
            Exit Sub
        End If

        Try

            ' A school is identified by its trimmed ministry number, so an existing school is
            ' reused and not inserted again.
            If cls.Is_school_Registered(Trim(TxT_number_school.Text)) = False Then
                Dim sSql = "INSERT INTO `schools`(`school_n`, `almarhala` ,`Banin_bnaT`, `number_school`, `mobile`, `City`, `manager`, `date_in_register`,`status`,`created_at`) VALUES (@school_n , @almarhala ,@Banin_bnaT, @number_school, @mobile, @City, @manager ,@date_in_register, @status, @created_at)"
                Dim cmd As MySqlCommand = New MySqlCommand(sSql, cls.xConn)

                cmd.Parameters.Add("@school_n", MySqlDbType.VarChar, 255).Value = Trim(TxT_school_n.Text)
                cmd.Parameters.Add("@almarhala", MySqlDbType.VarChar, 255).Value = Cmb_almarhala.Text
                cmd.Parameters.Add("@Banin_bnaT", MySqlDbType.VarChar, 255).Value = Cmb_Bnin_BnaT.Text
                cmd.Parameters.Add("@number_school", MySqlDbType.VarChar, 255).Value = Trim(TxT_number_school.Text)
                cmd.Parameters.Add("@mobile", MySqlDbType.VarChar, 20).Value = TxT_mobile.Text
                cmd.Parameters.Add("@City", MySqlDbType.VarChar, 50).Value = Trim(TxT_city.Text)
                cmd.Parameters.Add("@app_price", MySqlDbType.VarChar, 50).Value = Trim(Tx_app_price.Text)

                cmd.Parameters.Add("@manager", MySqlDbType.VarChar, 255).Value = TxT_manager.Text
                cmd.Parameters.Add("@date_in_register", MySqlDbType.VarChar, 255).Value = Date.Today.Date.ToString("yyy/MM/dd")
                cmd.Parameters.Add("@status", MySqlDbType.Bit).Value = 0
                cmd.Parameters.Add("@created_at", MySqlDbType.DateTime).Value = Date.Now()

                ' The connection is checked just before each insert. If the check fails, the
                ' handler returns with no message and none of the later steps run.
                If Not cls.CheckConnWeb Then
                    Exit Sub
                End If
                cmd.ExecuteNonQuery()
                cls.xConn.Close()

                clsit.Updat_NumberSchoolWzarh(Trim(TxT_number_school.Text))

            End If

            ' The school is read back by its number whether it was just inserted or already
            ' existed. The value is escaped because it is concatenated into the SQL text.
            cls.Fill_dataTable("Select * From schools WHERE `number_school`= '" & MySqlHelper.EscapeString(Trim(TxT_number_school.Text)) & "'; ", cls.schoolData)

            ' The first column of the first row is taken as the school id. If no row came back,
            ' Rows(0) throws and the Catch below reports the error.
            Dim Num_school = CInt(cls.schoolData.Rows(0).Item(0))

            ' A subscription is identified by the pair of school id and the global application_id.
            If cls.Is_app_Registered(Num_school, application_id) = False Then

                Dim sSql = "INSERT INTO `school_apps`(`App_Name`,`school_id`, `App_id` ,`date_in_register`,`Subscrip_date_end`,`app_price`,`created_at` ) VALUES (@App_Name,@school_id, @App_id ,@date_in_register,@Subscrip_date_end,@app_price,@created_at)"
                Dim cmd As MySqlCommand = New MySqlCommand(sSql, cls.xConn)
                cmd.Parameters.Add("@App_Name", MySqlDbType.VarChar, 255).Value = application_Name
                cmd.Parameters.Add("@school_id", MySqlDbType.VarChar, 255).Value = CInt(Num_school)
                cmd.Parameters.Add("@App_id", MySqlDbType.Int64).Value = application_id
                ' The registration date and the subscription end date are both set to today's date
                ' when the row is created.
                cmd.Parameters.Add("@date_in_register", MySqlDbType.VarChar, 255).Value = Date.Today.Date.ToString("yyy/MM/dd")
                cmd.Parameters.Add("@Subscrip_date_end", MySqlDbType.VarChar, 255).Value = Date.Today.Date.ToString("yyy/MM/dd")
                cmd.Parameters.Add("@app_price", MySqlDbType.VarChar, 50).Value = Trim(Tx_app_price.Text)
                cmd.Parameters.Add("@created_at", MySqlDbType.DateTime).Value = Date.Now()
                If Not cls.CheckConnWeb Then
                    Exit Sub
                End If
                cmd.ExecuteNonQuery()
                cls.xConn.Close()

            End If

            Dim Dt_school_app_id As New DataTable()
            ' Reads the subscription row back to get its id from the first column, which becomes
            ' the device's school_apps_id.
            cls.Fill_dataTable("Select * From school_apps WHERE `school_id`= " & CInt(Num_school) & " AND App_id=" & application_id & " ; ", Dt_school_app_id)

            If cls.Is_device_Registered(CInt(Num_school), CInt(Dt_school_app_id.Rows(0).Item(0)), TxT_code_pc.Text) = False Then
                Dim sSql = "INSERT INTO `school_devices`(`device_name`,`pc_code` ,`active_code`,`school_id`,`school_apps_id`,`created_at` ) VALUES (@device_name ,@pc_code ,@active_code,@school_id ,@school_apps_id,@created_at)"
                Dim cmd As MySqlCommand = New MySqlCommand(sSql, cls.xConn)
                ' Every device registered from this form gets this same fixed label as its name.
                cmd.Parameters.Add("@device_name", MySqlDbType.VarChar, 255).Value = "الجهاز الرئيسي"
                cmd.Parameters.Add("@pc_code", MySqlDbType.VarChar, 255).Value = Trim(TxT_code_pc.Text)
                ' A fresh activation code from SydanexClass is stored with the device.
                cmd.Parameters.Add("@active_code", MySqlDbType.VarChar, 255).Value = clsit.Active_code()
                cmd.Parameters.Add("@school_id", MySqlDbType.Int64).Value = CInt(Num_school)
                cmd.Parameters.Add("@school_apps_id", MySqlDbType.Int64).Value = Dt_school_app_id.Rows(0).Item(0)
                cmd.Parameters.Add("@created_at", MySqlDbType.DateTime).Value = Date.Now()

                If Not cls.CheckConnWeb Then
                    Exit Sub
                End If
                cmd.ExecuteNonQuery()
                cls.xConn.Close()

            End If

            ' Shown both when rows were inserted and when all three records already existed.
            MsgBox("تم الحفظ بنجاح", my_msgInfo_Style, my_msgCaption)
        Catch ex As Exception
            ' Any exception from the steps is shown with its message. Rows inserted by earlier
            ' steps stay in place.
            MsgBox("  حدث خطأ ما يرجاء المحاولة مرة اخرى" & vbCrLf & ex.Message, my_msgInfo_Style, my_msgCaption)

        End Try

    End Sub

    ''' <summary>
    ''' Fills the computer code on load, so the device step has a value to check and insert.
    ''' </summary>
    Private Sub F_newOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TxT_code_pc.Text = clsit.CodePc
    End Sub
End Class
