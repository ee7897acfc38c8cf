Imports System.Windows.Forms

Public Class AdministrationTests

    Private Shared Function Scalar(ByVal sql As String, ParamArray values() As Object) As Object
        Dim types As Reflection.Assembly = GetType(frmAdministration).Assembly
        Dim conn As Object = Activator.CreateInstance(types.GetType("System.Data.OleDb.OleDbConnection"), FenririoSchooTime.appServer)
        conn.Open()
        Dim command As Object = Activator.CreateInstance(types.GetType("System.Data.OleDb.OleDbCommand"), sql, conn)
        For Each value As Object In values
            command.Parameters.AddWithValue("?", value)
        Next
        Dim result As Object = command.ExecuteScalar()
        conn.Close()
        Return result
    End Function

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
        Field(Of ComboBox)(form, "cmbClass").Items.Add("Class One (1)")
        Field(Of ComboBox)(form, "cmbClass").Text = "Class One (1)"
        Field(Of ComboBox)(form, "cmbAcademicYear").Text = "2026-2027"
        Raise(form, "cmdSave_Click")
        Assert.Equal("CLC1_Class One (1)_2026-2027", Scalar("SELECT fClassName FROM tbClass WHERE fClassCode = ?", "CLC1"))

        Field(Of TabControl)(form, "TabControl1").SelectedIndex = 2
        Field(Of ComboBox)(form, "cmbClassCode").Text = "CLC1"
        Field(Of ComboBox)(form, "cmbTerm").Text = "One"
        Raise(form, "cmdSave_Click")
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("Term successfully created"))
        Assert.Equal("TMC1_One_CLC1_Class One (1)_2026-2027", Scalar("SELECT fTermName FROM tbTerm WHERE fTermCode = ? AND fClassCode = ?", "TMC1", "CLC1"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ASecondSchoolWithTheSameNameIsRefused()
        TestDatabase.UseNewDatabase()
        Dim form As frmAdministration = OpenForm("Admin", 0)
        Field(Of TextBox)(form, "txtSchoolName").Text = "Hill School"
        Raise(form, "cmdSave_Click")
        Raise(form, "cmdSave_Click")
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("created already"))
        Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM tbSchool"))
        form.Close()
    End Sub

    <Fact>
    Public Sub TheCrestShownIsStoredAsImageBytes()
        TestDatabase.UseNewDatabase()
        Dim file As String = IO.Path.GetTempFileName() & ".png"
        Using crest As New Drawing.Bitmap(8, 8)
            crest.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim form As frmAdministration = OpenForm("Admin", 0)
        Field(Of TextBox)(form, "txtSchoolName").Text = "Hill School"
        Field(Of PictureBox)(form, "picSchoolCrest").Image = Drawing.Image.FromFile(file)
        Raise(form, "cmdSave_Click")
        Dim stored As Byte() = CType(Scalar("SELECT fSchoolCrestImagePath FROM tbSchool WHERE fSchoolNumber = ?", "SC1"), Byte())
        Assert.Equal(8, Drawing.Image.FromStream(New IO.MemoryStream(stored)).Width)
        form.Close()
    End Sub

    <Fact>
    Public Sub AUserWithoutTheRightCannotCreateAClass()
        TestDatabase.UseNewDatabase()
        Scalar("INSERT INTO tbApplicationUserGroups (fusergroup, f_manage_school, f_manage_class, f_manage_term) VALUES (?, ?, ?, ?)", "Clerks", "Yes", "No", "Yes")
        Scalar("INSERT INTO tbApplicationUsers (fappuserid, fappusername, fappusergroup) VALUES (?, ?, ?)", "clerk", "Clerk", "Clerks")
        Dim form As frmAdministration = OpenForm("clerk", 1)
        Field(Of ComboBox)(form, "cmbAcademicYear").Text = "2026-2027"
        Raise(form, "cmdSave_Click")
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("no privilege"))
        Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM tbClass"))
        form.Close()
    End Sub

    <Fact>
    Public Sub AFeeIsAddedToATerm()
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        Dim form As New frmTermFees With {.termCode = "TMC1"}
        form.Show()
        Field(Of ComboBox)(form, "cmbFeeName").Text = "Tuition"
        Field(Of TextBox)(form, "txtAmount").Text = "250"
        Raise(form, "cmdAdd_Click")
        Assert.Equal(250.0, Scalar("SELECT fAmount FROM tbTermFees WHERE fTermCode = ? AND fFeeName = ?", "TMC1", "Tuition"))
        Assert.Equal(1, Field(Of DataGridView)(form, "dgviewer").Rows.Count)
        form.Close()
    End Sub

End Class
