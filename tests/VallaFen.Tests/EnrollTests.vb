Imports System.Windows.Forms

Public Class EnrollTests

    ''' <summary>The program's OLE DB types, which share System.Data's names, reached through its assembly.</summary>
    Private Shared Function Make(ByVal name As String, ParamArray args() As Object) As Object
        ' Looks the type up by full name in the assembly that holds frmLoading, so the test uses
        ' the same OLE DB classes the program uses and not the test project's own. A name that is
        ' not found there gives Nothing to CreateInstance, which throws.
        Return Activator.CreateInstance(GetType(frmLoading).Assembly.GetType("System.Data.OleDb." & name), args)
    End Function

    ''' <summary>A term T1 of class "Class One (1)" in the current year, and two registered students.</summary>
    Private Sub UseSchoolWithTwoStudents()
        ' Each test starts from a new database before adding rows, so enrolments made by one test
        ' are not seen by another.
        TestDatabase.UseNewDatabase()
        ' The first test expects the enrolment rows to carry this signed-in user id as fUserID.
        FenririoSchooTime.fappuserid = "Admin"
        Execute("UPDATE tbOFFICE SET f_current_AY = ?, f_current_Term = ?", "2019-2020", "One")
        Execute("INSERT INTO tbClass(fClassCode, fClass, fAcademicYear, fClassMaster) VALUES(?, ?, ?, ?)", "C1", "Class One (1)", "2019-2020", "Mr Owusu")
        Execute("INSERT INTO tbTerm(fTermCode, fTermName, fClassCode, fTerm, fStartDate) VALUES(?, ?, ?, ?, ?)", "T1", "T1_One_C1_Class One (1)_2019-2020", "C1", "One", New Date(2019, 9, 9))
        Execute("INSERT INTO tbStudent(fStudentNo, fFullName, fStatus) VALUES(?, ?, ?)", "S1", "Ama Mensah", "Registered")
        Execute("INSERT INTO tbStudent(fStudentNo, fFullName, fStatus) VALUES(?, ?, ?)", "S2", "Kofi Boateng", "Registered")
    End Sub

    Private Function OpenTerm() As frmEnrollStudent
        Dim form As New frmEnrollStudent
        ' Load is raised before the term code is typed. Callers open a new form after saving, so
        ' the enrolled list they check is read back from the database rather than kept from the
        ' form that saved it.
        Raise(form, "frmEnrollStudent_Load")
        Field(Of ComboBox)(form, "cmbTermCode").Text = "T1"
        Return form
    End Function

    Private Function Enrolled(ByVal form As frmEnrollStudent) As String()
        ' Items are cast to String, so listboxES_ID is expected to hold student numbers as plain
        ' strings, and tests compare them in list order.
        Return Field(Of ListBox)(form, "listboxES_ID").Items.Cast(Of String)().ToArray()
    End Function

    Private Sub EnrollAllListed(ByVal form As frmEnrollStudent)
        Dim students As ListBox = Field(Of ListBox)(form, "listboxID")
        ' Selecting index 0 and pressing Add repeats until the list is empty. This relies on each
        ' add taking the selected student out of listboxID; if it did not, the loop would never
        ' end.
        While students.Items.Count > 0
            students.SelectedIndex = 0
            Raise(form, "cmdAdd_Click")
        End While
        ' Save is raised once, after all the adds, so the enrolments are written together at this
        ' point.
        Raise(form, "cmdSave_Click")
    End Sub

    <Fact>
    Public Sub EnrollingTwoStudentsWritesTheirRowsForTheTerm()
        UseSchoolWithTwoStudents()
        EnrollAllListed(OpenTerm())

        ' A second, fresh form shows that the enrolments were stored and are not just held in the
        ' first form's lists.
        Assert.Equal({"S1", "S2"}, Enrolled(OpenTerm()))
        Dim rows As New DataTable
        ' appServer is passed as the connection string, so the query reads the same database that
        ' the form wrote to.
        Dim adapter As Object = Make("OleDbDataAdapter", "SELECT fStudentName, fAcademicYear, fTerm, fClass, fUserID FROM tbEnrolledStudent WHERE fStudentNo = ?", Make("OleDbConnection", FenririoSchooTime.appServer))
        adapter.SelectCommand.Parameters.AddWithValue("?", "S2")
        adapter.Fill(rows)
        ' Each value is converted to a string so the comparison holds whatever the column types
        ' are. The expected values come from the student's name, the office's current year and
        ' term, the class name and the signed-in user.
        Assert.Equal({"Kofi Boateng", "2019-2020", "One", "Class One (1)", "Admin"}, rows.Rows(0).ItemArray.Select(Function(v) Convert.ToString(v)))
    End Sub

    <Fact>
    Public Sub DisenrollingRemovesTheSelectedStudentsRow()
        UseSchoolWithTwoStudents()
        EnrollAllListed(OpenTerm())
        Dim form As frmEnrollStudent = OpenTerm()
        ' Index 0 is S1, because the enrolled list comes back in the order S1, S2; deleting it
        ' should leave only S2.
        Field(Of ListBox)(form, "listboxES_ID").SelectedIndex = 0
        Raise(form, "cmdDelete_Click")

        Assert.Equal({"S2"}, Enrolled(OpenTerm()))
    End Sub

    <Fact>
    Public Sub AStudentOfAPreviousTermIsEnrolledByImportingIt()
        UseSchoolWithTwoStudents()
        ' The previous-year term T0 holds S3, who is not a row in tbStudent, so S3 can reach
        ' listboxID only through the import.
        Execute("INSERT INTO tbTerm(fTermCode, fTermName, fTerm) VALUES(?, ?, ?)", "T0", "T0_Three_C0_Kindergarten Two (KG 2)_2018-2019", "Three")
        Execute("INSERT INTO tbEnrolledStudent(fStudentNo, fStudentName, fTermCode) VALUES(?, ?, ?)", "S3", "Yaw Asante", "T0")
        ' This action answers the lookup dialog that the import button opens: it searches for T0
        ' and presses OK.
        Dim chooseT0 As Action(Of Form) = Sub(lookup)
                                                 Field(Of TextBox)(lookup, "txtSearch").Text = "T0"
                                                 Field(Of Button)(lookup, "cmdOk").PerformClick()
                                             End Sub
        Dim form As New frmEnrollStudent
        Raise(form, "frmEnrollStudent_Load")
        ' The first import is tried before any term is chosen, and the test expects exactly one
        ' message asking for the term.
        Raise(form, "cmdLookupTermCodeImport_Click", chooseT0)
        Assert.Contains("Please select the term you want to enrol students in.", Messages.Single())

        Field(Of ComboBox)(form, "cmbTermCode").Text = "T1"
        ' With T1 chosen, the same answer imports T0's enrolled student into the list of students
        ' available to enrol.
        Raise(form, "cmdLookupTermCodeImport_Click", chooseT0)
        Assert.Equal({"S3"}, Field(Of ListBox)(form, "listboxID").Items.Cast(Of String)())
        EnrollAllListed(form)

        Assert.Equal({"S3"}, Enrolled(OpenTerm()))
    End Sub

End Class
