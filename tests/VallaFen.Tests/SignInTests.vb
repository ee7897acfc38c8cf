Imports System.Windows.Forms

Public Class SignInTests

    Private Function SignIn(ByVal userID As String, ByVal password As String) As frmLoading
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = ""
        FenririoSchooTime.f_users = ""
        Dim form As New frmLoading
        Field(Of TextBox)(form, "txtUserID").Text = userID
        Field(Of TextBox)(form, "txtPassword").Text = password
        Raise(form, "cmdLogin_Click")
        Return form
    End Function

    <Fact>
    Public Sub TheAdministratorSignsInWithTheRightPassword()
        SignIn("Admin", "admin")
        Assert.Equal("Admin", FenririoSchooTime.fappuserid)
        Assert.Equal("Yes", FenririoSchooTime.f_users)
    End Sub

    <Theory>
    <InlineData("Admin", "wrong")>
    <InlineData("Nobody", "admin")>
    Public Sub AWrongPasswordOrAnUnknownUserIsRefusedAndNothingIsSet(ByVal userID As String, ByVal password As String)
        Dim form As frmLoading = SignIn(userID, password)
        Assert.Equal("", FenririoSchooTime.fappuserid)
        Assert.Equal("", FenririoSchooTime.f_users)
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("not correct"))
        Assert.False(form.IsDisposed)
    End Sub

End Class
