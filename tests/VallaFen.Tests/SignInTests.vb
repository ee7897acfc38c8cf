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

End Class
