Imports System.Security.Cryptography
Imports System.Text
''' <summary>
''' Registration of this copy: the code of this computer, the activation key that belongs to it, and
''' the key and subscription status kept in My.Settings. Nothing here makes a key for the user; the
''' key comes from the maker, and checkApp refuses until the kept key and status are right.
''' </summary>
Public Class SydanexClass
    ''' <summary>
    ''' A code for this computer, the same on every run: a hash of the machine's name and processors.
    ''' </summary>
    Public Function CodePc() As String
        Return Hash(Environment.MachineName & "|" & Environment.ProcessorCount & "|" & Environment.OSVersion.Platform.ToString).Substring(0, 16)
    End Function
    ''' <summary>
    ''' The activation key of this computer, derived one way from CodePc.
    ''' </summary>
    Public Function Active_code() As String
        Return Hash(StrReverse(CodePc()) & application_id).Substring(8, 20)
    End Function
    Private Function Hash(text As String) As String
        Using sha As SHA256 = SHA256.Create()
            Return BitConverter.ToString(sha.ComputeHash(Encoding.UTF8.GetBytes(text))).Replace("-", "")
        End Using
    End Function
    Public Sub Save_PCSerialNumber(key As String)
        My.Settings.PCSerialNumber = key
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Keeps the subscription status (status_actived) that the online server returned.
    ''' </summary>
    Public Sub Updat_AppActive(status As Object)
        My.Settings.AppActive = CBool(status)
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' The school's ministry number (Schools.number_wzarh of school_id), or "" when there is none.
    ''' </summary>
    Public Function get_NumberSchoolWzarh() As String
        Dim tb As DataTable = readData("SELECT number_wzarh FROM Schools WHERE school_id = " & school_id & ";")
        If tb.Rows.Count = 0 Then Return ""
        Return tb.Rows(0)(0).ToString
    End Function
    Public Sub Updat_NumberSchoolWzarh(number As String)
        RunCommand("UPDATE Schools SET number_wzarh = ? WHERE school_id = ?;", number, school_id)
        number_wzarh_v = number
    End Sub
    ''' <summary>
    ''' True only when the kept key is this computer's key and the kept subscription is active.
    ''' </summary>
    Public Function checkApp() As Boolean
        Return My.Settings.PCSerialNumber = Active_code() AndAlso My.Settings.AppActive
    End Function
    ''' <summary>
    ''' This is the full edition, so the registration check always runs.
    ''' </summary>
    Public Function TrialVersion() As Boolean
        Return False
    End Function
End Class
