''' <summary>
''' Manage Database: backs the database file (the Data Source of appServer) up to a file the user
''' picks, restores it from one, and repairs and compacts it.
''' </summary>
Public Class frmDBA

    Private Sub frmDBA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This only parses the connection string and opens no connection. The path shown here is
        ' the file that backup, restore and repair all work on.
        txtDatabase.Text = New OleDb.OleDbConnection(appServer).DataSource
    End Sub

    ''' <summary>
    ''' All three actions share this check. It resets locks and lock, runs GetUserPriv, then tests
    ''' f_gen_option, so a refusal shows the message and the caller exits.
    ''' </summary>
    Private Function Allowed() As Boolean
        locks = 0
        [lock] = False
        GetUserPriv()
        If f_gen_option <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Return False
        End If
        Return True
    End Function

    Private Sub cmdBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackup.Click
        If Allowed() = False Then Exit Sub
        ' The suggested name keeps the database file's name and extension and inserts the server
        ' date, as in name-yyyy-MM-dd.ext.
        SaveFileDialog1.FileName = IO.Path.GetFileNameWithoutExtension(txtDatabase.Text) & "-" & Format(GetCurrentServerDateTime().Value, "yyyy-MM-dd") & IO.Path.GetExtension(txtDatabase.Text)
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            ' The activity is logged before the copy, so it is recorded even when the copy then
            ' fails. The copy overwrites any existing file with the chosen name.
            LogUserActivityInMonitor("Backs up the database")
            IO.File.Copy(txtDatabase.Text, SaveFileDialog1.FileName, True)
            MsgBox("The data was backed up to " & SaveFileDialog1.FileName & ".", MsgBoxStyle.Information, "Backup Data")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Backup Data")
        End Try
    End Sub

    ''' <summary>Replaces the database file with the backup picked; every screen reads the restored data from then on.</summary>
    Private Sub cmdRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestore.Click
        If Allowed() = False Then Exit Sub
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            ' Unlike backup, the copy comes before the log entry, so only a restore that did not
            ' throw is logged. The database file is overwritten in place.
            IO.File.Copy(OpenFileDialog1.FileName, txtDatabase.Text, True)
            LogUserActivityInMonitor("Restores the database")
            MsgBox("The data was restored from " & OpenFileDialog1.FileName & ".", MsgBoxStyle.Information, "Restore Data")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Restore Data")
        End Try
    End Sub

    Private Sub cmdRepair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRepair.Click
        If Allowed() = False Then Exit Sub
        Try
            ' As in backup, the entry is logged before the command runs.
            LogUserActivityInMonitor("Repairs and compacts the database")
            Using conn As New OleDb.OleDbConnection(appServer)
                ' VACUUM is sent as plain SQL through the OleDb provider named in appServer.
                Dim command As New OleDb.OleDbCommand("VACUUM", conn)
                conn.Open()
                command.ExecuteNonQuery()
            End Using
            MsgBox("The database was repaired and compacted.", MsgBoxStyle.Information, "Repair and Compact")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Repair and Compact")
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
