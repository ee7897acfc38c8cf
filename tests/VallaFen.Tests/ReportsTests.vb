Imports System.IO
Imports System.Windows.Forms

Public Class ReportsTests

    ''' <summary>
    ''' Run sets this to the dialog's name and run_rpt_string, and resets it to Nothing first, so a
    ''' run that opens no dialog leaves it Nothing.
    ''' </summary>
    Private shownReport As String

    ''' <summary>Runs SQL through the program's OLE DB types, which share System.Data's names.</summary>
    Private Function Query(ByVal connection As String, ByVal sql As String, ParamArray values() As Object) As DataTable
        ' The types come from frmLoading's assembly, so both the main and staging databases are
        ' reached through the classes the program itself uses.
        Dim program As Reflection.Assembly = GetType(frmLoading).Assembly
        Dim conn As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbConnection"), connection)
        Dim adapter As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbDataAdapter"), sql, conn)
        For Each value As Object In values
            ' Parameters are positional "?" markers, bound in the order the values are given.
            adapter.SelectCommand.Parameters.AddWithValue("?", value)
        Next
        Dim rows As New DataTable
        conn.Open()
        ' Only SQL that starts with upper-case SELECT fills the table. Anything else, including a
        ' lower-case "select", runs as a non-query and returns an empty table.
        If sql.StartsWith("SELECT") Then adapter.Fill(rows) Else adapter.SelectCommand.ExecuteNonQuery()
        conn.Close()
        Return rows
    End Function

    ''' <summary>
    ''' New main and staging databases (My.Settings._tempDB), the administrator signed in, and the
    ''' School Report dialog loaded.
    ''' </summary>
    Private Function ReportDialog() As frmRptPara
        TestDatabase.UseNewDatabase()
        ' A new staging database in the temp folder with a GUID name, so report tables from one
        ' test never reach another. TempDB reads the report rows back from it.
        Settings._tempDB = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Path.Combine(Path.GetTempPath(), "vallafen-test-" & Guid.NewGuid().ToString("N") & ".accdb")
        FenririoSchooTime.fappuserid = "Admin"
        ' parent_No is shared state, so it is reset here before each dialog loads rather than left
        ' as another test set it.
        FenririoSchooTime.parent_No = ""
        Dim form As New frmRptPara
        Raise(form, "frmRptPara_Load")
        Return form
    End Function

    Private Sub Run(ByVal form As frmRptPara)
        shownReport = Nothing
        Raise(form, "cmdRun_Click", Sub(dialog)
                                        ' The opened dialog is recorded together with the report
                                        ' string, for example "frmReport: List of Students.rpt",
                                        ' and then closed so the handler can return.
                                        shownReport = dialog.Name & ": " & FenririoSchooTime.run_rpt_string
                                        dialog.Close()
                                    End Sub)
    End Sub

    ''' <summary>My.Settings, which the program keeps to itself.</summary>
    Private ReadOnly Property Settings As Object
        Get
            ' Default is a shared property, so GetValue(Nothing) reads it without an instance;
            ' _tempDB is then reached through late binding.
            Return GetType(frmLoading).Assembly.GetType("VallaFen.My.MySettings").GetProperty("Default").GetValue(Nothing)
        End Get
    End Property

    Private ReadOnly Property TempDB As String
        Get
            Return Settings._tempDB
        End Get
    End Property

    <Fact>
    Public Sub TheListOfStudentsFillsRptStudentAndTheGenderFilterNarrowsIt()
        Dim form As frmRptPara = ReportDialog()
        For Each student As String() In {New String() {"S1", "Ama Mensah", "Female"}, New String() {"S2", "Kofi Boateng", "Male"}}
            ' Every value in the insert is a literal except five parameters, bound in order:
            ' number, name, gender, admission time (today at 9) and created time.
            Query(FenririoSchooTime.appServer, "INSERT INTO tbStudent(fStudentNo, fFullName, fGender, fAcademicYearAdmitted, fAcademicYearTermAdmitted, fPhysicalStatus, fBloodGroup, fSickler, fSpecialDiet, fMaternal, fPaternal, fGuardian, fPreviousSchool, fReligion, fPersonality, fNationality, fRegion, fDistrict, fStatus, fCityTown, fAllergies, fSuburb, fUserID, fAdmissionDate, fCreatedDate, fPayForBus, fPayForFeeding, fPayForOnlyBooks) " &
                  "VALUES(?, ?, ?, '2026-2027', '1', '', '', 'No', '', '', '', '', '', '', '', 'Ghanaian', '', '', 'Registered', '', '', 'Osu', 'Admin', ?, ?, 'No', 'Yes', 'No')",
                  student(0), student(1), student(2), Date.Today.AddHours(9), Date.Now)
        Next

        Assert.Equal("List of Students", Field(Of ComboBox)(form, "cmbSelectReport").Text)
        Run(form)
        Assert.Equal("frmReport: List of Students.rpt", shownReport)
        ' The report's rows are written to the staging database's rptStudent table, not to the
        ' main database.
        Assert.Equal(2, Query(TempDB, "SELECT fStudentNo FROM rptStudent").Rows.Count)

        Field(Of ComboBox)(form, "cmbSt_Gender").Text = "Female"
        ' A second run filtered to Female leaves one row, so each run is expected to replace
        ' rptStudent's rows rather than add to them.
        Run(form)
        Dim rows As DataTable = Query(TempDB, "SELECT fStudentNo, fFullName, fSuburb FROM rptStudent")
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("Ama Mensah", rows.Rows(0)("fFullName"))
        Assert.Empty(TestDatabase.Messages)
    End Sub

    <Fact>
    Public Sub TheTerminalReportGradesEachStudentsAverageByTheGradeScheme()
        Dim form As frmRptPara = ReportDialog()
        Dim main As String = FenririoSchooTime.appServer
        ' Bands used by the grading: 80 to 100 is A and 60 to 79.99 is B, so 85 falls in A and 65
        ' falls in B.
        Query(main, "INSERT INTO tbGradeScheme(fNo, fName, fMin, fMax) VALUES('A', 'Excellent', 80, 100)")
        Query(main, "INSERT INTO tbGradeScheme(fNo, fName, fMin, fMax) VALUES('B', 'Good', 60, 79.99)")
        Query(main, "INSERT INTO tbTerm(fTermCode, fClassCode, fTerm, fStartDate) VALUES('T1', 'C1', 'One', ?)", New Date(2026, 9, 7))
        Query(main, "INSERT INTO tbClass(fClassCode, fClass, fClassMaster, fAcademicYear) VALUES('C1', 'Basic 1', 'Mr Owusu', '2026-2027')")
        Dim scores As String = ""
        For n As Integer = 2 To 12
            ' Builds the column list for subjects 2 to 12: 11 subjects with 3 columns each make 33
            ' columns, matched by the 33 ", 0" values below.
            scores &= ", fS" & n & "_Total, fS" & n & "_Part1, fS" & n & "_Part2"
        Next
        For Each student As Object() In {New Object() {"S1", "Ama Mensah", 85}, New Object() {"S2", "Kofi Boateng", 65}}
            ' fS1_Total and fSumMarkTotal both take the student's mark against an expected total
            ' of 100, and the test expects an average of 85.0 for S1.
            Query(main, "INSERT INTO tbTermResults(fStudentNo, fStudentName, fTermCode, fS1_Total, fS1_Part1, fS1_Part2, fSumMarkTotal, fExpectedSumMarkTotal, fPosition, fAggregate, fNextClass, fAttendance, fExpectedAttendance, fConduct, fAttitude, fInterest, fClassTeacherRemarks, fHeadTeacherRemarks, fPromoted, fNextTermStartDate" & scores & ") " &
                  "VALUES(?, ?, 'T1', ?, 0, 0, ?, 100, '1st', 6, 'Basic 2', 60, 60, 'Good', 'Good', 'Maths', 'Well done', 'Keep it up', 'Promoted', ?" & String.Concat(Enumerable.Repeat(", 0", 33)) & ")",
                  student(0), student(1), student(2), student(2), New Date(2027, 1, 8))
        Next

        ' Choosing the results option is expected to switch the report list to Terminal Report,
        ' which is checked before the run.
        Field(Of RadioButton)(form, "rdResults").Checked = True
        Field(Of TextBox)(form, "txtre_termcode").Text = "T1"
        Assert.Equal("Terminal Report", Field(Of ComboBox)(form, "cmbSelectReport").Text)
        Run(form)

        Assert.Equal("frmReport: Terminal Report.rpt", shownReport)
        Dim rows As DataTable = Query(TempDB, "SELECT fStudentNo, fAverage, fGrade, fRemark FROM rptTermResults ORDER BY fStudentNo")
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal(85.0, rows.Rows(0)("fAverage"))
        Assert.Equal("A", rows.Rows(0)("fGrade"))
        Assert.Equal("Excellent", rows.Rows(0)("fRemark"))
        Assert.Equal("B", rows.Rows(1)("fGrade"))
        Assert.Equal("Good", rows.Rows(1)("fRemark"))
        ' fNoOnRoll is read from the main database, not TempDB, and should be 2 for the two
        ' students of T1.
        Assert.Equal("2", Query(main, "SELECT fNoOnRoll FROM rptMarksLabels").Rows(0)(0))
        Assert.Empty(TestDatabase.Messages)
    End Sub

    <Fact>
    Public Sub AReportWithNoGatheringCodeSaysSoAndShowsNothing()
        Dim form As frmRptPara = ReportDialog()
        ' The test expects employees to produce a message and no dialog, so shownReport stays
        ' Nothing.
        Field(Of RadioButton)(form, "rdEmployees").Checked = True
        Run(form)
        Assert.Null(shownReport)
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("no data to prepare for List of Employee"))
    End Sub

End Class
