Imports System.IO
Imports Microsoft.Office.Interop

Public Class ExcelExportTests

    ''' <summary>
    ''' Writes a sheet the way frmStudentsImport's export does (captions in row 1, rows below, AutoFit,
    ''' SaveAs under a .xls name) and reads the saved file back as Sheet1.
    ''' </summary>
    <Fact>
    Public Sub AnExportedSheetIsReadBackWithTheSameCells()
        Dim cells As Object(,) = {{"Last Name", "First Name", "Gender"}, {"Mensah", "Ama", "Female"}, {"Owusu", "Kofi", "Male"}}
        Dim saved As String = Path.Combine(Path.GetTempPath(), "vallafen-test-" & Guid.NewGuid().ToString("N") & ".xls")
        Dim app As New Excel.ApplicationClass
        Dim workbook As Excel.Workbook = app.Workbooks.Add()
        For r As Integer = 0 To 2
            For c As Integer = 0 To 2
                app.Cells(r + 1, c + 1) = cells(r, c)
            Next
        Next
        workbook.ActiveSheet.Columns.AutoFit()
        workbook.SaveAs(saved)

        Using stream As New FileStream(saved, FileMode.Open), book As New ClosedXML.Excel.XLWorkbook(stream)
            For r As Integer = 0 To 2
                For c As Integer = 0 To 2
                    Assert.Equal(cells(r, c), book.Worksheet("Sheet1").Cell(r + 1, c + 1).Value)
                Next
            Next
        End Using
        File.Delete(saved)
    End Sub

End Class
