' Fills the window with a dashboard whose picture and button clicks open the program's other
' forms, many of them after resetting the shared locks and [lock] values. On load it points both
' data connections at appServer, reads the client school number and shows that school's crest,
' which is stored as a byte array. A timer keeps moving four dashboard pictures to positions
' derived from the dashboard's current size. The tutorial button brings an already open PDF window
' to the front or asks the shell to open the file, and the exit button stamps a logout time in
' tbUserMonitor before ending the application.
Imports System.Security.Cryptography
Imports System.Drawing
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports Excel = Microsoft.Office.Interop.Excel

Public Class frmProfessionalLook
    ''' <summary>
    ''' Holds the school number found by LoadSchool; it is blank unless tbClientSchool returned
    ''' exactly one row.
    ''' </summary>
    Dim school_ID As String = ""

    ' Constants for the ShowWindow
    Const SW_NORMAL As Short = 1

    ' API functions to retrieve information on the window
    Private Declare Function ShellExecute Lib "shell32.dll" Alias _
    "ShellExecuteA" (ByVal hwnd As Int32, _
                     ByVal lpOperation As String, _
                     ByVal lpFile As String, _
                     ByVal lpParameters As String, _
                     ByVal lpDirectory As String, _
                     ByVal nShowCmd As Int32) As Int32

    Private Declare Function ShowWindow Lib "user32" ( _
ByVal hwnd As Integer, _
     ByVal nCmdShow As Integer) As Integer

    ''' <summary>
    ''' Returns 0 when no top-level window matches both the class name and the title, which
    ''' pic_tutor_Click uses to decide between reusing a window and launching the file.
    ''' </summary>
    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" ( _
        ByVal lpClassName As String, ByVal lpWindowName As String) As Integer

    Private Declare Function SetForegroundWindow Lib "user32" ( _
        ByVal hwnd As Integer) As Integer

    ''' <summary>
    ''' Runs on cmdOk clicks; sets displayProfView before closing so the value is already in place
    ''' when the close happens.
    ''' </summary>
    Private Sub cmdYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        displayProfView = True
        Me.Close()
    End Sub

    Private Sub frmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both connection strings are assigned before LoadSchool, because the adapters used later
        ' need a target before any query runs.
        LovConnection.ConnectionString = appServer
        v11Connection.ConnectionString = appServer

        Me.Dock = DockStyle.Fill
        LoadSchool()
    End Sub
    Private Sub LoadSchool()
        ' Reset drops tables left by earlier fills, so Tables(0) below is always this query's
        ' result.
        LovDataSet.Reset()
        LovDataAdapter.SelectCommand.CommandText = "SELECT fSchoolNumber FROM tbClientSchool"
        LovDataAdapter.Fill(LovDataSet)
        Dim r_val As DataTable = LovDataSet.Tables(0)
        ' With zero or several client school rows the ID is blanked instead of picking one, and
        ' the crest lookup then runs with that blank ID.
        If r_val.Rows.Count = 1 Then
            school_ID = Convert.ToString(r_val.Rows(0).Item(0))
        Else
            school_ID = ""
        End If
        FindSchoolCrest(school_ID)
    End Sub
    Private Sub FindSchoolCrest(ByVal school_ID As String)
        Dim con1 As OleDb.OleDbConnection
        con1 = New OleDb.OleDbConnection
        Try
            con1.ConnectionString = appServer
            con1.Open()

            Dim picbin(), Item As Byte

            Dim ms As New System.IO.MemoryStream
            ' The column is read as a byte array, not a path; OleDb binds the ? placeholder by
            ' position, so the one parameter added next fills it.
            Dim daActivityLogo As New OleDb.OleDbDataAdapter("SELECT fSchoolCrestImagePath FROM tbSchool  WHERE fSchoolNumber=?", con1)
            daActivityLogo.SelectCommand.Parameters.AddWithValue("?", school_ID)
            Dim dtActivityLogo As New DataTable

            daActivityLogo.Fill(dtActivityLogo)
            If dtActivityLogo.Rows.Count > 0 Then
                If Not IsDBNull(dtActivityLogo.Rows(0)("fSchoolCrestImagePath")) Then
                    picbin = CType(dtActivityLogo.Rows(0)("fSchoolCrestImagePath"), Byte())
                    ' Copies the stored bytes into the memory stream one at a time so
                    ' Image.FromStream can decode them into the crest picture.
                    For Each Item In picbin
                        ms.WriteByte(CType(Item, Byte))
                    Next
                    picLogoCrest.Image = System.Drawing.Image.FromStream(ms)
                End If
            Else
                ' Only a missing school row clears the picture; a row whose crest is null leaves
                ' any previous image in place.
                picLogoCrest.Image = Nothing
            End If
            con1.Close()
        Catch ex As Exception
            ' Any failure, such as a bad connection or undecodable image data, is shown to the
            ' user and the form keeps loading without a crest.
            MsgBox(ex.Message)
        Finally
            con1.Close()
        End Try

    End Sub

    Private Sub TimerDisplayClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerDisplayClose.Tick
        Dim xPos As Integer
        Dim yPos As Integer

        ' Example: on a 1280x1024 dashboard with a 200x150 picEnrol_, x = 50 and y = 512 - 75 =
        ' 437, centring it vertically in the left quarter.
        xPos = CInt((picEnrol_.Width / 4))
        yPos = CInt(((dashboard.Height / 2) - (picEnrol_.Height / 2)))
        picEnrol_.Location = New Point(xPos, yPos)

        ' Reuses the previous xPos as a margin: with the example above, picPerf_ (200 wide) goes
        ' to 1280 - 200 - 25 = 1055, so it sits half as far from the right edge as picEnrol_ sits
        ' from the left.
        xPos = CInt((dashboard.Width - picPerf_.Width - (xPos / 2)))
        yPos = CInt(((dashboard.Height / 2) - (picPerf_.Height / 2)))
        picPerf_.Location = New Point(xPos, yPos)

        xPos = CInt(((dashboard.Width / 2) - (picRecordTransactions.Width / 2)))
        ' The fixed 660 and 200 offsets scale with the dashboard height relative to 1024, e.g. a
        ' 768-high dashboard puts picRecordTransactions at y = 495 and picEmployees at y = 150.
        yPos = CInt(660 * ((dashboard.Height / 1024)))
        picRecordTransactions.Location = New Point(xPos, yPos)

        xPos = CInt(((dashboard.Width / 2) - (picEmployees.Width / 2)))
        yPos = CInt(200 * ((dashboard.Height / 1024)))
        picEmployees.Location = New Point(xPos, yPos)
        ' After the first tick the layout is recomputed every five seconds, so resizing the
        ' dashboard is picked up on the next tick.
        TimerDisplayClose.Interval = 5000
    End Sub

    Private Sub pic_tutor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_tutor.Click
        Try
            Dim q As Integer
            Dim hiwnd As Integer

            ' Find the Adobe Acrobat window
            q = FindWindow("Adobeacrobat", "Adobe Acrobat Professional - [AST_v1_Tutorial.pdf]")
            ' Restoring and focusing the existing window avoids opening a second copy of the
            ' tutorial.
            If q <> 0 Then
                ' Selects the window
                ShowWindow(q, SW_NORMAL)
                SetForegroundWindow(q)
            Else

                hiwnd = MyClass.Handle.ToInt32  'get the handle of this form
                ' ShellExecute returns a value of 32 or less on failure, such as when no program
                ' is associated with PDF files, which triggers the install message.
                q = ShellExecute(hiwnd, "Open", "C:\VallaFen\v1\__help\AST_v1_Tutorial.pdf", 0, 0, 1)
                If q <= 32 Then MsgBox("Please install the latest version of Acrobat Reader to view the pdf help system.", MsgBoxStyle.Exclamation, "No Acrobat Reader Installed")
            End If

        Catch ex As Exception
            MsgBox("Please install the latest version of Acrobat Reader to view the pdf help system.", MsgBoxStyle.Exclamation, "No Acrobat Reader Installed")
        End Try

    End Sub

    Private Sub picReg__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picReg_.Click
        locks = 0
        [lock] = False
        Dim frmStudents As New frmStudents
        frmStudents.Show()
    End Sub

    Private Sub picEnrol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEnrol_.Click
        locks = 0
        [lock] = False
        ' Any non-blank parent_No stops here with a message before the enrollment form is created.
        If parent_No <> "" Then
            MsgBox("You are not allowed to view students' enrollment and their sensitive information.", MsgBoxStyle.Information, "Enrollment")
            Exit Sub
        End If
        Dim q As New frmEnrollStudent
        q.Show()
    End Sub

    Private Sub picAssess__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picAssess_.Click
        locks = 0
        [lock] = False
        Dim q As New frmAssessment
        q.Show()
    End Sub

    Private Sub picRpt__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRpt_.Click
        locks = 0
        [lock] = False
        Dim q As New frmRptPara
        ' Opened modally, unlike most forms here, so the dashboard waits until the report
        ' parameters form closes.
        q.ShowDialog()
    End Sub

    Private Sub picPerf__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picPerf_.Click
        locks = 0
        [lock] = False
        Dim q As New frmStudentInfo
        q.Show()
    End Sub

    Private Sub picInf__Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picInf_.Click
        locks = 0
        [lock] = False
        Dim q As New me_Info
        q.Show()
    End Sub

    Private Sub picStudent__Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmdAdministration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdministration.Click
        locks = 0
        [lock] = False
        Dim q As New frmAdministration
        q.Show()
    End Sub

    Private Sub cmdOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOptions.Click
        locks = 0
        [lock] = False
        Dim q As New frmOptions
        q.Show()
    End Sub

    Private Sub cmdMemos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMemos.Click
        locks = 0
        [lock] = False
        Dim frmSendManuelSales As New frmSendManuelSales
        frmSendManuelSales.ShowDialog()
    End Sub
    Private Sub cmdUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUsers.Click
        locks = 0
        [lock] = False
        ' monitorUserID is cleared before the users dialog opens, so the dialog starts without a
        ' user selected from an earlier visit.
        monitorUserID = ""
        Dim q As New frmAppUsers
        q.ShowDialog()
    End Sub

    Private Sub cmdQuickSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuickSettings.Click
        locks = 0
        [lock] = False
        Dim q As New frmQuickSettings
        q.ShowDialog()
    End Sub

    Private Sub cmdDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDatabase.Click
        locks = 0
        [lock] = False
        Dim q As New frmDBA
        q.ShowDialog()
    End Sub

    Private Sub cmdServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdServer.Click
        locks = 0
        [lock] = False
        Dim q As New frmServerDetails
        q.ShowDialog()
    End Sub
    Private Sub LogUserLogoutInMonitor()
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fLastLogoutDateTime =?  WHERE fUserID = ?"
        ' Clearing first stops parameters piling up across calls; the two values must then be
        ' added in the same order as the ? placeholders, time first and user ID second.
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("?", CStr(GetCurrentServerDateTime()))
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("?", fappuserid)
        ' The connection is opened just for this command because ExecuteNonQuery needs an open
        ' connection, unlike the adapter Fill calls.
        v11Connection.Open()
        v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        v11Connection.Close()
    End Sub
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Dim q_exit As New frmExit
        q_exit.ShowDialog()

        ' The exit dialog is modal, so exit_rightnow is read only after it closes; when False, the
        ' dashboard stays open and no logout is recorded.
        If exit_rightnow = False Then
            Exit Sub
        End If
        ' The logout time is written before Application.Exit, while the connection and adapter are
        ' still usable.
        LogUserLogoutInMonitor()
        Application.Exit()
    End Sub

    Private Sub cmdAccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccounts.Click
        ' This handler and the three below open their forms without resetting locks or [lock].
        Dim q As New frmAccountManager
        q.ShowDialog()
    End Sub

    Private Sub picRecordTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picRecordTransactions.Click
        Dim q As New frmTransaction
        q.ShowDialog()
    End Sub

    Private Sub cmdFeesSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFeesSetup.Click
        Dim q As New frmTermFees
        q.ShowDialog()
    End Sub

    Private Sub pcEmployees_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEmployees.Click
        Dim q As New frmEmployee
        q.Show()
    End Sub
End Class
