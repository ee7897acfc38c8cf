''' <summary>
''' Server details: shows the database the program uses (appServer, read from My.Settings._dbcon at
''' the start) and points the setting at another database file, which is used from then on. A file
''' that does not exist yet is made on its first open.
''' </summary>
Public Class frmServerDetails

    Private Sub frmServerDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtDatabase.Text = New OleDb.OleDbConnection(appServer).DataSource
        lblConnection.Text = appServer
    End Sub

    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        OpenFileDialog1.FileName = txtDatabase.Text
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtDatabase.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        locks = 0
        [lock] = False
        GetUserPriv()
        If f_gen_option <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        If Trim(txtDatabase.Text) = "" Then
            MsgBox("Please provide all information to proceed.", MsgBoxStyle.Exclamation, "Server Details")
            Exit Sub
        End If
        Try
            LogUserActivityInMonitor("Sets the Database Server")
            Dim connection As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Trim(txtDatabase.Text)
            ' The new database must open before the program is pointed at it.
            Using conn As New OleDb.OleDbConnection(connection)
                conn.Open()
            End Using
            My.Settings._dbcon = connection
            My.Settings.Save()
            appServer = connection
            lblConnection.Text = appServer
            MsgBox("Server details successfully updated.", MsgBoxStyle.Information, "Update")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Server Details")
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
