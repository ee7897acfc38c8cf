Imports System.Drawing
Imports System.Windows.Forms

Public Class StudentsTests

    ''' <summary>
    ''' Gives each test an empty database of its own, signed in as Admin; sponsorStud_ID is cleared
    ''' because frmStudents_Load shows the student it names, as
    ''' TheStudentNamedBySponsorStudIDIsShown relies on.
    ''' </summary>
    Private Sub SignedIn()
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        FenririoSchooTime.sponsorStud_ID = ""
    End Sub

    ''' <summary>Answers the lookup: types the search and presses OK.</summary>
    Private Function Choose(ByVal search As String) As Action(Of Form)
        ' Raise's timer calls this once the lookup dialog is open modally; the search text is set
        ' before cmdOk is clicked so the dialog has it when it closes.
        Return Sub(dialog)
                   Field(Of TextBox)(dialog, "txtSearch").Text = search
                   Field(Of Button)(dialog, "cmdOk").PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub ARegisteredStudentIsFoundThroughTheStudentLookup()
        ' Saves a student on one form, then finds it from a second, new form, so everything
        ' checked after the lookup comes from the database and not from the first form.
        SignedIn()
        Dim form As New frmStudents
        Raise(form, "frmStudents_Load")
        Field(Of TextBox)(form, "txtLastName").Text = "Mensah"
        Field(Of TextBox)(form, "txtFirstName").Text = "Ama"
        Field(Of ComboBox)(form, "cmbGender").Text = "Female"
        ' A 3 by 2 bitmap gives the photo a width that can be checked once the student is read
        ' back.
        Field(Of PictureBox)(form, "picStudent").Image = New Bitmap(3, 2)
        Raise(form, "cmdSave_Click")
        Dim studentNo As String = Field(Of TextBox)(form, "txtStudentNo").Text
        ' Only the start of the number is checked; the next test shows the rest can vary with the
        ' second of saving.
        Assert.StartsWith("M26F", studentNo)

        Dim found As New frmStudents
        Raise(found, "frmStudents_Load")
        ' The lowercase search "mensah" still finds the student saved as "Mensah".
        Raise(found, "cmdLookupStudent_Click", Choose("mensah"))
        Assert.Equal(studentNo, Field(Of TextBox)(found, "txtStudentNo").Text)
        ' The full name is the last name, a space, then the first name.
        Assert.Equal("Mensah Ama", Field(Of TextBox)(found, "txtFullName").Text)
        Assert.Equal("Female", Field(Of ComboBox)(found, "cmbGender").Text)
        Assert.Equal(3, Field(Of PictureBox)(found, "picStudent").Image.Width)
    End Sub

    <Fact>
    Public Sub ASecondStudentWhoseNumberIsTakenGetsAnotherAndBothAreFound()
        SignedIn()
        ' Every number that Owusu and Ofori would get at any second is taken.
        For second As Integer = 0 To 59
            ' Sixty fillers, from M26M0O to M26M59O, so neither save can keep the number it would
            ' first be given.
            Execute("INSERT INTO tbStudent(fStudentNo, fFullName) VALUES(?, ?)", "M26M" & second & "O", "Filler")
        Next
        Dim numbers As New List(Of String)
        ' Both last names start with O, so both students collide with the same fillers.
        For Each name As String() In {New String() {"Owusu", "Kwame"}, New String() {"Ofori", "Yaw"}}
            Dim form As New frmStudents
            Raise(form, "frmStudents_Load")
            Field(Of TextBox)(form, "txtLastName").Text = name(0)
            Field(Of TextBox)(form, "txtFirstName").Text = name(1)
            Raise(form, "cmdSave_Click")
            numbers.Add(Field(Of TextBox)(form, "txtStudentNo").Text)
        Next
        ' Distinct numbers show the second save did not reuse the number the first one took.
        Assert.NotEqual(numbers(0), numbers(1))
        For Each number As String In numbers
            FenririoSchooTime.sponsorStud_ID = number
            Dim found As New frmStudents
            Raise(found, "frmStudents_Load")
            ' No message box during load means each row was stored under the number the form
            ' showed.
            Assert.Empty(TestDatabase.Messages)
            Assert.Equal(number, Field(Of TextBox)(found, "txtStudentNo").Text)
        Next
    End Sub

    <Fact>
    Public Sub AStudentWithoutANameOrAcademicYearIsRefused()
        SignedIn()
        Dim form As New frmStudents
        Raise(form, "frmStudents_Load")
        Field(Of TextBox)(form, "txtFirstName").Text = "Ama"
        Raise(form, "cmdSave_Click")
        ' Single fails unless the refused save showed exactly one message.
        Assert.Contains("last and first names", TestDatabase.Messages.Single())
        Field(Of TextBox)(form, "txtLastName").Text = "Mensah"
        ' The names are now valid, so only the empty academic year can cause this refusal.
        Field(Of ComboBox)(form, "cmbAcademicYear").Text = ""
        Raise(form, "cmdSave_Click")
        Assert.Contains("academic year", TestDatabase.Messages.Single())
        ' A refused save leaves the student number empty.
        Assert.Equal("", Field(Of TextBox)(form, "txtStudentNo").Text)
    End Sub

    <Fact>
    Public Sub TheStudentNamedBySponsorStudIDIsShown()
        SignedIn()
        ' fNo 7 matches the student's fMaternal, so the form shows the mother's name, not the
        ' number.
        Execute("INSERT INTO tbMother(fNo, fName) VALUES(?, ?)", "7", "Akosua Boateng")
        Execute("INSERT INTO tbStudent(fStudentNo, fFullName, fStatus, fMaternal) VALUES(?, ?, ?, ?)", "S001", "Boateng Kofi", "Quit School", "7")
        FenririoSchooTime.sponsorStud_ID = "S001"
        Dim form As New frmStudents
        Raise(form, "frmStudents_Load")
        Assert.Equal("Boateng Kofi", Field(Of TextBox)(form, "txtFullName").Text)
        Assert.Equal("Quit School", Field(Of ComboBox)(form, "cmbStatus").Text)
        Assert.Equal("Akosua Boateng", Field(Of TextBox)(form, "txtMaternal").Text)
    End Sub

    <Fact>
    Public Sub TheAssessmentStudentLookupFillsTheStudentsFields()
        SignedIn()
        FenririoSchooTime.f_view_assess = "Yes"
        Execute("INSERT INTO tbTerm(fTermCode, fTermName, fClassCode, fTerm, fNoDays, fNoSubjects, fSubject_1, fSubject_1_Name) VALUES(?, ?, ?, ?, ?, ?, ?, ?)",
                "T1", "T1_One_Basic 1", "B1", "One", 60, 1, "ENG", "English")
        ' Each student is both enrolled in T1 and registered, so the term lookup lists two and
        ' either can be looked up.
        For Each s As String() In {New String() {"S001", "Boateng Kofi", "E1"}, New String() {"S002", "Asante Yaw", "E2"}}
            Execute("INSERT INTO tbEnrolledStudent(fStudentNo, fStudentName, fStudentEnrolledNo, fTermCode) VALUES(?, ?, ?, ?)", s(0), s(1), s(2), "T1")
            Execute("INSERT INTO tbStudent(fStudentNo, fFullName) VALUES(?, ?)", s(0), s(1))
        Next
        Dim form As New frmAssessment
        Raise(form, "frmAssessment_Load")
        ' Choosing term T1 fills cmbStudent with its enrolled students and the first subject's
        ' name.
        Raise(form, "cmdLookupTerm_Click", Choose("T1"))
        Assert.Empty(TestDatabase.Messages)
        Assert.Equal(2, Field(Of ComboBox)(form, "cmbStudent").Items.Count)
        Assert.Equal("English", Field(Of TextBox)(form, "txtS1_Name").Text)

        ' Searching "yaw" picks Asante Yaw, so the combo shows the student number S002, the
        ' enrolled number is E2, and the button carries the name.
        Raise(form, "cmdLookupStudent_Click", Choose("yaw"))
        Assert.Equal("S002", Field(Of ComboBox)(form, "cmbStudent").Text)
        Assert.Equal("E2", Field(Of TextBox)(form, "txtEnrolledNo").Text)
        Assert.Contains("Asante Yaw", Field(Of Button)(form, "cmdStudentName").Text)
    End Sub

End Class
