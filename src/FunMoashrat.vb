' Computes, for one domain within one plan, what share of its indicators carries a given strength
' or weakness flag, as a whole percentage. It also maps a school's current level to the next one.
' Each ratio function runs two grouped counts through readData: one for all indicators of the
' domain and plan pair, and one for the indicators with the flag. The result is the flagged count
' multiplied by 100 over the total.
Imports System.Data.OleDb
Module FunMoashrat

    Public Function RatioMjal(Mjal_id As Integer, koth_main_id As Integer) As Double
        ' ----------------------------تحسب نسبة عدد فقرات الضعف بالمجال
        Dim tabDataCountCount As DataTable = readData("SELECT Count(Kotah_Moasher_ID) AS CountMoashrat FROM Sql_Koth_Moashrat GROUP BY MJAL_Eshraf_id, koth_main_id " _
                           & "HAVING (((MJAL_Eshraf_id)=" & Mjal_id & ") AND ((koth_main_id)=" & koth_main_id & "));")
        Dim tabDataCounStrengths As DataTable = readData("SELECT Count(Kotah_Moasher_ID) AS CountMoashrat FROM Sql_Koth_Moashrat GROUP BY MJAL_Eshraf_id, koth_main_id,Strengths_Weaknesses " _
          & "HAVING (((MJAL_Eshraf_id)=" & Mjal_id & ") AND ((koth_main_id)=" & koth_main_id & ") AND ((Strengths_Weaknesses)='ضعف'));")
        ' With no indicators for the domain there is no row, and the ratio is 0.
        If tabDataCountCount.Rows.Count = 0 Then Return 0
        ' Each HAVING query gives at most one row because it groups on the keys it filters. For
        ' example, 8 indicators with 1 flagged gives 12.5, and Math.Round's default round-to-even
        ' turns that into 12, not 13.
        Dim RatioCount As Double = 100 / tabDataCountCount.Rows(0)(0)
        ' readData also returns an empty table when a query fails, so a failed flag count reads as
        ' no flagged rows and the result is 0.
        If tabDataCounStrengths.Rows.Count <> 0 Then
            RatioMjal = RatioCount * tabDataCounStrengths.Rows(0)(0)
        Else
            RatioMjal = 0
        End If
        Return Math.Round(RatioMjal)
    End Function
    Public Function RatioStrengths_Mjal(Mjal_id As Integer, koth_main_id As Integer) As Double
        ' ----------------------------تحسب نسبة عدد فقرات القوة بالمجال
        Dim tabDataCountCount As DataTable = readData("SELECT Count(Kotah_Moasher_ID) AS CountMoashrat FROM Sql_Koth_Moashrat GROUP BY MJAL_Eshraf_id, koth_main_id " _
                           & "HAVING (((MJAL_Eshraf_id)=" & Mjal_id & ") AND ((koth_main_id)=" & koth_main_id & "));")
        ' Same computation as RatioMjal, with the other flag value in the HAVING clause.
        Dim tabDataCounStrengths As DataTable = readData("SELECT Count(Kotah_Moasher_ID) AS CountMoashrat FROM Sql_Koth_Moashrat GROUP BY MJAL_Eshraf_id, koth_main_id,Strengths_Weaknesses " _
          & "HAVING (((MJAL_Eshraf_id)=" & Mjal_id & ") AND ((koth_main_id)=" & koth_main_id & ") AND ((Strengths_Weaknesses)='قوة'));")
        If tabDataCountCount.Rows.Count = 0 Then Return 0
        Dim RatioCount As Double = 100 / tabDataCountCount.Rows(0)(0)
        If tabDataCounStrengths.Rows.Count <> 0 Then
            RatioStrengths_Mjal = RatioCount * tabDataCounStrengths.Rows(0)(0)
        Else
            RatioStrengths_Mjal = 0
        End If
        Return Math.Round(RatioStrengths_Mjal)
    End Function
    ''' <summary>
    ''' No return type is declared, so the result is an Object that holds a String. Any input other
    ''' than the four listed levels, including the final level itself, gives an empty string.
    ''' </summary>
    Public Function LevelWant(levelNow As String)
        Dim levelNext As String = ""
        If levelNow = "الانطلاق" Then levelNext = "التقدم"
        If levelNow = "التهيئة" Then levelNext = "الانطلاق"
        If levelNow = "التقدم" Then levelNext = "التميز"
        If levelNow = "التميز" Then levelNext = "التطوير والإستدامة"
        Return levelNext
    End Function
End Module
