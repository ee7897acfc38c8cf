Imports System.Windows.Forms
Imports Microsoft.Office.Interop

Public Class InfoTests

    ''' <summary>Two registered students and one who left, and the Data Centre opened on Registration.</summary>
    Private Function RegistrationSearch() As me_Info
        ' GetUserPriv is called after the user id is set, so Find checks the administrator's
        ' rights; one test later overrides f_report.
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        FenririoSchooTime.GetUserPriv()
        ' All three students share an admission date and differ only in status, so the
        ' Registration search is expected to leave out the one who quit school.
        For Each student As String() In {New String() {"S1", "Ama Mensah", "Registered"}, New String() {"S2", "Kofi Boateng", "Registered"}, New String() {"S3", "Yaw Darko", "Quit School"}}
            Execute("INSERT INTO tbStudent(fStudentNo, fFullName, fStatus, fAdmissionDate, fCreatedDate) VALUES(?, ?, ?, ?, ?)", student(0), student(1), student(2), New Date(2019, 9, 9), Now)
        Next
        Dim form As New me_Info
        Raise(form, "me_Info_Load")
        Dim tree As TreeView = Field(Of TreeView)(form, "myTreeView")
        ' Find searches every level of the tree for the key, and (0) takes the first match,
        ' throwing if there is none. AfterSelect is then raised so the form acts on the chosen
        ' node.
        tree.SelectedNode = tree.Nodes.Find("nodeRegistration", True)(0)
        Raise(form, "myTreeView_AfterSelect")
        Return form
    End Function

    Private Function GridColumn(ByVal form As me_Info, ByVal column As Integer) As String()
        Dim grid As DataGrid = Field(Of DataGrid)(form, "dgviewer")
        ' Reads one column for rows 0 to dgviewerRows - 1 through the DataGrid's cell indexer;
        ' with 0 rows the result is an empty array.
        Return Enumerable.Range(0, form.dgviewerRows).Select(Function(row) CStr(grid(row, column))).ToArray()
    End Function

    <Fact>
    Public Sub FindForRegistrationListsTheRegisteredStudents()
        Dim form As me_Info = RegistrationSearch()
        Raise(form, "cmdFind_Click")
        Assert.Equal({"Ama Mensah", "Kofi Boateng"}, GridColumn(form, 1))
        Assert.Equal("2 Records found", Field(Of Label)(form, "lblNoStudent").Text)
    End Sub

    <Fact>
    Public Sub TheSearchTextNarrowsTheStudents()
        Dim form As me_Info = RegistrationSearch()
        ' Lower-case "mens" is expected to match part of S1's name, so the search ignores case and
        ' matches partial names.
        Field(Of TextBox)(form, "txtSearch").Text = "mens"
        Raise(form, "cmdFind_Click")
        Assert.Equal({"S1"}, GridColumn(form, 0))
    End Sub

    <Fact>
    Public Sub AUserWithoutTheReportRightIsRefused()
        Dim form As me_Info = RegistrationSearch()
        ' This is set after RegistrationSearch has already loaded the privileges, so only the Find
        ' press sees the missing right.
        FenririoSchooTime.f_report = "No"
        Raise(form, "cmdFind_Click")
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("no report privilege"))
        Assert.Equal(0, form.dgviewerRows)
    End Sub

    <Fact>
    Public Sub ExportWritesTheGridsRowsUnderItsHeaders()
        Dim form As me_Info = RegistrationSearch()
        Raise(form, "cmdFind_Click")
        Raise(form, "cmdExportToExcel_Click")
        ' The path is taken from the message as the first run of non-space characters ending in
        ' .xls after "saved to : ". A path containing a space would not match, and the result
        ' would be an empty string.
        Dim saved As String = Text.RegularExpressions.Regex.Match(TestDatabase.Messages.Single(), "saved to : (\S+\.xls)").Groups(1).Value
        Dim excelX As New Excel.ApplicationClass
        excelX.Workbooks.Open(saved)
        Assert.Equal("Student No", excelX.Cells(1, 1))
        Assert.Equal("Full Name", excelX.Cells(1, 2))
        Assert.Equal({"S1", "S2"}, {excelX.Cells(2, 1), excelX.Cells(3, 1)})
        ' Row 4 is empty because the grid held exactly two rows below the header row.
        Assert.Null(excelX.Cells(4, 1))
        IO.File.Delete(saved)
    End Sub

End Class
