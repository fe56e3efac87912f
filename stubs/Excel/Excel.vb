' Stand-in for Microsoft.Office.Interop.Excel (no Excel, no COM): the members that
' Module_fun.ExportToExcel_DT calls, handing the work on to ClosedXML so that SaveAs writes a real
' .xlsx file.
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks()

        ''' <summary>
        ''' This does nothing here. Excel's Quit closes the Excel application.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Add() As Workbook
            Return New Workbook()
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly _book As New XLWorkbook()
        Private ReadOnly _sheet As Worksheet

        Public Sub New()
            _sheet = New Worksheet(_book.Worksheets.Add("Sheet1"))
        End Sub

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return _sheet
            End Get
        End Property

        Public Sub SaveAs(filename As Object)
            _book.SaveAs(CStr(filename))
        End Sub

        ''' <summary>
        ''' saveChanges is ignored here and nothing is saved. In Excel, Close with saveChanges True
        ''' saves the workbook first.
        ''' </summary>
        Public Sub Close(Optional saveChanges As Object = Nothing)
            _book.Dispose()
        End Sub
    End Class

    Public Class Worksheet
        Private ReadOnly _sheet As IXLWorksheet

        Friend Sub New(sheet As IXLWorksheet)
            _sheet = sheet
        End Sub

        Public Property DisplayRightToLeft As Boolean
            Get
                Return _sheet.RightToLeft
            End Get
            Set(value As Boolean)
                _sheet.RightToLeft = value
            End Set
        End Property

        Public ReadOnly Property Cells As New Range(Me)

        Public ReadOnly Property Columns As New Range(Me)

        Friend ReadOnly Property Sheet As IXLWorksheet
            Get
                Return _sheet
            End Get
        End Property
    End Class

    ''' <summary>The sheet's cells, set by row and column (1-based) as Excel's are.</summary>
    Public Class Range
        Private ReadOnly _owner As Worksheet

        Friend Sub New(owner As Worksheet)
            _owner = owner
        End Sub

        Default Public Property Item(rowIndex As Object, columnIndex As Object) As Object
            Get
                Return _owner.Sheet.Cell(CInt(rowIndex), CInt(columnIndex)).Value
            End Get
            Set(value As Object)
                Dim cell As IXLCell = _owner.Sheet.Cell(CInt(rowIndex), CInt(columnIndex))
                If TypeOf value Is String Then
                    cell.SetValue(CStr(value))
                ElseIf Not TypeOf value Is DBNull Then
                    cell.Value = value
                End If
            End Set
        End Property

        Public Sub AutoFit()
            _owner.Sheet.Columns().AdjustToContents()
        End Sub
    End Class
End Namespace
