''' <summary>
''' The application users: lists each user with its group and its tbUserMonitor row, and creates,
''' updates and deletes users. The user chosen in the list is monitorUserID. Passwords are stored
''' through Simple3DES, as sign-in (frmLoading) reads them.
''' </summary>
Public Class frmAppUsers

    ''' <summary>
    ''' Fills the group list before LoadUsers runs, so the combo already has its choices when a user
    ''' row is selected. An error in either query shows a message and the form stays open with
    ''' whatever was loaded.
    ''' </summary>
    Private Sub frmAppUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Using conn As New OleDb.OleDbConnection(appServer)
                Dim adapter As New OleDb.OleDbDataAdapter("SELECT fusergroup FROM tbApplicationUserGroups ORDER BY fusergroup", conn)
                Dim groups As New DataTable
                adapter.Fill(groups)
                cmbUserGroup.Items.Clear()
                For Each row As DataRow In groups.Rows
                    cmbUserGroup.Items.Add(Convert.ToString(row.Item(0)))
                Next
            End Using
            LoadUsers()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Application Users")
        End Try
    End Sub

    Private Sub LoadUsers()
        Using conn As New OleDb.OleDbConnection(appServer)
            ' Column order matters: dgUsers_SelectionChanged reads User ID, Name, Group and Email
            ' by positions 0, 1, 2 and 4. Both joins are LEFT joins, so a user with no matching
            ' group or monitor row still appears, with those columns empty.
            Dim adapter As New OleDb.OleDbDataAdapter("SELECT u.fappuserid AS [User ID], u.fappusername AS [Name], u.fappusergroup AS [Group], g.fdesc AS [Group Description], u.fEmail AS [Email]," & _
                " m.fLastLoginDateTime AS [Last Login], m.fLastLogoutDateTime AS [Last Logout], m.fCurrentActivity AS [Current Activity]" & _
                " FROM (tbApplicationUsers u LEFT JOIN tbApplicationUserGroups g ON u.fappusergroup = g.fusergroup) LEFT JOIN tbUserMonitor m ON u.fappuserid = m.fUserID ORDER BY u.fappuserid", conn)
            Dim users As New DataTable
            adapter.Fill(users)
            dgUsers.DataSource = users
        End Using
        ' No user is chosen until one is clicked in the list.
        dgUsers.ClearSelection()
        ' The fields are cleared after ClearSelection. Any selection raised while the grid was
        ' rebound is undone, so update and delete ask for a row first.
        monitorUserID = ""
        txtUserID.Text = ""
        txtUserName.Text = ""
        txtEmail.Text = ""
        txtPassword.Text = ""
    End Sub

    Private Sub dgUsers_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgUsers.SelectionChanged
        ' ClearSelection in LoadUsers raises this event with nothing selected, and that case
        ' leaves the fields as they are.
        If dgUsers.SelectedRows.Count = 0 Then Exit Sub
        ' The grid is bound to a DataTable, so each row's bound item is a DataRowView.
        Dim row As DataRow = CType(dgUsers.SelectedRows(0).DataBoundItem, DataRowView).Row
        monitorUserID = Convert.ToString(row.Item(0))
        txtUserID.Text = monitorUserID
        txtUserName.Text = Convert.ToString(row.Item(1))
        cmbUserGroup.Text = Convert.ToString(row.Item(2))
        txtEmail.Text = Convert.ToString(row.Item(4))
        ' The password box is emptied on every choice, so an update keeps the stored password
        ' unless a new one is typed.
        txtPassword.Text = ""
    End Sub

    ''' <summary>Checks the right to manage users and the fields; False stops the caller.</summary>
    Private Function UserAllowed(ByVal needPassword As Boolean) As Boolean
        ' GetUserPriv runs before f_users is read, on every check and not once per form.
        GetUserPriv()
        If f_users <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Return False
        End If
        ' ID and name are trimmed, so blanks alone fail. The password is not trimmed, so a
        ' password of spaces passes. Create asks for a password and update does not.
        If Trim(txtUserID.Text) = "" OrElse Trim(txtUserName.Text) = "" OrElse cmbUserGroup.Text = "" OrElse (needPassword AndAlso txtPassword.Text = "") Then
            MsgBox("Please provide all information to proceed.", MsgBoxStyle.Exclamation, "Application Users")
            Return False
        End If
        ' The email is optional: an empty box passes, and only a typed address is checked with
        ' isEmailField.
        If Trim(txtEmail.Text) <> "" AndAlso isEmailField(Trim(txtEmail.Text)) = False Then
            MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
            txtEmail.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub cmdCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreate.Click
        locks = 0
        [lock] = False
        If UserAllowed(True) = False Then Exit Sub
        Try
            Using conn As New OleDb.OleDbConnection(appServer)
                Dim adapter As New OleDb.OleDbDataAdapter("SELECT fappuserid FROM tbApplicationUsers WHERE fappuserid = ?", conn)
                ' OleDb binds "?" placeholders by position, not by name, so the AddWithValue order
                ' must match the placeholders in the SQL.
                adapter.SelectCommand.Parameters.AddWithValue("?", Trim(txtUserID.Text))
                Dim found As New DataTable
                adapter.Fill(found)
                If found.Rows.Count > 0 Then
                    MsgBox("This user ID already exists.", MsgBoxStyle.Exclamation, "Application Users")
                    Exit Sub
                End If
                ' The activity is logged only after the duplicate check passes, and before the
                ' insert.
                LogUserActivityInMonitor("Creates Application User")
                Dim command As New OleDb.OleDbCommand("INSERT INTO tbApplicationUsers(fappuserid,fappusername,fappuserpass,fappusergroup,fEmail,fUserID,fCreatedDate,fCreatedTime) VALUES(?,?,?,?,?,?,?,?)", conn)
                command.Parameters.AddWithValue("?", Trim(txtUserID.Text))
                command.Parameters.AddWithValue("?", Trim(txtUserName.Text))
                ' The password is encrypted untrimmed, exactly as typed.
                command.Parameters.AddWithValue("?", New Simple3DES("PLACEHOLDER_KEY").EncryptData(txtPassword.Text))
                command.Parameters.AddWithValue("?", cmbUserGroup.Text)
                command.Parameters.AddWithValue("?", Trim(txtEmail.Text))
                ' fUserID records the signed-in user, held in fappuserid, as the creator.
                command.Parameters.AddWithValue("?", fappuserid)
                ' The server's date and time fill both fCreatedDate and fCreatedTime, read by two
                ' separate calls.
                command.Parameters.AddWithValue("?", GetCurrentServerDateTime().Value)
                command.Parameters.AddWithValue("?", GetCurrentServerDateTime().Value)
                ' Unlike Fill, which opens and closes the connection itself, ExecuteNonQuery needs
                ' it open.
                conn.Open()
                command.ExecuteNonQuery()
            End Using
            LoadUsers()
            MsgBox("User successfully created.", MsgBoxStyle.Information, "Saved")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Create User")
        End Try
    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        locks = 0
        [lock] = False
        ' monitorUserID is the key of the row chosen in the grid. It is empty after each LoadUsers
        ' until a row is clicked.
        If monitorUserID = "" Then
            MsgBox("Please choose the user in the list first.", MsgBoxStyle.Exclamation, "Application Users")
            Exit Sub
        End If
        If UserAllowed(False) = False Then Exit Sub
        Try
            LogUserActivityInMonitor("Updates Application User")
            Using conn As New OleDb.OleDbConnection(appServer)
                ' The WHERE uses the chosen row's original ID while SET takes the box's ID, so the
                ' user ID itself can be renamed.
                Dim command As New OleDb.OleDbCommand("UPDATE tbApplicationUsers SET fappuserid = ?, fappusername = ?, fappusergroup = ?, fEmail = ? WHERE fappuserid = ?", conn)
                command.Parameters.AddWithValue("?", Trim(txtUserID.Text))
                command.Parameters.AddWithValue("?", Trim(txtUserName.Text))
                command.Parameters.AddWithValue("?", cmbUserGroup.Text)
                command.Parameters.AddWithValue("?", Trim(txtEmail.Text))
                command.Parameters.AddWithValue("?", monitorUserID)
                conn.Open()
                command.ExecuteNonQuery()
                ' An empty password box keeps the password stored.
                If txtPassword.Text <> "" Then
                    ' This statement finds the row by the new ID, since the first one already
                    ' renamed it. Choosing "u1" and typing "u2" renames u1 to u2, then sets the
                    ' password on u2.
                    command.CommandText = "UPDATE tbApplicationUsers SET fappuserpass = ? WHERE fappuserid = ?"
                    ' The command object is reused, so the first statement's five parameters are
                    ' cleared before the two new ones are added.
                    command.Parameters.Clear()
                    command.Parameters.AddWithValue("?", New Simple3DES("PLACEHOLDER_KEY").EncryptData(txtPassword.Text))
                    command.Parameters.AddWithValue("?", Trim(txtUserID.Text))
                    command.ExecuteNonQuery()
                End If
            End Using
            LoadUsers()
            MsgBox("User successfully updated.", MsgBoxStyle.Information, "Update")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Update User")
        End Try
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        locks = 0
        [lock] = False
        ' Delete needs only a chosen row. It skips the field checks of UserAllowed and tests just
        ' the privilege.
        If monitorUserID = "" Then
            MsgBox("Please choose the user in the list first.", MsgBoxStyle.Exclamation, "Application Users")
            Exit Sub
        End If
        GetUserPriv()
        If f_users <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        ' fappuserid holds the signed-in user's ID, so the session's own account cannot be
        ' removed.
        If monitorUserID = fappuserid Then
            MsgBox("You cannot delete the user who is signed in.", MsgBoxStyle.Exclamation, "Delete User")
            Exit Sub
        End If
        ' Anything but Yes cancels before the log entry or the delete.
        If MsgBox("Do you really want to delete this user?", MsgBoxStyle.YesNo, "Delete User") <> MsgBoxResult.Yes Then Exit Sub
        Try
            LogUserActivityInMonitor("Deletes Application User")
            Using conn As New OleDb.OleDbConnection(appServer)
                ' Only the tbApplicationUsers row is deleted. LoadUsers then drops the user from
                ' the grid, because its query starts from that table.
                Dim command As New OleDb.OleDbCommand("DELETE FROM tbApplicationUsers WHERE fappuserid = ?", conn)
                command.Parameters.AddWithValue("?", monitorUserID)
                conn.Open()
                command.ExecuteNonQuery()
            End Using
            LoadUsers()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Delete User")
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
