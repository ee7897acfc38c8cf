Imports System.Windows.Forms

Public Class AdministrationTests

    ''' <summary>
    ''' Sets the global user id before the form is built and shown, so whatever the form reads about
    ''' the user already sees it. It then selects a tab. In these tests, tab 0 holds the school
    ''' fields, tab 1 the class fields and tab 2 the term fields, so the tab decides which save path
    ''' cmdSave_Click takes.
    ''' </summary>
    Private Shared Function OpenForm(ByVal userID As String, ByVal tab As Integer) As frmAdministration
        FenririoSchooTime.fappuserid = userID
        Dim form As New frmAdministration
        form.Show()
        Field(Of TabControl)(form, "TabControl1").SelectedIndex = tab
        Return form
    End Function

    <Fact>
    Public Sub CreatingAClassAndATermOfItWritesTheirRows()
        TestDatabase.UseNewDatabase()
        Dim form As frmAdministration = OpenForm("Admin", 1)
        ' The class name is added to the combo's items and then typed as its text, as a user
        ' picking it would leave it.
        Field(Of ComboBox)(form, "cmbClass").Items.Add("Class One (1)")
        Field(Of ComboBox)(form, "cmbClass").Text = "Class One (1)"
        Field(Of ComboBox)(form, "cmbAcademicYear").Text = "2026-2027"
        Raise(form, "cmdSave_Click")
        ' The stored class name joins the generated code, the typed name and the year with
        ' underscores. The first class of a new database gets code CLC1, giving "CLC1_Class One
        ' (1)_2026-2027".
        Assert.Equal("CLC1_Class One (1)_2026-2027", Execute("SELECT fClassName FROM tbClass WHERE fClassCode = ?", "CLC1"))

        ' The same form goes on to tab 2. The term's stored name prefixes the term code TMC1 and
        ' the term to the class code and the class's full stored name, e.g. "TMC1_One_CLC1_Class
        ' One (1)_2026-2027".
        Field(Of TabControl)(form, "TabControl1").SelectedIndex = 2
        Field(Of ComboBox)(form, "cmbClassCode").Text = "CLC1"
        Field(Of ComboBox)(form, "cmbTerm").Text = "One"
        Raise(form, "cmdSave_Click")
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("Term successfully created"))
        Assert.Equal("TMC1_One_CLC1_Class One (1)_2026-2027", Execute("SELECT fTermName FROM tbTerm WHERE fTermCode = ? AND fClassCode = ?", "TMC1", "CLC1"))
        form.Close()
    End Sub

    ''' <summary>
    ''' The second save of the same name must show a "created already" message and write nothing.
    ''' COUNT(*) is compared with 1L because the query returns a 64-bit integer.
    ''' </summary>
    <Fact>
    Public Sub ASecondSchoolWithTheSameNameIsRefused()
        TestDatabase.UseNewDatabase()
        Dim form As frmAdministration = OpenForm("Admin", 0)
        Field(Of TextBox)(form, "txtSchoolName").Text = "Hill School"
        Raise(form, "cmdSave_Click")
        Raise(form, "cmdSave_Click")
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("created already"))
        Assert.Equal(1L, Execute("SELECT COUNT(*) FROM tbSchool"))
        form.Close()
    End Sub

    <Fact>
    Public Sub TheCrestShownIsStoredAsImageBytes()
        TestDatabase.UseNewDatabase()
        ' GetTempFileName creates an empty file; the PNG is written to a second path with ".png"
        ' appended.
        Dim file As String = IO.Path.GetTempFileName() & ".png"
        Using crest As New Drawing.Bitmap(8, 8)
            crest.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim form As frmAdministration = OpenForm("Admin", 0)
        Field(Of TextBox)(form, "txtSchoolName").Text = "Hill School"
        Field(Of PictureBox)(form, "picSchoolCrest").Image = Drawing.Image.FromFile(file)
        Raise(form, "cmdSave_Click")
        ' Despite its name, the column holds the image's bytes, not a path. Reading the width back
        ' as 8 shows the bitmap survived the round trip.
        Dim stored As Byte() = CType(Execute("SELECT fSchoolCrestImagePath FROM tbSchool WHERE fSchoolNumber = ?", "SC1"), Byte())
        Assert.Equal(8, Drawing.Image.FromStream(New IO.MemoryStream(stored)).Width)
        form.Close()
    End Sub

    ''' <summary>
    ''' The second name holds an apostrophe, so the update has to carry the quote into the database
    ''' unchanged.
    ''' </summary>
    <Fact>
    Public Sub ASchoolNameWithAnApostropheIsUpdated()
        TestDatabase.UseNewDatabase()
        Dim form As frmAdministration = OpenForm("Admin", 0)
        Field(Of TextBox)(form, "txtSchoolName").Text = "Hill School"
        Raise(form, "cmdSave_Click")
        Field(Of TextBox)(form, "txtSchoolName").Text = "St Mary's"
        Raise(form, "cmdUpdate_Click")
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("School successfully updated."))
        Assert.Equal("St Mary's", Execute("SELECT fSchoolName FROM tbSchool WHERE fSchoolNumber = ?", "SC1"))
        form.Close()
    End Sub

    <Fact>
    Public Sub AUserWithoutTheRightCannotCreateAClass()
        TestDatabase.UseNewDatabase()
        ' Rights are stored as "Yes"/"No". This group may manage schools and terms but not
        ' classes, so only the save on tab 1 should be refused.
        Execute("INSERT INTO tbApplicationUserGroups (fusergroup, f_manage_school, f_manage_class, f_manage_term) VALUES (?, ?, ?, ?)", "Clerks", "Yes", "No", "Yes")
        Execute("INSERT INTO tbApplicationUsers (fappuserid, fappusername, fappusergroup) VALUES (?, ?, ?)", "clerk", "Clerk", "Clerks")
        Dim form As frmAdministration = OpenForm("clerk", 1)
        Field(Of ComboBox)(form, "cmbAcademicYear").Text = "2026-2027"
        Raise(form, "cmdSave_Click")
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("no privilege"))
        Assert.Equal(0L, Execute("SELECT COUNT(*) FROM tbClass"))
        form.Close()
    End Sub

    <Fact>
    Public Sub AFeeIsAddedToATerm()
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        ' termCode is set in the initializer, before Show, so the fee form works on TMC1 from the
        ' start.
        Dim form As New frmTermFees With {.termCode = "TMC1"}
        form.Show()
        Field(Of ComboBox)(form, "cmbFeeName").Text = "Tuition"
        Field(Of TextBox)(form, "txtAmount").Text = "250"
        Raise(form, "cmdAdd_Click")
        ' The amount typed as "250" comes back as the number 250.0.
        Assert.Equal(250.0, Execute("SELECT fAmount FROM tbTermFees WHERE fTermCode = ? AND fFeeName = ?", "TMC1", "Tuition"))
        Assert.Equal(1, Field(Of DataGridView)(form, "dgviewer").Rows.Count)

        ' A second fee, chosen in the grid and removed, leaves the first.
        Field(Of ComboBox)(form, "cmbFeeName").Text = "Books"
        Field(Of TextBox)(form, "txtAmount").Text = "120.50"
        Raise(form, "cmdAdd_Click")
        Dim grid As DataGridView = Field(Of DataGridView)(form, "dgviewer")
        ' Row 0 is Tuition and row 1 is Books, so this makes Books the fee that cmdRemove_Click
        ' removes.
        grid.CurrentCell = grid.Rows(1).Cells(0)
        Raise(form, "cmdRemove_Click")
        ' No message was recorded anywhere in the test, so neither adding nor removing a fee
        ' raised one.
        Assert.Empty(TestDatabase.Messages)
        Assert.Equal(1L, Execute("SELECT COUNT(*) FROM tbTermFees WHERE fTermCode = ? AND fFeeName = ?", "TMC1", "Tuition"))
        Assert.Equal(1L, Execute("SELECT COUNT(*) FROM tbTermFees"))
        ' Column 1 of the grid holds the fee name.
        Assert.Equal("Tuition", CStr(grid.Item(1, 0).Value))
        Assert.Equal(1, grid.Rows.Count)
        form.Close()
    End Sub

End Class
