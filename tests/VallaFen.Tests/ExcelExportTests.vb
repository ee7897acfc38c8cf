Imports System.IO
Imports System.Windows.Forms

Public Class ExcelExportTests

    ''' <summary>
    ''' frmStudentsImport's export writes its template workbook through the Excel stand-in; read back
    ''' through the OLE DB stand-in as [Sheet1$], it has the template's captions as its columns.
    ''' </summary>
    <Fact>
    Public Sub TheStudentTemplateIsReadBackWithTheSameCells()
        TestDatabase.UseNewDatabase()
        Dim form As New frmStudentsImport
        Raise(form, "frmEnterStudentScores_Load")
        Raise(form, "cmdExportToExcel_Click")
        Dim saved As String = Field(Of TextBox)(form, "lblImportedFile").Text.Replace("Exported and saved to : ", "")

        Dim oledb As Reflection.Assembly = GetType(frmLoading).Assembly
        Dim conn As Object = Activator.CreateInstance(oledb.GetType("System.Data.OleDb.OleDbConnection"), "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & saved & ";Extended Properties=Excel 12.0;")
        Dim table As New DataTable
        conn.Open()
        Activator.CreateInstance(oledb.GetType("System.Data.OleDb.OleDbDataAdapter"), "Select * from [Sheet1$]", conn).Fill(table)
        conn.Close()
        File.Delete(saved)
        Assert.Equal({"Last Name", "First Name", "Middle Name", "Gender", "Current Class"}, table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName))
    End Sub

End Class
