Imports System.Windows.Forms

Public Class EmployeeTests

    ''' <summary>A one-pixel PNG, the employee's photo.</summary>
    Private ReadOnly photo As Byte() = Convert.FromBase64String("iVBORw0KGgoAAAANSUhEUgAAAAEAAAABCAYAAAAfFcSJAAAADUlEQVR42mNk+M9QDwADhgGAWjR9awAAAABJRU5ErkJggg==")

    ''' <summary>A new database with one employee, whose screen has found him through the lookup.</summary>
    Private Function FoundEmployee() As frmEmployee
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        ' The photo bytes go into fPicture, so the lookup has an image to load into picEmployee.
        Execute("INSERT INTO tbEmployee(fEmpID, fName, fGender, fReligion, fEmail, fContact, fPicture) VALUES(?, ?, ?, ?, ?, ?, ?)",
                "E001", "Kofi Mensah", "Male", "Christian", "kofi@school.org", "0244000000", photo)
        Dim form As New frmEmployee
        Raise(form, "frmEmployee_Load")
        ' The search text "kofi" matches the name only if case is ignored, or else the email;
        ' either way the dialog has to find E001 from it.
        Raise(form, "cmdEmpID_Click", Sub(dialog)
                                          Field(Of TextBox)(dialog, "txtSearch").Text = "kofi"
                                          Field(Of Button)(dialog, "cmdOk").PerformClick()
                                      End Sub)
        Return form
    End Function

    <Fact>
    Public Sub TheLookupShowsTheEmployeeWithPhoto()
        Dim form As frmEmployee = FoundEmployee()
        Assert.Equal("E001", Field(Of TextBox)(form, "txtEmpID").Text)
        Assert.Equal("Kofi Mensah", Field(Of TextBox)(form, "txtEmpName").Text)
        Assert.Equal("Christian", Field(Of ComboBox)(form, "cmbReligion").Text)
        Assert.Equal("kofi@school.org", Field(Of TextBox)(form, "txtEmail").Text)
        ' The image is read from the PictureBox by property name, through Field.
        Assert.NotNull(Field(Of Object)(Field(Of PictureBox)(form, "picEmployee"), "Image"))
    End Sub

    ''' <summary>
    ''' Only the contact changes; the update rewrites the row, and religion and photo must come
    ''' through it unchanged.
    ''' </summary>
    <Fact>
    Public Sub UpdateWritesTheRowAndKeepsItsValues()
        Dim form As frmEmployee = FoundEmployee()
        Field(Of TextBox)(form, "txtContact").Text = "0555111222"
        Raise(form, "cmdUpdate_Click")
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("updated successfully"))
        Assert.Equal("0555111222", Execute("SELECT fContact FROM tbEmployee WHERE fEmpID = ?", "E001"))
        Assert.Equal("Christian", Execute("SELECT fReligion FROM tbEmployee WHERE fEmpID = ?", "E001"))
        ' TryCast gives Nothing for DBNull or any non-byte value, so NotNull shows the photo bytes
        ' are still stored.
        Assert.NotNull(TryCast(Execute("SELECT fPicture FROM tbEmployee WHERE fEmpID = ?", "E001"), Byte()))
    End Sub

    <Fact>
    Public Sub AnInvalidEmailIsRefused()
        Dim form As frmEmployee = FoundEmployee()
        Field(Of TextBox)(form, "txtEmail").Text = "kofi at school"
        Raise(form, "cmdUpdate_Click")
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("Please enter a correct email address."))
        Assert.Equal("kofi@school.org", Execute("SELECT fEmail FROM tbEmployee WHERE fEmpID = ?", "E001"))
    End Sub

End Class
