Imports System.Windows.Forms

Public Class DashboardFormsTests

    ''' <summary>The administrator's users window with the new user Kojo typed in and created.</summary>
    Private Function CreateKojo() As frmAppUsers
        ' The form is never shown; raising its Load handler runs its setup without a window.
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        Dim form As New frmAppUsers
        Raise(form, "frmAppUsers_Load")
        Field(Of TextBox)(form, "txtUserID").Text = "kojo"
        Field(Of TextBox)(form, "txtUserName").Text = "Kojo Asante"
        Field(Of ComboBox)(form, "cmbUserGroup").Text = "Administrators"
        Field(Of TextBox)(form, "txtEmail").Text = "kojo@school.org"
        Field(Of TextBox)(form, "txtPassword").Text = "secret"
        ' The form is returned still listing kojo in dgUsers, which the update test selects from.
        Raise(form, "cmdCreate_Click")
        Return form
    End Function

    <Fact>
    Public Sub ACreatedUserSignsInWithItsPassword()
        CreateKojo()
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("successfully created"))
        ' Signing in with the typed password shows it was stored in a form the sign-in accepts.
        SignIn("kojo", "secret")
        Assert.Equal("kojo", FenririoSchooTime.fappuserid)
    End Sub

    <Fact>
    Public Sub AnUpdateWithoutAPasswordKeepsTheStoredOne()
        Dim form As frmAppUsers = CreateKojo()
        Dim grid As DataGridView = Field(Of DataGridView)(form, "dgUsers")
        ' The row is found by its first cell, the user id, and selected so the update targets
        ' kojo; only the name is changed.
        grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "kojo").Selected = True
        Field(Of TextBox)(form, "txtUserName").Text = "Kojo Mensah"
        Raise(form, "cmdUpdate_Click")
        ' Signing in again with the original password shows the update kept it, while fappusername
        ' shows the new name.
        SignIn("kojo", "secret")
        Assert.Equal("kojo", FenririoSchooTime.fappuserid)
        Assert.Equal("Kojo Mensah", FenririoSchooTime.fappusername)
    End Sub

    ''' <summary>
    ''' Quick settings stores the current year and term, and the signature form's load must read
    ''' back the same pair into curAY and curTerm.
    ''' </summary>
    <Fact>
    Public Sub TheQuickSettingsTermIsTheTermTheFormsRead()
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        Dim settings As New frmQuickSettings
        Raise(settings, "frmQuickSettings_Load")
        Field(Of ComboBox)(settings, "cmbAcademicYear").Text = "2019-2020"
        Field(Of ComboBox)(settings, "cmbTerm").Text = "Two"
        Raise(settings, "cmdUpdate_Click")

        Dim signature As New frmSignature
        ' The signature form's load handler is named frmEmployee_Load, and Raise is given that
        ' name as it stands.
        Raise(signature, "frmEmployee_Load")
        Assert.Equal("2019-2020", Field(Of String)(signature, "curAY"))
        Assert.Equal("Two", Field(Of String)(signature, "curTerm"))
    End Sub

    <Fact>
    Public Sub AStudentsHistoryListsTheTermsWithResults()
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        ' S2 also has a T1 result, so the history must filter by student and return only S1's T1
        ' and T2, in that order.
        Execute("INSERT INTO tbStudent(fStudentNo, fFullName) VALUES(?, ?)", "S1", "Ama Mensah")
        Execute("INSERT INTO tbTermResults(fStudentNo, fTermCode, fAttendance, fPosition, fAggregate) VALUES(?, ?, ?, ?, ?)", "S1", "T1", 60, "3rd", 12)
        Execute("INSERT INTO tbTermResults(fStudentNo, fTermCode, fAttendance, fPosition, fAggregate) VALUES(?, ?, ?, ?, ?)", "S1", "T2", 58, "1st", 8)
        Execute("INSERT INTO tbTermResults(fStudentNo, fTermCode, fAttendance, fPosition, fAggregate) VALUES(?, ?, ?, ?, ?)", "S2", "T1", 61, "2nd", 10)
        Dim form As New frmStudentInfo
        ' The lookup dialog is accepted with OK and no search typed, and the grid is then expected
        ' to show S1's history.
        Raise(form, "cmdLookupStudent_Click", Sub(dialog) Field(Of Button)(dialog, "cmdOk").PerformClick())
        Dim terms As DataTable = CType(Field(Of DataGridView)(form, "dgHistory").DataSource, DataTable)
        Assert.Equal(New String() {"T1", "T2"}, terms.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
        ' Rows(1) is term T2, whose position is "1st".
        Assert.Equal("1st", CStr(terms.Rows(1)("Position")))
    End Sub

End Class
