Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports ClosedXML.Excel

''' <summary>
''' The OLE DB stand-in does with the SQL the program sends what ACE does. Its types share their
''' names with System.Data's, so the tests reach them through the program's assembly.
''' </summary>
Public Class OleDbTests

    Private Shared Function Make(ByVal name As String, ParamArray args() As Object) As Object
        Return Activator.CreateInstance(GetType(frmLoading).Assembly.GetType("System.Data.OleDb." & name), args)
    End Function

    Private Shared Function OpenTestTable() As Object
        Dim conn As Object = Make("OleDbConnection", TestDatabase.UseNewDatabase())
        conn.Open()
        Make("OleDbCommand", "CREATE TABLE tbOleDbTest (fName TEXT COLLATE NOCASE, fNote TEXT, fDate DATETIME)", conn).ExecuteNonQuery()
        Return conn
    End Function

    Private Shared Function Scalar(ByVal conn As Object, ByVal sql As String, ParamArray values() As Object) As Object
        Dim command As Object = Make("OleDbCommand", sql, conn)
        For Each value As Object In values
            command.Parameters.AddWithValue("?", value)
        Next
        Return command.ExecuteScalar()
    End Function

    <Fact>
    Public Sub MarkersAreBoundByPositionWhateverTheirNames()
        Dim conn As Object = OpenTestTable()
        Dim insert As Object = Make("OleDbCommand", "INSERT INTO tbOleDbTest (fName, fNote) VALUES (@fNote, @fName)", conn)
        insert.Parameters.AddWithValue("@fName", "Ama")
        insert.Parameters.AddWithValue("@fNote", "first")
        insert.ExecuteNonQuery()
        Assert.Equal("first", Scalar(conn, "SELECT fNote FROM tbOleDbTest WHERE fName = ? AND fNote = ?", "AMA", "first"))
        conn.Close()
    End Sub

    <Fact>
    Public Sub AMarkerInsideQuotedTextIsLeftAlone()
        Dim conn As Object = OpenTestTable()
        Scalar(conn, "INSERT INTO tbOleDbTest (fName, fNote) VALUES ('Who? @fName', ?)", "note")
        Assert.Equal("Who? @fName", Scalar(conn, "SELECT fName FROM tbOleDbTest WHERE fNote = ?", "note"))
        conn.Close()
    End Sub

    <Fact>
    Public Sub DeleteStarRemovesTheRows()
        Dim conn As Object = OpenTestTable()
        Scalar(conn, "INSERT INTO tbOleDbTest (fName) VALUES (?)", "Ama")
        Scalar(conn, "DELETE * FROM tbOleDbTest WHERE fName = ?", "Ama")
        Assert.Equal(0L, Scalar(conn, "SELECT COUNT(*) FROM tbOleDbTest"))
        conn.Close()
    End Sub

    <Fact>
    Public Sub AHashDateLiteralComparesAsADate()
        Dim conn As Object = OpenTestTable()
        Scalar(conn, "INSERT INTO tbOleDbTest (fName, fDate) VALUES (?, ?)", "Ama", New Date(2024, 2, 3))
        Assert.Equal("Ama", Scalar(conn, "SELECT fName FROM tbOleDbTest WHERE fDate >= #" & New Date(2024, 1, 25) & "# AND fDate <= #2/28/2024#"))
        conn.Close()
    End Sub

    <Fact>
    Public Sub DatesSentAsTextAndAsDateCompareSortAndReadBackAsDates()
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-GB")
        Try
            Dim conn As Object = OpenTestTable()
            Scalar(conn, "INSERT INTO tbOleDbTest (fName, fDate) VALUES (?, ?)", "Date", New Date(2024, 2, 3, 8, 0, 0))
            Scalar(conn, "INSERT INTO tbOleDbTest (fName, fDate) VALUES (?, ?)", "Text", CStr(New Date(2024, 1, 25, 9, 30, 0)))
            Dim command As Object = Make("OleDbCommand", "SELECT fName, fDate FROM tbOleDbTest WHERE fDate BETWEEN ? AND ? ORDER BY fDate", conn)
            command.Parameters.AddWithValue("?", New Date(2024, 1, 1))
            command.Parameters.AddWithValue("?", "29/02/2024")
            Dim reader As Object = command.ExecuteReader()
            Assert.True(reader.Read())
            Assert.Equal("Text", reader.GetString(0))
            Assert.Equal(New Date(2024, 1, 25, 9, 30, 0), reader.GetDateTime(1))
            Dim rest As New DataTable
            rest.Load(reader)
            Assert.Equal(New Date(2024, 2, 3, 8, 0, 0), rest.Rows(0)("fDate"))
            conn.Close()
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub AnExcelSheetIsReadAsATableByColumnPosition()
        Dim file As String = Path.Combine(Path.GetTempPath(), "vallafen-test-" & Guid.NewGuid().ToString("N") & ".xls")
        Using book As New XLWorkbook, stream As New FileStream(file, FileMode.Create)
            Dim sheet As IXLWorksheet = book.Worksheets.Add("Sheet1")
            sheet.Cell(1, 1).Value = "Student"
            sheet.Cell(1, 2).Value = "Score"
            sheet.Cell(2, 1).Value = "Ama"
            sheet.Cell(2, 2).Value = 75
            sheet.Cell(3, 1).Value = "Kofi"
            sheet.Cell(3, 2).Value = 60.5
            book.SaveAs(stream)
        End Using
        Dim conn As Object = Make("OleDbConnection", "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & file & ";Extended Properties=Excel 12.0;")
        Dim rows As New DataSet
        conn.Open()
        Make("OleDbDataAdapter", "Select * from [Sheet1$]", conn).Fill(rows)
        conn.Close()
        Assert.Equal(2, rows.Tables(0).Rows.Count)
        Assert.Equal("Kofi", rows.Tables(0).Rows(1)(0))
        Assert.Equal(60.5, rows.Tables(0).Rows(1)(1))
    End Sub

End Class
