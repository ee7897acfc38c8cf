''' <summary>
''' Signs in through frmLoading on a fresh database and checks the globals it sets: Admin with the
''' password admin sets fappuserid and f_users, while a wrong password or unknown user leaves both
''' empty, shows a "not correct" message and keeps the form open.
''' </summary>
Public Class SignInTests

    <Fact>
    Public Sub TheAdministratorSignsInWithTheRightPassword()
        TestDatabase.UseNewDatabase()
        SignIn("Admin", "admin")
        Assert.Equal("Admin", FenririoSchooTime.fappuserid)
        Assert.Equal("Yes", FenririoSchooTime.f_users)
    End Sub

    <Theory>
    <InlineData("Admin", "wrong")>
    <InlineData("Nobody", "admin")>
    Public Sub AWrongPasswordOrAnUnknownUserIsRefusedAndNothingIsSet(ByVal userID As String, ByVal password As String)
        TestDatabase.UseNewDatabase()
        Dim form As frmLoading = SignIn(userID, password)
        Assert.Equal("", FenririoSchooTime.fappuserid)
        Assert.Equal("", FenririoSchooTime.f_users)
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("not correct"))
        Assert.False(form.IsDisposed)
    End Sub

End Class
