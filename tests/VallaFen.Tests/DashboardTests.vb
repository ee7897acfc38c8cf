Imports System.Net
Imports System.Net.Sockets
Imports System.Windows.Forms

Public Class DashboardTests

    ''' <summary>Answers a file dialog as a user would: types the file's name and presses Save or Open.</summary>
    Private Shared Function PickFile(ByVal file As String) As Action(Of Form)
        Return Sub(dialog)
                   ' This skips the file-type combo, whose text carries a pattern with "(*.", and
                   ' types the path into the other combo.
                   dialog.Controls.OfType(Of ComboBox)().First(Function(c) Not c.Text.Contains("(*.")).Text = file
                   ' Matching either caption lets the same answer serve the backup's Save dialog
                   ' and the restore's Open dialog.
                   dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub ABackupAndARestoreBringBackADeletedRow()
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        ' A GUID in the name keeps repeated runs from clashing over one backup file.
        Dim backup As String = IO.Path.Combine(IO.Path.GetTempPath(), "vallafen-backup-" & Guid.NewGuid().ToString("N") & ".accdb")
        Dim form As New frmDBA
        ' Mono's file dialog would otherwise reopen the folder it showed last, and hangs when that folder is gone.
        Field(Of SaveFileDialog)(form, "SaveFileDialog1").InitialDirectory = IO.Path.GetTempPath()
        Field(Of OpenFileDialog)(form, "OpenFileDialog1").InitialDirectory = IO.Path.GetTempPath()
        Raise(form, "frmDBA_Load")
        Raise(form, "cmdBackup_Click", PickFile(backup))
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("backed up"))
        ' The new database already holds client school SC1, named "My School" per the last assert.
        ' Deleting it after the backup leaves only the restore to bring it back.
        Execute("DELETE FROM tbClientSchool WHERE fSchoolNumber = ?", "SC1")
        Assert.Equal(0L, Execute("SELECT COUNT(*) FROM tbClientSchool"))
        Raise(form, "cmdRestore_Click", PickFile(backup))
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("restored"))
        Assert.Equal("My School", Execute("SELECT fSchoolName FROM tbClientSchool WHERE fSchoolNumber = ?", "SC1"))
        IO.File.Delete(backup)
    End Sub

    ''' <summary>A tiny SMTP server on this machine: answers one client and keeps what it was sent.</summary>
    Private Shared Sub Serve(ByVal listener As TcpListener, ByVal received As Text.StringBuilder)
        ' The server speaks just enough SMTP: it greets with 220 and answers most commands with
        ' 250. After DATA it sends 354, keeps lines until a lone "." and then answers 250. QUIT
        ' gets 221. It ends on QUIT or when the client closes, which makes ReadLine return
        ' Nothing.
        Using client As TcpClient = listener.AcceptTcpClient(), reader As New IO.StreamReader(client.GetStream()), writer As New IO.StreamWriter(client.GetStream())
            ' AutoFlush sends each reply at once; without it the client would wait on a buffered
            ' reply. SMTP lines end in CR LF, hence NewLine.
            writer.AutoFlush = True
            writer.NewLine = vbCrLf
            writer.WriteLine("220 localhost")
            Dim inData As Boolean = False
            Do
                Dim line As String = reader.ReadLine()
                If line Is Nothing Then Exit Do
                ' The inData branches come first, so message lines that begin with "DATA" or
                ' "QUIT" are kept as text and not taken as commands.
                If inData AndAlso line = "." Then
                    inData = False
                    writer.WriteLine("250 OK")
                ElseIf inData Then
                    received.AppendLine(line)
                ElseIf line.StartsWith("DATA") Then
                    inData = True
                    writer.WriteLine("354 Go ahead")
                ElseIf line.StartsWith("QUIT") Then
                    writer.WriteLine("221 Bye")
                    Exit Do
                Else
                    writer.WriteLine("250 OK")
                End If
            Loop
        End Using
    End Sub

    <Fact>
    Public Sub AMemoReachesTheLocalSmtpServerAndIsSavedAsSent()
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        Execute("INSERT INTO tbMother (fNo, fName, fEmail) VALUES (?, ?, ?)", "M1", "Ama Mensah", "ama.mensah@example.org")
        Execute("INSERT INTO tbEmailMessage (fNo, fName) VALUES (?, ?)", "1", "The PTA meets on Friday.")
        ' Port 0 lets the system pick a free port, which is read back from LocalEndpoint for the
        ' form.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim received As New Text.StringBuilder
        ' AcceptTcpClient blocks, so the server runs on a task while the form sends from the test
        ' thread.
        Dim server As Threading.Tasks.Task = Threading.Tasks.Task.Run(Sub() Serve(listener, received))
        Dim form As New frmSendManuelSales
        Raise(form, "frmSendManuelSales_Load")
        Field(Of TextBox)(form, "txtSmtpHost").Text = "127.0.0.1"
        Field(Of TextBox)(form, "txtSmtpPort").Text = CStr(CType(listener.LocalEndpoint, IPEndPoint).Port)
        Field(Of ComboBox)(form, "cmbSubject").Text = "PTA Meeting"
        ' Index 0 picks the only saved message, whose text the server must receive.
        Field(Of ComboBox)(form, "cmbMessage").SelectedIndex = 0
        Raise(form, "cmdSend_Click")
        ' This waits up to five seconds for the session to end, then Stop frees the port. Wait's
        ' result is not checked; the assert on received covers it.
        server.Wait(5000)
        listener.Stop()
        Assert.Contains("The PTA meets on Friday.", received.ToString())
        ' The send is also logged in tbSavedEmails as "Sent", under the mother's address and the
        ' subject.
        Assert.Equal("Sent", Execute("SELECT fStatus FROM tbSavedEmails WHERE fTo = ? AND fSubject = ?", "ama.mensah@example.org", "PTA Meeting"))
    End Sub

    <Fact>
    Public Sub AnAccountCreatedHereIsTheOneTheReportsAccountLookupReturns()
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        Dim form As New frmAccountManager
        Raise(form, "frmAccountManager_Load")
        Field(Of TextBox)(form, "txtBaseAccountName").Text = "Asset"
        ' The base account is created before the account that goes under it.
        Raise(form, "cmdCreateBase_Click")
        Field(Of TextBox)(form, "txtAccountName").Text = "School Fees"
        Raise(form, "cmdCreate_Click")

        Dim report As New frmRptPara
        Raise(report, "cmdSelectAccount_Click", Sub(dialog)
                                                    Field(Of TextBox)(dialog, "txtSearch").Text = "School Fees"
                                                    Field(Of Button)(dialog, "cmdOk").PerformClick()
                                                End Sub)
        ' The report's lookup must return the same id the manager showed for the new account.
        Assert.Equal(Field(Of TextBox)(form, "txtAccountID").Text, Field(Of TextBox)(report, "txtAccountID").Text)
        Assert.Equal("School Fees", Field(Of TextBox)(report, "txtAccountName").Text)

        ' The base still has School Fees under it, so deleting it must be refused with that
        ' message.
        Raise(form, "cmdDeleteBase_Click")
        Assert.Contains(TestDatabase.Messages, Function(m) m.Contains("delete the accounts under this base account first"))
    End Sub

    <Fact>
    Public Sub TheMainWindowOpensTheDashboardInsideItWithTheSchoolsCrest()
        TestDatabase.UseNewDatabase()
        FenririoSchooTime.fappuserid = "Admin"
        ' A 12 by 10 crest makes width 12 tell the stored image apart from a square default.
        Using crest As New Drawing.Bitmap(12, 10), stream As New IO.MemoryStream
            crest.Save(stream, Drawing.Imaging.ImageFormat.Png)
            Execute("INSERT INTO tbSchool (fSchoolNumber, fSchoolName, fSchoolCrestImagePath) VALUES (?, ?, ?)", "SC1", "My School", stream.ToArray())
        End Using
        Dim main As New frmMain
        main.Show()
        ' Single() fails unless exactly one dashboard is open as an MDI child of the main window.
        Dim dashboard As frmProfessionalLook = main.MdiChildren.OfType(Of frmProfessionalLook)().Single()
        Assert.Equal(12, Field(Of PictureBox)(dashboard, "picLogoCrest").Image.Width)
        Assert.Equal("My School", Field(Of Label)(main, "lblSchoolName").Text)
        main.Close()
    End Sub

End Class
