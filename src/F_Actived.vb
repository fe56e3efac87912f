''' <summary>
''' Compares the trimmed key the user typed with the value from clsit.Active_code. On a match it
''' saves the key through Save_PCSerialNumber, starts a new copy of the program and kills the
''' current process. Load fills the box from the PCSerialNumber setting.
''' </summary>
Public Class F_Actived
    Dim clsit As New SydanexClass
    Dim cls As New ClaWdata
    Dim school_tb As New DataTable
    Private Sub Btn_Actived_Click(sender As Object, e As EventArgs) Handles Btn_Actived.Click
        If TxT_Active_code.Text = String.Empty Then
            MsgBox("عفوا ادخل مفتاح التفعيل اولاً", my_msgInfo_Style, my_msgCaption)
        ElseIf clsit.Active_code() = Trim(TxT_Active_code.Text) Then
            clsit.Save_PCSerialNumber(Trim(TxT_Active_code.Text))
            MsgBox("تم الحفظ بنجاح سوف يتم إغلاق البرنامج وتشغيلة مرة اخرى ليتم التفعيل", my_msgInfo_Style, my_msgCaption)
            Dim strModuleName As String = Process.GetCurrentProcess.ProcessName
            ' The relaunch assumes the executable's file name is the process name plus ".exe".
            Process.Start(strModuleName & ".exe")
            ' Kill ends the process at once, without normal form closing.
            Process.GetCurrentProcess.Kill()
        Else
            MsgBox(" عفوا مفتاح التفعيل غير صحيح تأكد من كتابتة بشكل صحيح", my_msgInfo_Style, my_msgCaption)
        End If
    End Sub
    Private Sub F_Actived_Load(sender As Object, e As EventArgs) Handles Me.Load
        TxT_Active_code.Text = My.Settings.PCSerialNumber
    End Sub
End Class
