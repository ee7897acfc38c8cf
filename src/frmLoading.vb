Imports System.Data.OleDb

''' <summary>
''' The start form: signs a user in against tbApplicationUsers, loads the user's rights and the
''' logging status, records the sign-in in tbUserMonitor, then opens frmMain and stays hidden until
''' frmMain closes.
''' </summary>
Public Class frmLoading

    Private Sub frmLoading_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both connections in cmdLogin_Click are built from appServer, so it must be set here
        ' before anyone signs in.
        appServer = My.Settings._dbcon
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    Private Sub cmdLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogin.Click
        Try
            Dim userID As String = Trim(txtUserID.Text)
            Dim users As New DataTable
            Using conn As New OleDbConnection(appServer)
                ' Only the user ID is matched in SQL; the password is checked afterwards in code
                ' by PasswordMatches.
                Dim adapter As New OleDbDataAdapter("SELECT fappusername,fappuserpass FROM tbApplicationUsers WHERE fappuserid = ?", conn)
                adapter.SelectCommand.Parameters.AddWithValue("@fappuserid", userID)
                adapter.Fill(users)
            End Using

            ' OrElse keeps Rows(0) from being read unless exactly one row came back, so an unknown
            ' or duplicated ID fails the same way as a wrong password.
            If users.Rows.Count <> 1 OrElse Not PasswordMatches(Convert.ToString(users.Rows(0).Item(1)), txtPassword.Text) Then
                MsgBox("The user ID or the password is not correct.", MsgBoxStyle.Exclamation, "Sign in")
                txtPassword.Clear()
                txtPassword.Focus()
                Exit Sub
            End If

            ' These shared fields are set only after a successful check, and the tbUserMonitor
            ' statements below rely on fappuserid.
            fappuserid = userID
            fappusername = Convert.ToString(users.Rows(0).Item(0))
            fappuserpass = Convert.ToString(users.Rows(0).Item(1))
            GetUserPriv()

            Using conn As New OleDbConnection(appServer)
                Dim office As New DataTable
                Dim adapter As New OleDbDataAdapter("SELECT floggingstatus FROM tbOFFICE", conn)
                adapter.Fill(office)
                ' An empty tbOFFICE leaves floggingstatus at its earlier value, and only the first
                ' row is read.
                If office.Rows.Count > 0 Then floggingstatus = Convert.ToString(office.Rows(0).Item(0))

                ' Fill opens and closes the connection itself, but ExecuteNonQuery needs it open.
                conn.Open()
                Dim command As New OleDbCommand("DELETE FROM tbUserMonitor WHERE fUserID = ?", conn)
                command.Parameters.AddWithValue("@fUserID", fappuserid)
                command.ExecuteNonQuery()
                ' OleDb "?" markers are positional, and the fUserID parameter is kept from the
                ' DELETE, so the parameters must be added in column order.
                command.CommandText = "INSERT INTO tbUserMonitor (fUserID, fLastLoginDateTime, fCurrentActivity) VALUES (?, ?, ?)"
                command.Parameters.AddWithValue("@fLastLoginDateTime", GetCurrentServerDateTime().Value)
                command.Parameters.AddWithValue("@fCurrentActivity", "Signed in")
                command.ExecuteNonQuery()
            End Using

            Me.Hide()
            ' Closing frmMain then closes this hidden form as well.
            AddHandler frmMain.FormClosed, AddressOf frmMain_FormClosed
            frmMain.Show()
        Catch ex As Exception
            ' A failure after the shared fields were set leaves them set, and the form stays open
            ' for another try.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Sign in")
        End Try
    End Sub

    ''' <summary>
    ''' Decrypts the stored value and compares it exactly with the typed text. Bad cipher data or
    ''' bad format counts as a mismatch, and other errors reach the caller's Catch.
    ''' </summary>
    Private Function PasswordMatches(ByVal cipherText As String, ByVal password As String) As Boolean
        Try
            Return New Simple3DES("PLACEHOLDER_KEY").DecryptData(cipherText) = password
        Catch ex As System.Security.Cryptography.CryptographicException
            Return False
        Catch ex As FormatException
            Return False
        End Try
    End Function

    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        Me.Close()
    End Sub

End Class
