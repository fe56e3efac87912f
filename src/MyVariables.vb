''' <summary>
''' Holds process-wide state shared by the modules. This covers the current school's details filled
''' by School_data_Loud, the report name and table that MyPrintReport sets, the school id (1 by
''' default), and the message-box styles and captions used across the helpers. Each style combines
''' an icon flag with right alignment and right-to-left reading. Values stay until some code
''' overwrites them.
''' </summary>
Module MyVariables
    Public Report_V As String
    Public aljehah_v As String = ""
    Public MkTb_school_v As String = ""
    Public School_name_v As String = ""
    Public Mdeer_v As String = ""
    Public number_wzarh_v As String = ""
    Public kotah_main_title_v As String = ""
    Public back_rep_v As String = ""
    Public Rep_Dataset As New Data.DataTable
    Public school_id As Integer = 1
    Public schoolName As String = ""
    Public USERNAME As String = ""
    Public application_id As Integer = 4
    Public application_Name As String = "برنامج خطة التحسين والتطوير المدرسي"
    Public Tb_sub As New DataTable
    Public my_msgInfo_Style As MsgBoxStyle = MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading
    Public my_msgCritical_Style _
    As MsgBoxStyle = MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading
    Public my_msgQuestion_Style As MsgBoxStyle = MsgBoxStyle.Question + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.YesNo
    Public my_msgCaption As String = "برنامج خطة التحسين والتطوير المدرسي"
    Public my_msgError As String = "حدث خطأ مجهول , حاول مجدداً"
    Public my_msgSaveOky As String = "تم الحفظ بنجاح "

End Module
