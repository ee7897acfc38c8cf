Imports System.Windows.Forms

Public Class ScreensTests

    ''' <summary>Runs an action the way a handler would, so the dialogs it opens are answered.</summary>
    Private Class Act
        ''' <summary>
        ''' The action to run; Run has the (sender, EventArgs) shape of an event handler, so it can
        ''' be raised by name just like the forms' handlers.
        ''' </summary>
        Public Work As Action
        Public Sub Run(ByVal sender As Object, ByVal e As EventArgs)
            ' Work is called directly, so running an Act whose Work is Nothing throws
            ' NullReferenceException.
            Work()
        End Sub
    End Class

    ''' <summary>Term T1 (2 Sep to 20 Dec 2019) of class C1, taught by Admin, with student S1 enrolled.</summary>
    Private Sub UseTermWithOneStudent()
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        ' Privileges are loaded for Admin, who is also the class master of C1 below.
        FenririoSchooTime.GetUserPriv()
        Execute("UPDATE tbOFFICE SET f_current_AY = ?, f_current_Term = ?", "2019-2020", "One")
        Execute("INSERT INTO tbClass(fClassCode, fClass, fAcademicYear, fClassMaster, fClassMasterID) VALUES(?, ?, ?, ?, ?)", "C1", "Class One (1)", "2019-2020", "Admin", "Admin")
        ' The term has one subject, English, with SBA set to Yes, and 80 school days; it is term
        ' One of the office's current year.
        Execute("INSERT INTO tbTerm(fTermCode, fTermName, fClassCode, fTerm, fStartDate, fEndDate, fNoDays, fNextTermDate, fNoSubjects, fSubject_1_Name, fSubject_1_SBA) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                "T1", "T1_One_C1_2019-2020", "C1", "One", New Date(2019, 9, 2), New Date(2019, 12, 20), 80, New Date(2020, 1, 7), 1, "English", "Yes")
        Execute("INSERT INTO tbStudent(fStudentNo, fFullName, fGender, fDOB, fAdmissionDate) VALUES(?, ?, ?, ?, ?)", "S1", "Ama Mensah", "Female", New Date(2012, 3, 4), New Date(2019, 9, 2))
        ' S1 is enrolled in T1, so the register and score screens for T1 are expected to show S1
        ' at index 0.
        Execute("INSERT INTO tbEnrolledStudent(fStudentNo, fStudentName, fTermCode, fUserID, fCreatedDate, fCreatedTime) VALUES(?, ?, ?, ?, ?, ?)", "S1", "Ama Mensah", "T1", "Admin", New Date(2019, 9, 2), New Date(2019, 9, 2))
    End Sub

    Private Function OpenRegister(ByVal day As Date) As frmAttendance
        Dim form As New frmAttendance
        Raise(form, "frmAttendance_Load")
        ' The date is set before the term, so the register loaded when the term is chosen belongs
        ' to that day.
        Field(Of DateTimePicker)(form, "dateCR").Value = day
        ' The term is set through Act, so any dialog the change opens is answered the same way
        ' Raise answers a handler's dialogs.
        Raise(New Act With {.Work = Sub() Field(Of ComboBox)(form, "cmbTermCode").Text = "T1"}, "Run")
        Return form
    End Function

    <Fact>
    Public Sub TheMarkedRegisterIsFoundAgainForItsDate()
        UseTermWithOneStudent()
        Execute("INSERT INTO tbStudentAttendanceStatus(fNo, fName) VALUES(?, ?)", "1", "Present")
        Dim form As frmAttendance = OpenRegister(New Date(2019, 10, 7))
        Raise(New Act With {.Work = Sub() Field(Of ComboBox)(form, "cmbAll").Text = "Present"}, "Run")
        Raise(form, "cmdSave_Click")
        ' Single() also checks that saving produced exactly one message.
        Assert.Contains("Class Register marked successfully.", Messages.Single())

        ' A new form for the marked day shows Present, while the following day has no marks and
        ' reads Not checked.
        Assert.Equal("Present", Field(Of ListBox)(OpenRegister(New Date(2019, 10, 7)), "listboxStatus").Items(0))
        Assert.Equal("Not checked", Field(Of ListBox)(OpenRegister(New Date(2019, 10, 8)), "listboxStatus").Items(0))
    End Sub

    <Fact>
    Public Sub AnAbsentPupilKeepsTheCountOfPresentDays()
        UseTermWithOneStudent()
        Execute("INSERT INTO tbStudentAttendanceStatus(fNo, fName) VALUES(?, ?)", "1", "Present")
        Execute("INSERT INTO tbStudentAttendanceStatus(fNo, fName) VALUES(?, ?)", "2", "Absent")
        Dim form As frmAttendance = OpenRegister(New Date(2019, 10, 7))
        Raise(New Act With {.Work = Sub() Field(Of ComboBox)(form, "cmbAll").Text = "Absent"}, "Run")
        Raise(form, "cmdSave_Click")
        ' An absent pupil's fStatusCount stays 0; it is compared as a Long because that is the
        ' type Execute returns.
        Assert.Equal(0L, Execute("SELECT fStatusCount FROM tbDailyRegister WHERE fStudentID = ?", "S1"))
    End Sub

    <Fact>
    Public Sub AnObservationGradedUnderTwoSubjectsKeepsBothGrades()
        UseTermWithOneStudent()
        Execute("INSERT INTO tbGradingSystemKey(fNo, fName) VALUES(?, ?)", "A", "Excellent")
        Dim form As New frmObservation
        Raise(form, "frmObservation_Load")
        Raise(New Act With {.Work = Sub() Field(Of ComboBox)(form, "cmbTermCode").Text = "T1"}, "Run")
        Raise(New Act With {.Work = Sub() Field(Of ComboBox)(form, "cmbStudent").Text = "S1"}, "Run")
        Field(Of ComboBox)(form, "cmbGrade").Text = "A"
        Field(Of TextBox)(form, "txtObs").Text = "Reads aloud"
        ' Grading the same observation under subjects 1 and 2 must store two rows, not overwrite
        ' the first.
        For Each subject As String In {"1", "2"}
            Field(Of Label)(form, "lblSubjectCode").Text = subject
            Raise(form, "cmdGrade_Click")
        Next
        Assert.Equal(2L, Execute("SELECT COUNT(*) FROM tbTermObsResults WHERE fSubjectObsItem = ?", "Reads aloud"))
    End Sub

    <Fact>
    Public Sub ImportedObservationsTakeTheTargetTermsNextIDs()
        UseTermWithOneStudent()
        For Each term As String In {"TMC1", "TMC2"}
            Execute("INSERT INTO tbTerm(fTermCode, fTermName, fClassCode, fTerm, fStartDate, fEndDate, fNextTermDate) VALUES(?, ?, ?, ?, ?, ?, ?)", term, term & "_One_C1_2019-2020", "C1", "One", New Date(2019, 9, 2), New Date(2019, 12, 20), New Date(2020, 1, 7))
        Next
        ' TMC1's observation ids are its term code followed by a running number: TMC11 and TMC12.
        Execute("INSERT INTO tbTermSubjectObs(fNo, fTermCode, fSubjectCode, fSubjectName, fObservation) VALUES(?, ?, ?, ?, ?)", "TMC11", "TMC1", "1", "English", "Reads aloud")
        Execute("INSERT INTO tbTermSubjectObs(fNo, fTermCode, fSubjectCode, fSubjectName, fObservation) VALUES(?, ?, ?, ?, ?)", "TMC12", "TMC1", "1", "English", "Spells well")
        Dim form As New frmTermSubjectObs
        Raise(form, "frmTermFees_Load")
        Raise(New Act With {.Work = Sub() Field(Of ComboBox)(form, "cmbTermCode").Text = "TMC1"}, "Run")
        ' TMC2 is added to cmbTCD by hand so that it can be chosen as the target term.
        Field(Of ComboBox)(form, "cmbTCD").Items.Add("TMC2")
        Field(Of ComboBox)(form, "cmbTCD").Text = "TMC2"
        Raise(form, "cmdAddCurrentObs_Click")
        ' The imported copies take TMC2's own numbering, TMC21 and TMC22, not TMC1's ids.
        Assert.Equal(2L, Execute("SELECT COUNT(*) FROM tbTermSubjectObs WHERE fTermCode = ? AND fNo IN (?, ?)", "TMC2", "TMC21", "TMC22"))
    End Sub

    Private Function OpenSubject() As frmAssesssmentSBA
        Dim form As New frmAssesssmentSBA
        Raise(form, "frmStudentScores_Load")
        Raise(New Act With {.Work = Sub() Field(Of ComboBox)(form, "cmbTermCode").Text = "T1"}, "Run")
        ' Choosing the subject asks for the user's password.
        Raise(New Act With {.Work = Sub() Field(Of ComboBox)(form, "cmbSelectSubj").Text = "English"}, "Run",
              Sub(dialog)
                  ' The typed password is compared with fappuserpass, which
                  ' TheSavedScoreIsReadBack loads from the database before calling this.
                  Field(Of TextBox)(dialog, "txtUserPassword").Text = "admin"
                  Raise(dialog, "cmdLogin_Click")
              End Sub)
        Return form
    End Function

    <Fact>
    Public Sub TheSavedScoreIsReadBack()
        UseTermWithOneStudent()
        ' Loads Admin's stored password so the password dialog in OpenSubject has a value to
        ' compare against.
        FenririoSchooTime.fappuserpass = Convert.ToString(Execute("SELECT fappuserpass FROM tbApplicationUsers WHERE fappuserid = ?", "Admin"))
        ' A class score rate of 0.5 and an SBA limit of 25 for each test, for type All in the
        ' year.
        Execute("INSERT INTO tbMarksExchange(fAcademicYear, fType, fClassScoreRate, fSBA_Limit_1, fSBA_Limit_2, fSBA_Limit_3, fSBA_Limit_4) VALUES(?, ?, ?, ?, ?, ?, ?)", "2019-2020", "All", 0.5, 25, 25, 25, 25)
        Dim form As frmAssesssmentSBA = OpenSubject()
        Assert.Empty(Messages)
        Field(Of ComboBox)(form, "cmbTestTotal_1").Text = "25"
        Field(Of ComboBox)(form, "cmbAchieved_1").Text = "20"
        Field(Of ComboBox)(form, "cmbTotal_ES").Text = "100"
        Field(Of ComboBox)(form, "cmbAchievedRawES").Text = "80"
        Raise(form, "cmdSave_Click")
        Assert.Contains("SBA scores", Messages.Last())

        form = OpenSubject()
        ' The expected values match each score times the 0.5 rate: achieved 20 gives a class score
        ' of 10, and exam 80 of 100 gives 40.
        Assert.Equal({"20", "10", "40"}, {Field(Of ComboBox)(form, "cmbAchieved_1").Text, Field(Of TextBox)(form, "txtClassScore").Text, Field(Of TextBox)(form, "txtExamScore").Text})

        Field(Of ComboBox)(form, "cmbTestTotal_1").Text = ""
        ' Clearing test 1's total is expected to show its marks as 0.00 rather than fail on the
        ' empty number.
        Assert.Equal("0.00", Field(Of ComboBox)(form, "cmbMarks1").Text)

        ' An exam total typed digit by digit keeps the achieved score.
        Raise(New Act With {.Work = Sub()
                                        ' The total is typed as 1, then 10, then 100. The partial
                                        ' totals are below the achieved 80, yet no message may
                                        ' appear and 80 must be kept.
                                        For Each typed As String In {"1", "10", "100"}
                                            Field(Of ComboBox)(form, "cmbTotal_ES").Text = typed
                                        Next
                                    End Sub}, "Run")
        Assert.Empty(Messages)
        Assert.Equal("80", Field(Of ComboBox)(form, "cmbAchievedRawES").Text)
    End Sub

    <Fact>
    Public Sub TheTimeTableTakesNoTermFromACancelledLookupAndRemovesNothingFromAnEmptyGrid()
        UseTermWithOneStudent()
        Dim form As New frmTermTimeTable
        Raise(form, "frmTermFees_Load")
        FenririoSchooTime.lov_ID = "S1"
        Raise(form, "cmdLookupTerm_Click", Sub(dialog) Field(Of Button)(dialog, "cmdCancel").PerformClick())
        ' lov_ID is set to S1 before the cancelled lookup, so this checks that Cancel does not
        ' copy lov_ID into the term list.
        Assert.DoesNotContain("S1", Field(Of ComboBox)(form, "cmbTermCode").Items.Cast(Of Object)().Select(Function(item) CStr(item)))

        ' Pressing Remove with an empty grid must show no message.
        Raise(form, "cmdRemove_Click")
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub BlankUpperBoundsOfHeightAndWeightLimitNoStudent()
        TestDatabase.UseNewDatabase()
        Execute("INSERT INTO tbStudent(fStudentNo, fNote, fDOB, fbatch, fstatus, fcomplexion, feyelenses, fleftie, fheight, fweight) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                "S1", "", New Date(2012, 3, 4), "", "Registered", "Fair", "No", "No", 1.2, 30)
        Dim form As New frmMorePar
        Raise(form, "frmMorePar_Load")
        ' Both upper bounds are left blank; the resulting filter must still match S1, with height
        ' 1.2 and weight 30.
        Field(Of TextBox)(form, "txtHeight_to").Text = ""
        Field(Of TextBox)(form, "txtWeight_to").Text = ""
        Raise(form, "cmdOk_Click")
        ' more_parameters is placed before a further condition in the WHERE clause, so it must end
        ' ready to be joined to fStudentNo = ?.
        Assert.Equal(1L, Execute("SELECT COUNT(*) FROM tbStudent WHERE " & FenririoSchooTime.more_parameters & " fStudentNo = ?", "S1"))
    End Sub

    <Fact>
    Public Sub AnExaminerIsAddedToTheTermAndRemoved()
        UseTermWithOneStudent()
        ' lov_teacherTC carries the term code into the examiners form before it loads.
        FenririoSchooTime.lov_teacherTC = "T1"
        Dim form As New frmClassTermExaminers
        Raise(form, "frmClassTermExaminers_Load")
        Field(Of ComboBox)(form, "cmbUser").Text = "Admin"
        Raise(form, "cmdAdd_Click")
        Dim examiners As ListBox = Field(Of ListBox)(form, "lbExaminers")
        ' After one add, Admin is listed exactly once.
        Assert.Equal({"Admin"}, examiners.Items.Cast(Of String)())

        examiners.SelectedIndex = 0
        ' Removing the selected examiner should leave the list empty.
        Raise(form, "cmdRemove_Click")
        Assert.Empty(examiners.Items)
    End Sub

End Class
