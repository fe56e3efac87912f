Imports MySql.Data.MySqlClient
''' <summary>
''' The maker's online database, where schools, their subscriptions and their devices are
''' recorded. The connection string is the WebDbConnectionString setting.
''' </summary>
Public Class ClaWdata
    Public xConn As New MySqlConnection(My.Settings.WebDbConnectionString)
    Public schoolData As New DataTable
    ''' <summary>
    ''' Clears the table and fills it with the rows of the query.
    ''' </summary>
    Public Sub Fill_dataTable(sql As String, table As DataTable)
        Fill_dataTable(New MySqlCommand(sql, xConn), table)
    End Sub
    Private Sub Fill_dataTable(cmd As MySqlCommand, table As DataTable)
        table.Clear()
        Using da As New MySqlDataAdapter(cmd)
            da.Fill(table)
        End Using
    End Sub
    ''' <summary>
    ''' Opens xConn when it is closed. False, after a message, when the server can't be reached.
    ''' </summary>
    Public Function CheckConnWeb() As Boolean
        Try
            If xConn.State = ConnectionState.Closed Then xConn.Open()
            Return True
        Catch ex As Exception
            MsgBox("تعذر الاتصال بالخادم تأكد من اتصالك بالإنترنت" & vbCrLf & ex.Message, my_msgCritical_Style, my_msgCaption)
            Return False
        End Try
    End Function
    Private Function Found(sql As String, ParamArray values() As Object) As Boolean
        Dim cmd As New MySqlCommand(sql, xConn)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Dim tb As New DataTable
        Fill_dataTable(cmd, tb)
        Return tb.Rows.Count <> 0
    End Function
    Public Function Is_school_Registered(number_school As String) As Boolean
        Return Found("SELECT `id` FROM `schools` WHERE `number_school` = @p0;", number_school)
    End Function
    Public Function Is_app_Registered(school_id As Integer, App_id As Integer) As Boolean
        Return Found("SELECT `id` FROM `school_apps` WHERE `school_id` = @p0 AND `App_id` = @p1;", school_id, App_id)
    End Function
    Public Function Is_device_Registered(school_id As Integer, school_apps_id As Integer, pc_code As String) As Boolean
        Return Found("SELECT `id` FROM `school_devices` WHERE `school_id` = @p0 AND `school_apps_id` = @p1 AND `pc_code` = @p2;", school_id, school_apps_id, Trim(pc_code))
    End Function
End Class
