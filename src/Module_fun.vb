' Wraps data access, report loading, Excel export and list filling for the forms. Queries go
' either through the shared conn_main, which the command helpers open if it is closed and close in
' Finally, or through a fresh connection that the adapter builds from connString_main. readData,
' School_data_Loud and the list fillers swallow errors, and the write helpers show the exception
' message. RunCommand, CoutTable and the Serch_ functions let errors reach the caller.
Imports System.Data.OleDb
Imports System.IO
Imports Excel = Microsoft.Office.Interop.Excel

Module Module_fun
    ''' <summary>
    ''' Returns how many rows the query yields, not a COUNT value inside a row.
    ''' </summary>
    Function CoutTable(Sql_str As String) As Integer
        Dim D_table As New DataTable
        Dim Adabter As New OleDbDataAdapter(Sql_str, connString_main)
        Adabter.Fill(D_table)
        Adabter.Dispose()
        Return D_table.Rows.Count
    End Function
    Function Serch_Count_Table(ByVal Sql As String) As Boolean
        Dim Sr_Data As New DataTable
        ' Fill opens conn_main if it is closed and closes it again afterwards, which leaves the
        ' shared connection as it found it.
        Dim b As New OleDbDataAdapter(Sql, conn_main)
        b.Fill(Sr_Data)
        b.Dispose()
        If (Sr_Data.Rows.Count = 0) Then
            Serch_Count_Table = False
        Else
            Serch_Count_Table = True
        End If
        Return Serch_Count_Table
    End Function
    Function Serch_Count_Table_lgan(ByVal Sql As String, ParamArray values() As Object) As Boolean
        Dim Sr_Data As New DataTable
        Dim b As New OleDbDataAdapter(Sql, conn_Ligan)
        ' OleDb binds parameters by position, so the values must follow the order of the ? marks
        ' in Sql. The p0, p1 names are only labels.
        For i As Integer = 0 To values.Length - 1
            b.SelectCommand.Parameters.AddWithValue("p" & i, values(i))
        Next
        b.Fill(Sr_Data)
        b.Dispose()
        If (Sr_Data.Rows.Count = 0) Then
            Serch_Count_Table_lgan = False
        Else
            Serch_Count_Table_lgan = True
        End If
        Return Serch_Count_Table_lgan
    End Function
    Sub School_data_Loud()
        Try
            Dim Tbl_School As New DataTable
            Dim Ad_school As New OleDbDataAdapter("SELECT schoolName, edartTalim, mktabTalim, number_wzarh, manager_name FROM Schools WHERE (((Schools.school_id)=" & school_id & "));", conn_main)
            Ad_school.Fill(Tbl_School)
            Ad_school.Dispose()
            ' Rows(0) throws when no school matches school_id, and CStr throws on a null column.
            ' The empty catch then keeps the older values for the remaining globals, while the
            ' ones already assigned hold the new school's data.
            School_name_v = CStr(Tbl_School.Rows(0)(0))
            aljehah_v = CStr(Tbl_School.Rows(0)(1))
            MkTb_school_v = CStr(Tbl_School.Rows(0)(2))
            number_wzarh_v = CStr(Tbl_School.Rows(0)(3))
            Mdeer_v = CStr(Tbl_School.Rows(0)(4))
        Catch ex As Exception

        End Try
    End Sub
    Function BNinBNat() As String
        Try
            BNinBNat = "0"
            Dim sexdt As New DataTable
            Dim adext As New OleDbDataAdapter("SELECT sex_school FROM Schools WHERE (((school_id)=" & school_id & "));", connString_main)
            adext.Fill(sexdt)
            adext.Dispose()
            ' Any value other than the compared literal gives "2". A missing school row throws at
            ' Rows(0), and the function returns an empty string.
            If sexdt.Rows(0)(0) = "بنين" Then
                BNinBNat = "1"
            Else
                BNinBNat = "2"
            End If
            Return BNinBNat
        Catch ex As Exception
            Return ""
        End Try

    End Function
    Sub MyPrintReport(ByVal strSql As String, Name_Report As String)
        F_Report.Close()
        ' Rows are cleared because Fill adds to the rows a table already holds. Report_V is set
        ' before the form is shown again.
        Rep_Dataset.Rows.Clear()
        Try
            Dim Ad As New OleDbDataAdapter(strSql, connString_main)
            Ad.Fill(Rep_Dataset)
            Report_V = Nothing
            Report_V = Name_Report
            F_Report.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub UpData(sql As String)
        Try
            Dim s As New OleDbCommand(sql, conn_main)
            If conn_main.State = ConnectionState.Closed Then
                conn_main.Open()
            End If
            s.ExecuteNonQuery()
            conn_main.Close()
            ' This message appears only after ExecuteNonQuery returns without an exception. The
            ' Close in Finally runs on both paths and does nothing on a connection that is already
            ' closed.
            MsgBox("تم التحديث بنجاح ", my_msgInfo_Style, my_msgCaption)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn_main.Close()
        End Try


    End Sub
    ''' <summary>
    ''' Behaves like UpData but shows no success message, the same as DeletData and InsertData2.
    ''' </summary>
    Sub UpData2(sql As String)
        Try
            Dim s As New OleDbCommand(sql, conn_main)
            If conn_main.State = ConnectionState.Closed Then
                conn_main.Open()
            End If
            s.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn_main.Close()
        End Try
    End Sub
    Sub DeletData(sql As String)
        Try
            Dim s As New OleDbCommand(sql, conn_main)
            If conn_main.State = ConnectionState.Closed Then
                conn_main.Open()
            End If
            s.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn_main.Close()
        End Try
    End Sub
    Sub InsertData(sql As String)
        Try
            Dim s As New OleDbCommand(sql, conn_main)
            If conn_main.State = ConnectionState.Closed Then
                conn_main.Open()
            End If
            s.ExecuteNonQuery()
            conn_main.Close()
            MsgBox("تم الحفظ بنجاح ", my_msgInfo_Style, my_msgCaption)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn_main.Close()
        End Try


    End Sub
    ''' <summary>
    ''' Runs one command on conn_main with the values bound in order to its ? marks. Errors go to the
    ''' caller.
    ''' </summary>
    Sub RunCommand(sql As String, ParamArray values() As Object)
        Dim s As New OleDbCommand(sql, conn_main)
        For i As Integer = 0 To values.Length - 1
            s.Parameters.AddWithValue("p" & i, values(i))
        Next
        ' The connection opens outside the Try, so a failure to open goes straight to the caller.
        ' Once the connection is open, it is closed whether the command succeeds or throws.
        If conn_main.State = ConnectionState.Closed Then
            conn_main.Open()
        End If
        Try
            s.ExecuteNonQuery()
        Finally
            conn_main.Close()
        End Try
    End Sub
    Sub InsertData2(sql As String)
        Try
            Dim s As New OleDbCommand(sql, conn_main)
            If conn_main.State = ConnectionState.Closed Then
                conn_main.Open()
            End If
            s.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            conn_main.Close()
        End Try
    End Sub
    Sub ExportToExcel_DT(dtTemp As DataTable, FilePath As String)
        If Not File.Exists(FilePath) = True Then


        Else
            ' An existing file is kept unless the user agrees to delete it, and answering No
            ' leaves without exporting.
            If MsgBox("الملف موجود مسبقا هل تريد حذفه", my_msgQuestion_Style, my_msgCaption) = MsgBoxResult.Yes Then
                File.Delete(FilePath)
            Else
                Exit Sub
            End If
        End If
        Dim xlApp As New Excel.Application
        Dim xlWorkBook As Excel.Workbook
        Dim xlWorkSheet As Excel.Worksheet
        xlWorkBook = xlApp.Workbooks.Add
        xlWorkSheet = xlWorkBook.ActiveSheet
        xlWorkSheet.DisplayRightToLeft = True ' True -> from Right to Left

        Dim dtExcel As DataTable = dtTemp
        Dim dcColumn As DataColumn
        Dim drRow As DataRow
        Dim colIndex As Int32 = 0
        Dim rowindex As Int32 = 0

        For Each dcColumn In dtExcel.Columns
            colIndex = colIndex + 1
            xlWorkSheet.Cells(1, colIndex) = dcColumn.ColumnName
        Next

        For Each drRow In dtExcel.Rows
            rowindex = rowindex + 1
            colIndex = 0

            For Each dcColumn In dtExcel.Columns
                colIndex = colIndex + 1
                ' Excel cells start at 1, so headers fill row 1 and DataRow n goes to row n + 1.
                ' For example, the first row lands in row 2, with each column k of the table in
                ' column k.
                xlWorkSheet.Cells(rowindex + 1, colIndex) = drRow(dcColumn.ColumnName)
            Next
        Next

        xlWorkSheet.Columns.AutoFit()

        xlWorkBook.SaveAs(FilePath)
        ' References are dropped and a collection is forced after Quit so the interop wrappers
        ' holding Excel can be released.
        xlWorkSheet = Nothing

        xlWorkBook.Close(False)
        xlWorkBook = Nothing

        xlApp.Quit()
        xlApp = Nothing

        GC.Collect()

        MsgBox("تمت عملية تصدير البيانات الى اكسل بنجاح", my_msgInfo_Style, my_msgCaption)

    End Sub
    Function readData(ByVal sql_v As String) As DataTable
        Dim data As New DataTable
        Try

            Dim Adabter As New OleDbDataAdapter(sql_v, conn_main)
            Adabter.Fill(data)
            Adabter.Dispose()

        Catch ex As Exception

        End Try
        ' A caller gets an empty table both for a failed query and for one with no rows.
        Return data

    End Function
    Sub fillComb(ByVal comb As ComboBox, ByVal display As String, ByVal member As String,
                     ByVal sql As String)
        Try
            ' display and member must name columns that the query returns.
            comb.DataSource = readData(sql)
            comb.DisplayMember = display
            comb.ValueMember = member
        Catch ex As Exception

        End Try
    End Sub
    Sub fillListBox(ByVal listBox As ListBox, ByVal display As String, ByVal member As String,
                     ByVal sql As String)
        Try
            listBox.DataSource = readData(sql)
            listBox.DisplayMember = display
            listBox.ValueMember = member
        Catch ex As Exception

        End Try
    End Sub
End Module
