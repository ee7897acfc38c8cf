Imports System.IO
Imports Microsoft.Office.Interop

Public Class ExcelExportTests

    ''' <summary>
    ''' Writes a sheet the way frmStudentsImport's export does (captions in row 1, rows below, AutoFit,
    ''' SaveAs under a .xls name) and reads it back through the OLE DB stand-in as [Sheet1$].
    ''' </summary>
    <Fact>
    Public Sub AnExportedSheetIsReadBackWithTheSameCells()
        Dim cells As String(,) = {{"Last Name", "First Name", "Gender"}, {"Mensah", "Ama", "Female"}, {"Owusu", "Kofi", "Male"}}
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

        Dim oledb As Reflection.Assembly = GetType(frmLoading).Assembly
        Dim conn As Object = Activator.CreateInstance(oledb.GetType("System.Data.OleDb.OleDbConnection"), "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & saved & ";Extended Properties=Excel 12.0;")
        Dim table As New DataTable
        conn.Open()
        Activator.CreateInstance(oledb.GetType("System.Data.OleDb.OleDbDataAdapter"), "Select * from [Sheet1$]", conn).Fill(table)
        conn.Close()
        Assert.Equal(2, table.Rows.Count)
        For c As Integer = 0 To 2
            Assert.Equal(cells(0, c), table.Columns(c).ColumnName)
            For r As Integer = 1 To 2
                Assert.Equal(cells(r, c), table.Rows(r - 1)(c))
            Next
        Next
        File.Delete(saved)
    End Sub

End Class
