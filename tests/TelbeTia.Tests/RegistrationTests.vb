Imports MySql.Data.MySqlClient
Imports TelbeTia

''' <summary>The panels of F_Regiset, against the online server's stand-in (MariaDB).</summary>
Public Class RegistrationTests
    Inherits TestBase

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with empty devices,
    ''' subscriptions and schools on the web database.
    ''' </summary>
    Public Sub New()
        Web("DELETE FROM school_devices; DELETE FROM school_apps; DELETE FROM schools;")
    End Sub

    ''' <summary>
    ''' Opens its own connection from the settings on each call. Fill runs any SQL and returns its
    ''' result set, or an empty table for statements that return none.
    ''' </summary>
    Private Shared Function Web(sql As String) As DataTable
        Using conn As New MySqlConnection(TelbeTia.My.Settings.WebDbConnectionString)
            Dim dt As New DataTable
            Using da As New MySqlDataAdapter(sql, conn)
                da.Fill(dt)
            End Using
            Return dt
        End Using
    End Function

    ''' <summary>Opens F_Regiset from the menu and clicks one of its side buttons; returns the panel it shows.</summary>
    Private Function Panel(Of T As Control)(click As Func(Of F_Regiset, Button)) As T
        Dim regiset = Open(Forms.F_Regiset)
        click(regiset).PerformClick()
        ' The clicked button must leave its panel as the first control of PN_Fill; if it is not of
        ' type T, CType throws InvalidCastException.
        Return CType(regiset.PN_Fill.Controls(0), T)
    End Function

    <Fact>
    Public Sub NewOrder_RefusesAnEmptyField_AndRecordsSchoolSubscriptionAndDeviceOnce()
        Dim f = Panel(Of F_newOrder)(Function(r) r.Btn_newUser)
        f.Btn_sent.PerformClick()
        ' With every field empty, only the school-name message appears, so that field is checked
        ' first.
        Assert.Equal("عفوا ادخل اسم المدرسة اولاً", Messages.Single())
        f.TxT_school_n.Text = "مدرسة النور"
        f.Cmb_almarhala.Text = "الابتدائية"
        f.Cmb_Bnin_BnaT.Text = "بنين"
        f.TxT_city.Text = "الرياض"
        f.TxT_number_school.Text = "555"
        f.TxT_mobile.Text = "0500000000"
        f.Btn_sent.PerformClick()
        ' With all fields filled except the manager, the manager's name is the field reported.
        Assert.Equal("عفوا ادخل اسم الدير /ة", Messages.Last())
        f.TxT_manager.Text = "أحمد"
        f.Btn_sent.PerformClick()
        f.Btn_sent.PerformClick()
        ' Both sends report success, yet the Single calls below require exactly one school, one
        ' subscription and one device, so a repeated send adds no duplicate rows.
        Assert.Equal({"تم الحفظ بنجاح", "تم الحفظ بنجاح"}, Messages.Skip(2))
        Assert.Equal("555", Web("SELECT number_school FROM schools").Rows.Cast(Of DataRow).Single()(0))
        Dim app = Web("SELECT App_id, status_actived FROM school_apps").Rows.Cast(Of DataRow).Single()
        Assert.Equal(4, CInt(app(0)))
        ' The new subscription is for App_id 4 and starts inactive.
        Assert.False(CBool(app(1)))
        Dim device = Web("SELECT pc_code, active_code FROM school_devices").Rows.Cast(Of DataRow).Single()
        Dim cls As New SydanexClass()
        ' The device row holds the codes SydanexClass computes for this machine.
        Assert.Equal(cls.CodePc(), device(0))
        Assert.Equal(cls.Active_code(), device(1))
        ' The ministry number is also written to the local Schools table.
        Assert.Equal("555", Scalar("SELECT number_wzarh FROM Schools"))
    End Sub

    <Fact>
    Public Sub ImportData_FindsTheSchool_KnowsThisDevice_AddsANewOneWhileAllowed()
        Dim f = Panel(Of F_importData)(Function(r) r.Btn_Add_Pc)
        f.TxT_number_school.Text = "999"
        f.Button2.PerformClick()
        ' An unknown number is refused because the web table has no school with it.
        Assert.StartsWith("عفوا لاتوجد مدرسة مسجلة بهذا الرقم الوزاري", Messages.Single())
        ' School 7 gets a subscription with AddDevices 1 and one device whose code is this
        ' machine's code, as read from the panel's text box.
        Web("INSERT INTO schools (id, school_n, number_school) VALUES (7, 'مدرسة', '999');" &
            "INSERT INTO school_apps (id, school_id, App_id, AddDevices) VALUES (3, 7, 4, 1);" &
            "INSERT INTO school_devices (device_name, pc_code, school_id, school_apps_id) VALUES ('الجهاز الرئيسي', '" & f.TxT_code_pc.Text & "', 7, 3);")
        f.Button2.PerformClick()
        Assert.StartsWith("  تم جلب بيانات الاشتراك لهذا الجهاز بنجاح", Messages.Last())
        ' Fetching for a known device copies the school's number into the local table but leaves
        ' AppActive false.
        Assert.Equal("999", Scalar("SELECT number_wzarh FROM Schools"))
        Assert.False(TelbeTia.My.Settings.AppActive)
        f.TxT_code_pc.Text = "PC-2"
        f.Cmb_PcName.Text = "جهاز المعمل"
        f.Button2.PerformClick()
        ' An unknown code for a known school is added as a new device, under the name chosen in
        ' the combo box.
        Assert.StartsWith("  تم إضافة الجهاز الجديد بنجاح", Messages.Last())
        Assert.Equal("جهاز المعمل", Web("SELECT device_name FROM school_devices WHERE pc_code = 'PC-2'").Rows(0)(0))
        f.TxT_code_pc.Text = "PC-3"
        f.Button2.PerformClick()
        ' With AddDevices 1 and one device already registered, one more device was accepted and a
        ' third is refused, so the count stays at 2.
        Assert.StartsWith(" نأسف قد تجاوزت العدد المخصص", Messages.Last())
        Assert.Equal(2L, CLng(Web("SELECT COUNT(*) FROM school_devices").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub Actived_RefusesAnEmptyAndAWrongKey()
        Dim f = Panel(Of F_Actived)(Function(r) r.Button1)
        f.TxT_Active_code.Text = ""
        f.Btn_Actived.PerformClick()
        f.TxT_Active_code.Text = "0000-1111"
        f.Btn_Actived.PerformClick()
        ' The empty key and the wrong key each produce their own message, in that order, and
        ' nothing else is shown.
        Assert.Equal({"عفوا ادخل مفتاح التفعيل اولاً", " عفوا مفتاح التفعيل غير صحيح تأكد من كتابتة بشكل صحيح"}, Messages)
        ' A refused key is not kept in the settings.
        Assert.NotEqual("0000-1111", TelbeTia.My.Settings.PCSerialNumber)
    End Sub

    <Fact>
    Public Sub Instruction_ShowsTheRegistrationSteps()
        Dim f = Panel(Of F_Instruction)(Function(r) r.Btn_Instruction)
        Assert.Contains("مفتاح التفعيل", f.Lbl_Steps.Text)
        Assert.True(f.Visible)
    End Sub
    <Fact>
    Public Sub CheckConnWeb_SaysSoWhenTheServerCannotBeReached()
        Dim cls As New ClaWdata()
        Assert.True(cls.CheckConnWeb())
        cls.xConn.Close()
        ' The connection is closed before its string is replaced. Port 1 with a two-second timeout
        ' makes the connection attempt fail quickly.
        cls.xConn.ConnectionString = "server=127.0.0.1;port=1;user id=telbetia;password=telbetia;Connect Timeout=2"
        Assert.False(cls.CheckConnWeb())
        ' The failure is reported as one message and a False result, not as an exception.
        Assert.StartsWith("تعذر الاتصال بالخادم", Messages.Single())
    End Sub
End Class
