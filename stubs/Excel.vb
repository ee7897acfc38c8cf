' Stand-in for Microsoft.Office.Interop.Excel (Microsoft Excel, a host program that can't be had here).
' Only the types and members the program calls; no COM. Cells are kept in memory. SaveAs writes a
' real workbook (.xlsx format, one sheet named Sheet1) through ClosedXML, and Workbooks.Open reads
' one back; both go through a FileStream since ClosedXML refuses file names ending .xls. Nothing is
' shown: Visible is only kept.

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class ApplicationClass
        Private ReadOnly books As New Workbooks(Me)

        Public Property Visible As Boolean

        Public Property DisplayAlerts As Boolean

        Friend Property ActiveWorkbook As Workbook

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return books
            End Get
        End Property

        ''' <summary>The cells of the active workbook's active sheet.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return ActiveWorkbook.ActiveSheet.Cells
            End Get
        End Property

        ''' <summary>Ends this Excel: its workbook is let go.</summary>
        Public Sub Quit()
            ActiveWorkbook = Nothing
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly app As ApplicationClass

        Friend Sub New(ByVal app As ApplicationClass)
            Me.app = app
        End Sub

        Public Function Add() As Workbook
            app.ActiveWorkbook = New Workbook
            Return app.ActiveWorkbook
        End Function

        Public Function Open(ByVal Filename As String) As Workbook
            Dim book As New Workbook
            Using stream As New System.IO.FileStream(Filename, System.IO.FileMode.Open, System.IO.FileAccess.Read), _
                  xl As New ClosedXML.Excel.XLWorkbook(stream)
                For Each cell As ClosedXML.Excel.IXLCell In xl.Worksheet(1).CellsUsed()
                    book.ActiveSheet.Cells(cell.Address.RowNumber, cell.Address.ColumnNumber) = cell.Value
                Next
            End Using
            app.ActiveWorkbook = book
            Return book
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property ActiveSheet As New Worksheet

        Public Sub SaveAs(ByVal Filename As String)
            Using xl As New ClosedXML.Excel.XLWorkbook
                Dim sheet As ClosedXML.Excel.IXLWorksheet = xl.Worksheets.Add("Sheet1")
                For Each pair As KeyValuePair(Of Tuple(Of Integer, Integer), Object) In ActiveSheet.values
                    sheet.Cell(pair.Key.Item1, pair.Key.Item2).Value = pair.Value
                Next
                If ActiveSheet.fitColumns Then sheet.Columns().AdjustToContents()
                Using stream As New System.IO.FileStream(Filename, System.IO.FileMode.Create)
                    xl.SaveAs(stream)
                End Using
            End Using
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly values As New Dictionary(Of Tuple(Of Integer, Integer), Object)
        Friend fitColumns As Boolean

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Me)
            End Get
        End Property
    End Class

    ''' <summary>All the cells of a sheet.</summary>
    Public Class Range
        Private ReadOnly sheet As Worksheet

        Friend Sub New(ByVal sheet As Worksheet)
            Me.sheet = sheet
        End Sub

        ''' <summary>The value of the cell at (row, column), both counted from 1. Empty values clear the cell.</summary>
        Default Public Property Item(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Object
            Get
                Dim value As Object = Nothing
                sheet.values.TryGetValue(Tuple.Create(RowIndex, ColumnIndex), value)
                Return value
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull OrElse Convert.ToString(value) = "" Then
                    sheet.values.Remove(Tuple.Create(RowIndex, ColumnIndex))
                Else
                    sheet.values(Tuple.Create(RowIndex, ColumnIndex)) = value
                End If
            End Set
        End Property

        ''' <summary>Widens the sheet's columns to their contents when it is saved.</summary>
        Public Sub AutoFit()
            sheet.fitColumns = True
        End Sub
    End Class

End Namespace
