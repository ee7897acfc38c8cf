''' <summary>
''' Quick settings: the one row of tbOFFICE, with the current academic year and term that the forms
''' read, the logging status, and the owner's contacts.
''' </summary>
Public Class frmQuickSettings

    Private Sub frmQuickSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Using conn As New OleDb.OleDbConnection(appServer)
                ' The selected columns are read back by position as Item(0) to Item(7), so this
                ' column order must match the assignments below.
                Dim adapter As New OleDb.OleDbDataAdapter("SELECT f_current_AY,f_current_Term,floggingstatus,f_login_no,f_owner,f_telephone,f_website,f_email FROM tbOFFICE", conn)
                Dim office As New DataTable
                adapter.Fill(office)
                ' With an empty table the controls keep their designer values, and only the first
                ' row is read if there are several.
                If office.Rows.Count > 0 Then
                    Dim row As DataRow = office.Rows(0)
                    cmbAcademicYear.Text = Convert.ToString(row.Item(0))
                    cmbTerm.Text = Convert.ToString(row.Item(1))
                    ' Only the exact text "Yes" checks the box, so a Null, which becomes an empty
                    ' string, or "yes" leaves it unchecked.
                    chkLogging.Checked = (Convert.ToString(row.Item(2)) = "Yes")
                    txtLoginNo.Text = Convert.ToString(row.Item(3))
                    txtOwner.Text = Convert.ToString(row.Item(4))
                    txtTelephone.Text = Convert.ToString(row.Item(5))
                    txtWebsite.Text = Convert.ToString(row.Item(6))
                    txtEmail.Text = Convert.ToString(row.Item(7))
                End If
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Quick Settings")
        End Try
    End Sub

    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        locks = 0
        [lock] = False
        GetUserPriv()
        If f_gen_option <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        ' Only the academic year and term are required; the other fields may be saved blank.
        If Trim(cmbAcademicYear.Text) = "" OrElse Trim(cmbTerm.Text) = "" Then
            MsgBox("Please provide all information to proceed.", MsgBoxStyle.Exclamation, "Quick Settings")
            Exit Sub
        End If
        ' A blank email is accepted, and only a non-empty one has to pass isEmailField.
        If Trim(txtEmail.Text) <> "" AndAlso isEmailField(Trim(txtEmail.Text)) = False Then
            MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
            txtEmail.Focus()
            Exit Sub
        End If
        Try
            ' The activity is logged before the update runs, so it is recorded even when the
            ' update then fails.
            LogUserActivityInMonitor("Updates Quick Settings")
            Using conn As New OleDb.OleDbConnection(appServer)
                ' With no WHERE clause every row of tbOFFICE is set. OLE DB binds the ? markers by
                ' position, so the AddWithValue calls must keep the SET order.
                Dim command As New OleDb.OleDbCommand("UPDATE tbOFFICE SET f_current_AY = ?, f_current_Term = ?, floggingstatus = ?, f_login_no = ?, f_owner = ?, f_telephone = ?, f_website = ?, f_email = ?", conn)
                command.Parameters.AddWithValue("?", Trim(cmbAcademicYear.Text))
                command.Parameters.AddWithValue("?", Trim(cmbTerm.Text))
                command.Parameters.AddWithValue("?", If(chkLogging.Checked, "Yes", "No"))
                ' Val reads the leading number and CInt rounds it: "12abc" gives 12, "abc" gives
                ' 0, and "2.5" gives 2. A value outside the Integer range throws, and the catch
                ' shows the message.
                command.Parameters.AddWithValue("?", CInt(Val(txtLoginNo.Text)))
                command.Parameters.AddWithValue("?", Trim(txtOwner.Text))
                command.Parameters.AddWithValue("?", Trim(txtTelephone.Text))
                command.Parameters.AddWithValue("?", Trim(txtWebsite.Text))
                command.Parameters.AddWithValue("?", Trim(txtEmail.Text))
                conn.Open()
                command.ExecuteNonQuery()
            End Using
            ' The logging status is read at sign-in; it holds from now on.
            floggingstatus = If(chkLogging.Checked, "Yes", "No")
            MsgBox("Quick settings successfully updated.", MsgBoxStyle.Information, "Update")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Quick Settings")
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
