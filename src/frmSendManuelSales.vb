''' <summary>
''' Send Memos: a memo (a subject and a message, picked from the e-mail subject and message options
''' or typed) e-mailed to each mother's, father's and guardian's address through the SMTP server
''' kept in the settings. Each message is kept in tbSavedEmails as "Sent" or "Failed".
''' </summary>
Public Class frmSendManuelSales

    ''' <summary>
    ''' Points the shared connection at appServer before either option list is filled, and shows the
    ''' saved SMTP values so they can be edited or used for one send.
    ''' </summary>
    Private Sub frmSendManuelSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        v11Connection.ConnectionString = appServer
        txtSmtpHost.Text = My.Settings._smtpHost
        txtSmtpPort.Text = CStr(My.Settings._smtpPort)
        txtSender.Text = My.Settings._smtpSender
        FillOptions(cmbSubject, "tbEmailSubject")
        FillOptions(cmbMessage, "tbEmailMessage")
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the fName values of the given table into the box, sorted. The box is cleared only
    ''' after Fill succeeds, so if the query fails the box keeps its old items and the error is
    ''' shown.
    ''' </summary>
    Private Sub FillOptions(ByVal box As ComboBox, ByVal table As String)
        Try
            Dim t As New DataTable
            ' The adapter's select command is shared with GetParentAddresses, so parameters left
            ' from another query are cleared first.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM " & table & " ORDER BY fName"
            v11DataAdapter.Fill(t)
            box.Items.Clear()
            For Each row As DataRow In t.Rows
                box.Items.Add(Convert.ToString(row.Item(0)))
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Send Memos")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the chosen message into the editable text box so it can be changed before sending.
    ''' The subject is used straight from the combo box text.
    ''' </summary>
    Private Sub cmbMessage_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMessage.SelectedIndexChanged
        txtMessage.Text = cmbMessage.Text
    End Sub

    Private Sub cmdSaveSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveSettings.Click
        GetUserPriv()
        If f_gen_option <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        ' The port only has to pass IsNumeric, and CInt then rounds it; for example "587.5" is
        ' saved as 588.
        If Trim(txtSmtpHost.Text) = "" OrElse IsNumeric(txtSmtpPort.Text) = False OrElse Trim(txtSender.Text) = "" Then
            MsgBox("Please provide all information to proceed.", MsgBoxStyle.Exclamation, "Smtp Settings")
            Exit Sub
        End If
        LogUserActivityInMonitor("Sets the Smtp Server")
        My.Settings._smtpHost = Trim(txtSmtpHost.Text)
        My.Settings._smtpPort = CInt(txtSmtpPort.Text)
        My.Settings._smtpSender = Trim(txtSender.Text)
        ' Saving persists the values, so the Load handler shows them the next time the form opens.
        My.Settings.Save()
        MsgBox("Smtp settings successfully updated.", MsgBoxStyle.Information, "Smtp Settings")
    End Sub

    ''' <summary>The valid e-mail addresses of the parents and guardians chosen, each once.</summary>
    Private Function GetParentAddresses() As List(Of String)
        ' Tables are read in the order mothers, fathers, guardians. With no box checked, the list
        ' stays empty.
        Dim tables As New List(Of String)
        If chkMothers.Checked Then tables.Add("tbMother")
        If chkFathers.Checked Then tables.Add("tbFather")
        If chkGuardians.Checked Then tables.Add("tbGuardian")
        Dim addresses As New List(Of String)
        For Each table As String In tables
            Dim t As New DataTable
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fEmail FROM " & table
            v11DataAdapter.Fill(t)
            For Each row As DataRow In t.Rows
                Dim address As String = Trim(Convert.ToString(row.Item(0)))
                If isEmailField(address) AndAlso addresses.Contains(address, StringComparer.OrdinalIgnoreCase) = False Then addresses.Add(address)
            Next
        Next
        Return addresses
    End Function

    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        ' The memo and server fields are checked before the privilege check and before any
        ' database read.
        If Trim(cmbSubject.Text) = "" OrElse Trim(txtMessage.Text) = "" Then
            MsgBox("Please enter the subject and the message of the memo.", MsgBoxStyle.Exclamation, "Send Memos")
            Exit Sub
        ElseIf Trim(txtSmtpHost.Text) = "" OrElse IsNumeric(txtSmtpPort.Text) = False Then
            MsgBox("Please enter the Smtp server and its port.", MsgBoxStyle.Exclamation, "Smtp Settings")
            Exit Sub
        End If
        GetUserPriv()
        If f_manage_stud_info <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try
            Dim addresses As List(Of String) = GetParentAddresses()
            If addresses.Count = 0 Then
                MsgBox("None of the parents or guardians chosen has an e-mail address.", MsgBoxStyle.Information, "Send Memos")
                Exit Sub
            End If
            LogUserActivityInMonitor("Sending memos to parents and guardians")
            Dim sent As Integer = 0
            ' One client sends every message, and Using disposes it once the loop ends.
            Using client As New System.Net.Mail.SmtpClient(Trim(txtSmtpHost.Text), CInt(txtSmtpPort.Text))
                For Each address As String In addresses
                    Dim status As String = "Sent"
                    Dim note As String = ""
                    ' Each send has its own Try, so one failed address does not stop the rest. The
                    ' failure text goes into the saved row's note.
                    Try
                        client.Send(New System.Net.Mail.MailMessage(Trim(txtSender.Text), address, Trim(cmbSubject.Text), txtMessage.Text))
                        ' Only successful sends are counted; with three addresses and one failure,
                        ' the summary reads "2 of 3".
                        sent += 1
                    Catch ex As Exception
                        status = "Failed"
                        note = ex.Message
                    End Try
                    ' A row is saved for every address, sent or failed. If saving throws, the
                    ' outer Catch ends the loop, and the remaining addresses are neither sent nor
                    ' saved.
                    SaveEmail(status, address, note)
                Next
            End Using
            MsgBox(sent & " of " & addresses.Count & " memos sent. Each is kept in the Saved Emails.", MsgBoxStyle.Information, "Send Memos")
        Catch ex As Exception
            ' The connection may still be open if SaveEmail failed between its Open and Close.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Send Memos")
        End Try
    End Sub

    ''' <summary>
    ''' Logs one message using the subject and message currently on the form. OleDb binds the ?
    ''' placeholders by position, so the parameters must stay in the same order as the column list;
    ''' their names are not used for matching.
    ''' </summary>
    Private Sub SaveEmail(ByVal status As String, ByVal address As String, ByVal note As String)
        v11Command = New OleDb.OleDbCommand("INSERT INTO tbSavedEmails (fStatus, fTo, fSubject, fMessage, fNote, fUserID, fCreatedDate, fCreatedTime) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", v11Connection)
        v11Command.Parameters.AddWithValue("@fStatus", status)
        v11Command.Parameters.AddWithValue("@fTo", address)
        v11Command.Parameters.AddWithValue("@fSubject", Trim(cmbSubject.Text))
        v11Command.Parameters.AddWithValue("@fMessage", txtMessage.Text)
        v11Command.Parameters.AddWithValue("@fNote", note)
        v11Command.Parameters.AddWithValue("@fUserID", fappuserid)
        v11Command.Parameters.AddWithValue("@fCreatedDate", GetCurrentServerDateTime().Value)
        v11Command.Parameters.AddWithValue("@fCreatedTime", GetCurrentServerDateTime().Value)
        ' The connection is opened and closed once per saved row.
        v11Connection.Open()
        v11Command.ExecuteNonQuery()
        v11Connection.Close()
    End Sub

End Class
