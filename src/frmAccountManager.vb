''' <summary>
''' Manage Accounts: the base accounts (tbBaseAccount) and the accounts under each (tbAccount) that
''' transactions and the financial reports name. Choose a base account in its list to see, add,
''' change or remove the accounts under it.
''' </summary>
Public Class frmAccountManager

    ''' <summary>
    ''' The connection string has to be in place before the first query below runs.
    ''' </summary>
    Private Sub frmAccountManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        v11Connection.ConnectionString = appServer
        ' A new account then has a weight even if the list is never opened, because
        ' Val(cmbAccountWeight.Text) is what gets stored.
        cmbAccountWeight.SelectedIndex = 0
        GetBaseAccounts()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Function Allowed() As Boolean
        ' The rights are read again from the database on every call, so a change to the user's
        ' group takes effect without signing in again.
        GetUserPriv()
        If f_acct_manage <> "Yes" Then
            MsgBox("You have no 'manage accounts' privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Reuses the designer's adapter. Its old parameters are cleared first so none left over from
    ''' an earlier query get bound. OLE DB binds "?" markers by position, so values must come in the
    ''' same order as the markers. A query with no markers takes no values.
    ''' </summary>
    Private Function Rows(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim t As New DataTable
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = sql
        For Each value As Object In values
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", value)
        Next
        v11DataAdapter.Fill(t)
        Return t
    End Function

    Private Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        ' A new command is built on every call. If ExecuteNonQuery throws, the connection stays
        ' open, which is why each caller's Catch closes it before the next Open.
        v11Command = New OleDb.OleDbCommand(sql, v11Connection)
        For Each value As Object In values
            v11Command.Parameters.AddWithValue("?", value)
        Next
        v11Connection.Open()
        v11Command.ExecuteNonQuery()
        v11Connection.Close()
    End Sub

    ''' <summary>One more than the highest ID in use, or first when there is none.</summary>
    Private Function NextID(ByVal sql As String, ByVal first As Integer) As Integer
        ' MAX over an empty table still returns one row holding NULL, so Rows(0) always exists.
        ' For example, with base IDs up to 1005 the next is 1006; with none it is first (1001).
        Dim t As DataTable = Rows(sql)
        If IsDBNull(t.Rows(0).Item(0)) Then Return first
        Return CInt(t.Rows(0).Item(0)) + 1
    End Function

    Private Sub GetBaseAccounts()
        Try
            ' The aliases become the grid headers, and dgBaseAccounts_CellClick reads cells 0, 1
            ' and 2 by position, so the column order here must not change.
            dgBaseAccounts.DataSource = Rows("SELECT fBaseAccountID as [Base Account ID], fBaseAccountName as [Base Account Name], fBaseAccountNote as [Description] FROM tbBaseAccount ORDER BY fBaseAccountID")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Base Accounts")
        End Try
    End Sub

    ''' <summary>Lists the accounts under the chosen base account.</summary>
    Private Sub GetAccounts()
        Try
            ' Val of an empty box is 0, so with no base account chosen this lists the accounts
            ' under base ID 0. The five columns are read by position in dgAccounts_CellClick.
            dgAccounts.DataSource = Rows("SELECT fAccountID as [Account ID], fAccountName as [Account Name], fAccountWeightID as [Weight], fManage as [Editable], fInvolvesStudents as [Related to Students] FROM tbAccount WHERE fBaseAccountID = ? ORDER BY fAccountName", Val(txtBaseAccountID.Text))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Accounts")
        End Try
    End Sub

    Private Sub dgBaseAccounts_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgBaseAccounts.CellClick
        ' A click on the header row gives RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        txtBaseAccountID.Text = Convert.ToString(dgBaseAccounts.Item(0, e.RowIndex).Value)
        txtBaseAccountName.Text = Convert.ToString(dgBaseAccounts.Item(1, e.RowIndex).Value)
        txtBaseAccountNote.Text = Convert.ToString(dgBaseAccounts.Item(2, e.RowIndex).Value)
        ' Clearing the account ID stops Update and Delete from acting on an account picked under
        ' the previous base account.
        txtAccountID.Text = ""
        GetAccounts()
    End Sub

    Private Sub dgAccounts_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgAccounts.CellClick
        If e.RowIndex < 0 Then Exit Sub
        txtAccountID.Text = Convert.ToString(dgAccounts.Item(0, e.RowIndex).Value)
        txtAccountName.Text = Convert.ToString(dgAccounts.Item(1, e.RowIndex).Value)
        cmbAccountWeight.Text = Convert.ToString(dgAccounts.Item(2, e.RowIndex).Value)
        ' Ticked only when the stored text is exactly "Yes", which is what create and update
        ' write.
        chkEditable.Checked = (Convert.ToString(dgAccounts.Item(3, e.RowIndex).Value) = "Yes")
        chkInvolvesStudents.Checked = (Convert.ToString(dgAccounts.Item(4, e.RowIndex).Value) = "Yes")
    End Sub

    Private Sub cmdCreateBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreateBase.Click
        ' The name is checked before the rights, so an empty name costs no database read.
        If Trim(txtBaseAccountName.Text) = "" Then
            MsgBox("Please enter the name of the base account.", MsgBoxStyle.Exclamation, "Base Account")
            Exit Sub
        End If
        If Allowed() = False Then Exit Sub
        Try
            LogUserActivityInMonitor("Creating a base account")
            ' Base account IDs start at 1001, account IDs (in cmdCreate_Click) at 1.
            Dim id As Integer = NextID("SELECT MAX(fBaseAccountID) FROM tbBaseAccount", 1001)
            Execute("INSERT INTO tbBaseAccount (fBaseAccountID, fBaseAccountName, fBaseAccountNote) VALUES (?, ?, ?)", id, Trim(txtBaseAccountName.Text), Trim(txtBaseAccountNote.Text))
            ' Showing the new ID makes GetAccounts list its (empty) accounts and makes Update and
            ' Delete act on it.
            txtBaseAccountID.Text = CStr(id)
            GetBaseAccounts()
            GetAccounts()
            MsgBox("Base account successfully created.", MsgBoxStyle.Information, "Base Account")
        Catch ex As Exception
            ' Closing here keeps the next Execute from failing on an already open connection.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Base Account")
        End Try
    End Sub

    Private Sub cmdUpdateBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateBase.Click
        If txtBaseAccountID.Text = "" OrElse Trim(txtBaseAccountName.Text) = "" Then
            MsgBox("Please choose a base account and enter its name.", MsgBoxStyle.Exclamation, "Base Account")
            Exit Sub
        End If
        If Allowed() = False Then Exit Sub
        Try
            LogUserActivityInMonitor("Updating a base account")
            ' Val reads leading digits only, so "12a" selects base account 12.
            Execute("UPDATE tbBaseAccount SET fBaseAccountName = ?, fBaseAccountNote = ? WHERE fBaseAccountID = ?", Trim(txtBaseAccountName.Text), Trim(txtBaseAccountNote.Text), Val(txtBaseAccountID.Text))
            GetBaseAccounts()
            MsgBox("Base account successfully updated.", MsgBoxStyle.Information, "Base Account")
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Base Account")
        End Try
    End Sub

    ''' <summary>Removes the chosen base account once no account is left under it.</summary>
    Private Sub cmdDeleteBase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeleteBase.Click
        If txtBaseAccountID.Text = "" Then Exit Sub
        If Allowed() = False Then Exit Sub
        Try
            ' Refuses while any tbAccount row still names this base ID.
            If Rows("SELECT fAccountID FROM tbAccount WHERE fBaseAccountID = ?", Val(txtBaseAccountID.Text)).Rows.Count > 0 Then
                MsgBox("Please delete the accounts under this base account first.", MsgBoxStyle.Exclamation, "Base Account")
                Exit Sub
            End If
            LogUserActivityInMonitor("Deleting a base account")
            ' "DELETE * FROM" is the Access (Jet) form of DELETE.
            Execute("DELETE * FROM tbBaseAccount WHERE fBaseAccountID = ?", Val(txtBaseAccountID.Text))
            ' With the ID box empty, the GetAccounts call below lists the accounts under base ID
            ' 0.
            txtBaseAccountID.Text = ""
            txtBaseAccountName.Text = ""
            txtBaseAccountNote.Text = ""
            GetBaseAccounts()
            GetAccounts()
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Base Account")
        End Try
    End Sub

    Private Sub cmdCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreate.Click
        ' The base account is checked before the name, so only the first missing value is
        ' reported.
        If txtBaseAccountID.Text = "" Then
            MsgBox("Please choose the base account the new account comes under.", MsgBoxStyle.Exclamation, "Account")
            Exit Sub
        ElseIf Trim(txtAccountName.Text) = "" Then
            MsgBox("Please enter the name of the account.", MsgBoxStyle.Exclamation, "Account")
            Exit Sub
        End If
        If Allowed() = False Then Exit Sub
        Try
            LogUserActivityInMonitor("Creating an account")
            Dim id As Integer = NextID("SELECT MAX(fAccountID) FROM tbAccount", 1)
            ' The values follow the column list one for one. Both the date and time columns get
            ' DateTime.Now, and .Value is never empty because GetCurrentServerDateTime always
            ' returns a date.
            Execute("INSERT INTO tbAccount (fAccountID, fBaseAccountID, fAccountName, fAccountWeightID, fManage, fInvolvesStudents, fUserID, fCreatedDate, fCreatedTime) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)",
                    id, Val(txtBaseAccountID.Text), Trim(txtAccountName.Text), Val(cmbAccountWeight.Text), If(chkEditable.Checked, "Yes", "No"), If(chkInvolvesStudents.Checked, "Yes", "No"),
                    fappuserid, GetCurrentServerDateTime().Value, GetCurrentServerDateTime().Value)
            txtAccountID.Text = CStr(id)
            GetAccounts()
            MsgBox("Account successfully created.", MsgBoxStyle.Information, "Account")
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Account")
        End Try
    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        If txtAccountID.Text = "" OrElse Trim(txtAccountName.Text) = "" Then
            MsgBox("Please choose an account and enter its name.", MsgBoxStyle.Exclamation, "Account")
            Exit Sub
        End If
        If Allowed() = False Then Exit Sub
        Try
            LogUserActivityInMonitor("Updating an account")
            ' fBaseAccountID is not in the SET list, so an account stays under the base account it
            ' was created in.
            Execute("UPDATE tbAccount SET fAccountName = ?, fAccountWeightID = ?, fManage = ?, fInvolvesStudents = ? WHERE fAccountID = ?",
                    Trim(txtAccountName.Text), Val(cmbAccountWeight.Text), If(chkEditable.Checked, "Yes", "No"), If(chkInvolvesStudents.Checked, "Yes", "No"), Val(txtAccountID.Text))
            GetAccounts()
            MsgBox("Account successfully updated.", MsgBoxStyle.Information, "Account")
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Account")
        End Try
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If txtAccountID.Text = "" Then Exit Sub
        If Allowed() = False Then Exit Sub
        Try
            LogUserActivityInMonitor("Deleting an account")
            ' After the delete, the ID and name are cleared so a further Update needs a fresh
            ' pick; the weight and the check boxes keep their values.
            Execute("DELETE * FROM tbAccount WHERE fAccountID = ?", Val(txtAccountID.Text))
            txtAccountID.Text = ""
            txtAccountName.Text = ""
            GetAccounts()
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Account")
        End Try
    End Sub

End Class
