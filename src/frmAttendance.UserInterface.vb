' Drives the daily class register screen. Changing the term code resets the counters, calls
' FETCH_TERM_STUDENTS and the display routines, and selects the first row. Five list boxes (ID,
' name, status, gender, count) are parallel and share one row index, kept in listIndex; clicking a
' row in the status or gender list moves all the others to the same row. Status changes go through
' the frmAttendS dialog by way of shared variables, and each change rebuilds the text summary.
' UpdateMarkedRegister writes every row and the day's summary back for the whole day of the chosen
' date, and can log the action.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class frmAttendance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' cmbDay and cmbMonth only show names worked out from dateCR, both when the date changes and
    ''' when the summary is rebuilt.
    ''' </summary>
    Friend WithEvents cmbDay As System.Windows.Forms.ComboBox
    Friend WithEvents cmbMonth As System.Windows.Forms.ComboBox
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Row-aligned with the other list boxes; each item is saved as fStatusCount for the student on
    ''' the same row.
    ''' </summary>
    Friend WithEvents listboxCount As System.Windows.Forms.ListBox

#Region "Variables"

    ''' <summary>
    ''' Zeroed on every term change, printed as the gender totals in the summary, and saved as
    ''' fMales, fFemales and fUnspecified.
    ''' </summary>
    Dim mGender As Integer
    Dim fGender As Integer
    Dim uGender As Integer
    Dim noStatus As Integer
    ''' <summary>
    ''' aStatus holds the status names that listboxStatus items are compared against, and
    ''' aStatus_count is a scratch counter at the same index. Both are sized by noStatus, and the
    ''' counters are reused by each pass of the summary, so after a rebuild they hold the
    ''' unspecified-gender counts.
    ''' </summary>
    Dim aStatus() As String
    Dim aStatus_count() As Integer
    ''' <summary>
    ''' The one row index shared by all the parallel list boxes, es_Reason included.
    ''' </summary>
    Private listIndex As Integer
    Private noEStudents As Integer
    Public maternal_ID As String
    Public paternal_ID As String
    Public guard_ID As String
    ''' <summary>
    ''' es_No is the row count used by the bulk status fill, the save check and the save loop;
    ''' es_Reason holds one reason per row, at the same index.
    ''' </summary>
    Private es_No As Integer
    Private es_Reason() As String
#End Region

#Region ""
    '========================================================================================
    '   InitialiseClassRegister
    '========================================================================================
    Private Sub InitialiseClassRegister()
        locks = 0
        [lock] = False
        Me.mGender = 0
        Me.fGender = 0
        Me.uGender = 0
        'Initialise the array containing the statistics of the status of each student
        For stat As Integer = 0 To noStatus - 1
            Me.aStatus_count(stat) = 0
        Next
        sponsorStud_ID = ""
        ' The check comes after the counters are cleared, so a refused user still sees emptied
        ' totals.
        If f_view_enroll <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        ' Called outside the Try, so any exception it raises reaches the caller instead of the
        ' handler below.
        FETCH_TERM_STUDENTS()
        Try
            ' Empty IDs are passed here because no row has been chosen yet.
            DISPLAY_STUDENT_DETAILS("")
            DISPLAY_FATHER("")
            DISPLAY_GUARDIAN("")
            DISPLAY_MOTHER("")
            GetClassTermCordinator()
        Catch ex As Exception
            ' The connection is shared, and opening an OleDbConnection that is already open
            ' throws, so it is closed here to keep later Open calls working.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Term Code")
        End Try
        ' The week lookups still run when the display calls above failed; they are skipped only
        ' when the privilege check refuses.
        GetCurrentWeek()
        GetTotalWeeks()
    End Sub
#End Region

#Region "User Interface"
    '========================================================================================
    '   cmbTermCode_SelectedIndexChanged
    '========================================================================================
    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged
        ' Placeholder texts are restored before reloading, so stale text from the previous term
        ' does not stay on screen.
        Me.txtAttendanceSummary.Text = "-- Attendance Summary --"
        Me.txtNote.Text = "-- Note --"
        InitialiseClassRegister()
        ' Repeated here because Exit Sub inside InitialiseClassRegister only leaves that method,
        ' not this handler.
        If f_view_enroll <> "Yes" Then Exit Sub

        ' A saved register is looked up only when isRegisterMarked reports one for this term and
        ' date.
        If isRegisterMarked(Me.cmbTermCode.Text, Me.dateCR) = True Then
            LookForClassRegister()
        End If
        GetStudentStatusCount()
        ' With at least one student, row 0 is selected in every list and that student's details,
        ' parents, guardian and picture are shown.
        If es_No > 0 Then
            Me.listIndex = 0
            Me.listboxES_ID.SelectedIndex = Me.listIndex
            Me.listboxES_Name.SelectedIndex = Me.listIndex
            Me.listboxStatus.SelectedIndex = Me.listIndex
            Me.listboxGender.SelectedIndex = Me.listIndex
            Me.listboxCount.SelectedIndex = Me.listIndex

            DISPLAY_STUDENT_DETAILS(Me.listboxES_ID.SelectedItem)
            DISPLAY_FATHER(Me.paternal_ID)
            DISPLAY_GUARDIAN(Me.guard_ID)
            DISPLAY_MOTHER(Me.maternal_ID)
            FindStudentPicture(Me.listboxES_ID.SelectedItem)
            myProgressBar.PerformStep()
        End If
        Me.myProgressBar.Visible = False
    End Sub

    Private Sub cmdLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookup.Click
        Try
            lov_type = "Student"
            lov_Table = "tbStudent"
            lov_add = False

            Dim lov_Look As New me_LOV
            If lov_Look.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' A cancelled lookup returns at once; a name that is not in the register leaves the
            ' selection as it was.
            Me.listboxES_Name.SelectedItem = lov_Name
        Catch ex As Exception
            MsgBox("Student not found or request has been cancelled", MsgBoxStyle.Exclamation, "Not found")
        End Try
    End Sub

    Private Sub lblTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTerm.Click
        MsgBox(cmbTerm.Text, MsgBoxStyle.Information, "Term")
    End Sub

    Private Sub listboxStatus_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxStatus.MouseClick
        ' The clicked row becomes the shared index, and the other lists follow it so all five show
        ' the same student.
        Me.listIndex = Me.listboxStatus.SelectedIndex

        Me.listboxES_ID.SelectedIndex = Me.listIndex
        Me.listboxES_Name.SelectedIndex = Me.listIndex
        Me.listboxGender.SelectedIndex = Me.listIndex
        Me.listboxCount.SelectedIndex = Me.listIndex

        DISPLAY_STUDENT_DETAILS(Me.listboxES_ID.SelectedItem)
        DISPLAY_FATHER(Me.paternal_ID)
        DISPLAY_GUARDIAN(Me.guard_ID)
        DISPLAY_MOTHER(Me.maternal_ID)
        FindStudentPicture(Me.listboxES_ID.SelectedItem)

        Try
            If Me.listboxStatus.Items.Count > 0 Then
                ' att_status and att_status_reason are shared with frmAttendS: they are set before
                ' the modal dialog opens and read back once it closes.
                att_status = Me.listboxStatus.Items(Me.listIndex)
                att_status_reason = Me.es_Reason(Me.listIndex)
                Dim frm_Attend As New frmAttendS
                frm_Attend.ShowDialog()
                ' An empty result becomes "Not Checked", which the save check matches without
                ' regard to case, so that row then blocks saving.
                If att_status = "" Then
                    att_status = "Not Checked"
                End If
                Me.es_Reason(Me.listIndex) = att_status_reason
                Me.listboxStatus.Items(Me.listIndex) = att_status
                ' The summary is rebuilt so the totals match the edited row.
                cmdSummary_Click(sender, e)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Attendance Status")
        End Try
    End Sub

    Private Sub cmbAll_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAll.SelectedIndexChanged
        ' "Attendance Status" is the placeholder entry; any other choice replaces every row's
        ' status with it, and the summary is rebuilt either way.
        If cmbAll.Text <> "Attendance Status" Then
            Me.listboxStatus.Items.Clear()
            For i As Integer = 0 To Me.es_No - 1
                Me.listboxStatus.Items.Add(cmbAll.Text)
            Next
        End If
        cmdSummary_Click(sender, e)
    End Sub

    Private Sub listboxGender_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxGender.MouseClick
        Me.listIndex = Me.listboxGender.SelectedIndex

        Me.listboxES_ID.SelectedIndex = Me.listIndex
        Me.listboxES_Name.SelectedIndex = Me.listIndex
        Me.listboxStatus.SelectedIndex = Me.listIndex
        Me.listboxCount.SelectedIndex = Me.listIndex

        DISPLAY_STUDENT_DETAILS(Me.listboxES_ID.SelectedItem)
        DISPLAY_FATHER(Me.paternal_ID)
        DISPLAY_GUARDIAN(Me.guard_ID)
        DISPLAY_MOTHER(Me.maternal_ID)
        FindStudentPicture(Me.listboxES_ID.SelectedItem)
    End Sub

    ''' <summary>
    ''' Follows the DayOfWeek numbering, where Sunday is 0 and Saturday is 6; a Wednesday gives 3,
    ''' which returns "Wednesday", and any value outside 0 to 6 returns "Holiday".
    ''' </summary>
    Public Function GetDayOfWeek(ByVal no As Integer) As String
        If no = 1 Then
            Return "Monday"
        ElseIf no = 2 Then
            Return "Tuesday"
        ElseIf no = 3 Then
            Return "Wednesday"
        ElseIf no = 4 Then
            Return "Thursday"
        ElseIf no = 5 Then
            Return "Friday"
        ElseIf no = 6 Then
            Return "Saturday"
        ElseIf no = 0 Then
            Return "Sunday"
        Else
            Return "Holiday"
        End If
    End Function

    ''' <summary>
    ''' Months 1 to 12 map to English names, for example 3 gives "March"; any other number gives an
    ''' empty string.
    ''' </summary>
    Public Function GetMonthOfYear(ByVal no As Integer) As String
        If no = 1 Then
            Return "January"
        ElseIf no = 2 Then
            Return "February"
        ElseIf no = 3 Then
            Return "March"
        ElseIf no = 4 Then
            Return "April"
        ElseIf no = 5 Then
            Return "May"
        ElseIf no = 6 Then
            Return "June"
        ElseIf no = 7 Then
            Return "July"
        ElseIf no = 8 Then
            Return "August"
        ElseIf no = 9 Then
            Return "September"
        ElseIf no = 10 Then
            Return "October"
        ElseIf no = 11 Then
            Return "November"
        ElseIf no = 12 Then
            Return "December"
        Else
            Return ""
        End If
    End Function

    Private Sub cmdSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSummary.Click
        cmbDay.Text = GetDayOfWeek(CInt((Me.dateCR.Value.DayOfWeek)))
        cmbMonth.Text = GetMonthOfYear(CInt((Me.dateCR.Value.Month)))

        'Initialise counters
        For count As Integer = 0 To noStatus - 1
            Me.aStatus_count(count) = 0
        Next

        Dim strSummary As String = ""
        For status As Integer = 0 To noStatus - 1
            For es As Integer = 0 To noEStudents - 1
                If Me.listboxStatus.Items(es) = Me.aStatus(status) Then
                    Me.aStatus_count(status) += 1
                End If
            Next
            ' Every status gets a line in the overall section, even with a count of 0. The gender
            ' sections below skip zero counts: with Present and Absent, and three males all
            ' Present, only "Males Present: 3" is listed.
            strSummary = strSummary & "Number of " & Me.aStatus(status) & ": " & Me.aStatus_count(status) & vbNewLine
        Next

        Me.txtAttendanceSummary.Text = "ATTENDANCE SUMMARY" & vbNewLine & vbNewLine & _
                                        "Males : " & mGender & vbNewLine & _
                                        "Females: " & fGender & vbNewLine & _
                                        "Unspecified Gender : " & uGender & vbNewLine & vbNewLine & _
                                        strSummary


        'Initialise counters
        For count As Integer = 0 To noStatus - 1
            Me.aStatus_count(count) = 0
        Next

        ' Rows are matched on the exact gender texts "Male", "Female" and "Unspecified"; a row
        ' with any other text is counted only in the overall section.
        Dim mStrSummary As String = vbNewLine & "Male Gender Summary" & vbNewLine
        For status As Integer = 0 To noStatus - 1
            For es As Integer = 0 To noEStudents - 1
                If Me.listboxGender.Items(es) = "Male" Then
                    If Me.listboxStatus.Items(es) = Me.aStatus(status) Then
                        Me.aStatus_count(status) += 1
                    End If
                End If
            Next
            If Me.aStatus_count(status) > 0 Then
                mStrSummary = mStrSummary & vbNewLine & "Males " & Me.aStatus(status) & ": " & Me.aStatus_count(status)
            End If
        Next
        Me.txtAttendanceSummary.Text &= mStrSummary & vbNewLine

        'Initialise counters
        For count As Integer = 0 To noStatus - 1
            Me.aStatus_count(count) = 0
        Next

        Dim fStrSummary As String = vbNewLine & "Female Gender Summary" & vbNewLine
        For status As Integer = 0 To noStatus - 1
            For es As Integer = 0 To noEStudents - 1
                If Me.listboxGender.Items(es) = "Female" Then
                    If Me.listboxStatus.Items(es) = Me.aStatus(status) Then
                        Me.aStatus_count(status) += 1
                    End If
                End If
            Next
            If Me.aStatus_count(status) > 0 Then
                fStrSummary = fStrSummary & vbNewLine & "Females " & Me.aStatus(status) & ": " & Me.aStatus_count(status)
            End If
        Next
        Me.txtAttendanceSummary.Text &= fStrSummary & vbNewLine


        'Initialise counters
        For count As Integer = 0 To noStatus - 1
            Me.aStatus_count(count) = 0
        Next

        Dim uStrSummary As String = vbNewLine & "Unspecified Gender Summary" & vbNewLine
        For status As Integer = 0 To noStatus - 1
            For es As Integer = 0 To noEStudents - 1
                If Me.listboxGender.Items(es) = "Unspecified" Then
                    If Me.listboxStatus.Items(es) = Me.aStatus(status) Then
                        Me.aStatus_count(status) += 1
                    End If
                End If
            Next
            If Me.aStatus_count(status) > 0 Then
                uStrSummary = uStrSummary & vbNewLine & "Unspecified Genders " & Me.aStatus(status) & ": " & Me.aStatus_count(status)
            End If
        Next
        Me.txtAttendanceSummary.Text &= uStrSummary & vbNewLine
    End Sub


    Private Sub picMinimizeForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMinimizeForm.Click
        ' Shell.ToggleDesktop shows or hides the desktop for all windows, not just this form.
        Dim objShell As Shell32.Shell = New Shell32.Shell
        objShell.ToggleDesktop()
        objShell = Nothing
    End Sub

    Private Sub cmdMoreDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoreDetails.Click
        ' The button caption itself holds the toggle state, so changing either caption text
        ' anywhere else breaks the switch. The width changes to fit the longer caption.
        If Me.cmdMoreDetails.Text = "&More Information" Then
            Me.panel_more_info.Visible = True
            Me.cmdMoreDetails.Text = "&Hide More Information"
            Me.cmdMoreDetails.Width = 147
        Else
            panel_more_info.Visible = False
            cmdMoreDetails.Text = "&More Information"
            cmdMoreDetails.Width = 123
        End If
    End Sub

    Private Sub listboxStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxStatus.SelectedIndexChanged

    End Sub

    Private Sub dateCR_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateCR.ValueChanged
        ' The week is looked up again and the day and month names updated whenever the register
        ' date changes.
        GetCurrentWeek()
        cmbDay.Text = GetDayOfWeek(CInt((Me.dateCR.Value.DayOfWeek)))
        cmbMonth.Text = GetMonthOfYear(dateCR.Value.Month)
    End Sub

    Private Sub UpdateMarkedRegister()
        ' The progress bar range comes from the ID list count, while the save loop below steps
        ' es_No times.
        Dim nStudents As Integer = Me.listboxES_ID.Items.Count
        Me.myProgressBar.Value = 0
        Me.myProgressBar.Visible = True
        Me.myProgressBar.Maximum = nStudents
        Me.myProgressBar.Minimum = 0
        Me.myProgressBar.Step = 1


        Dim i, j As Integer
        Dim SQL, SQL_command As String

        '------- Validate the details in the register ------------------------------------
        If Me.cmbWeekNo.Text = "Invalid Date Given" Then
            MsgBox("Please enter a valid date within the specified term to continue.", MsgBoxStyle.Exclamation, "Enter Valid Date")
            Exit Sub
        End If

        ' Saving needs f_manage_stud_info, a separate privilege from f_view_enroll, which only
        ' governs loading.
        If f_manage_stud_info <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        Try
            ' The connection is opened before the check loop, so the loop must close it before it
            ' exits early.
            v11Connection.Open()
            For i = 0 To Me.es_No - 1
                ' The match ignores case, so both "Not Checked" and "Not checked" stop the save.
                If String.Compare(CStr(listboxStatus.Items(i)), "Not checked", True) = 0 Then
                    MsgBox("You have not marked all students. Verify those with status 'Not checked' to continue.", MsgBoxStyle.Exclamation, "Mark Class Register")
                    v11Connection.Close()
                    Exit Sub
                End If
            Next

            ' The window covers the whole day of dateCR: day 5 of month 3 gives the day,
            ' GetMonth's text for 3 and the year, from 12:00 AM to 11:59 PM. Both register updates
            ' below filter fDateReg by this window.
            dateFrom.Value = dateCR.Value.Day & "-" & GetMonth(dateCR.Value.Month) & "-" & dateCR.Value.Year & " 12:00 AM"
            dateTo.Value = dateCR.Value.Day & "-" & GetMonth(dateCR.Value.Month) & "-" & dateCR.Value.Year & " 11:59 PM"

            For j = 0 To Me.es_No - 1
                'Update each student register
                SQL = "update  tbDailyRegister set  fStatus = @fStatus ,fReason = @fReason, fStatusCount = @fStatusCount   " & _
                "  where fStudentID= @fStudentNo and fTermCode= @TermCode and fDateReg >= @FromDate and fDateReg <= @ToDate "
                ' OleDb binds parameters by position, not by name, so the AddWithValue calls must
                ' stay in the same order as the placeholders in SQL.
                v11Command = New OleDbCommand(SQL, Me.v11Connection)
                v11Command.Parameters.AddWithValue("@fStatus", Me.listboxStatus.Items(j))
                v11Command.Parameters.AddWithValue("@fReason", Me.es_Reason(j))
                v11Command.Parameters.AddWithValue("@fStatusCount", Me.listboxCount.Items(j))
                v11Command.Parameters.AddWithValue("@fStudentNo", Me.listboxES_ID.Items(j))
                v11Command.Parameters.AddWithValue("@fTermCode", Trim(cmbTermCode.Text))
                v11Command.Parameters.AddWithValue("@FromDate", dateFrom.Value)
                v11Command.Parameters.AddWithValue("@ToDate", dateTo.Value)
                v11Command.ExecuteNonQuery()
                Me.myProgressBar.PerformStep()
            Next
            ' The connection is closed after the rows are written and reopened just before the
            ' summary update, because each stage opens and closes it separately.
            v11Connection.Close()
            Me.myProgressBar.Visible = False

            'Register
            SQL_command = "update  tbDailyRegisterSummary set fUserID= @fUserID , fCreatedDate= @fCreatedDate ,fCreatedTime= @fCreatedTime " & _
                " ,fSummary= @fSummary ,fNote = @fNote ,fMales = @fMales ,fFemales= @fFemales ,fUnspecified = @fUnspecified " & _
                " where  fTermCode= @TermCode and fDateReg >= @FromDate and fDateReg <= @ToDate "
            ' The summary row for this term and day is updated with the current summary text, note
            ' and gender totals; its parameters also bind by position.
            v11Command = New OleDbCommand(SQL_command, Me.v11Connection)
            v11Command.Parameters.AddWithValue("@fUserID", fappuserid)
            ' The created date and time come from the local clock, while the log entry below uses
            ' GetCurrentServerDateTime.
            v11Command.Parameters.AddWithValue("@fCreatedDate", Now.Date)
            v11Command.Parameters.AddWithValue("@fCreatedTime", Now.TimeOfDay)
            v11Command.Parameters.AddWithValue("@fSummary", Trim(Me.txtAttendanceSummary.Text))
            v11Command.Parameters.AddWithValue("@fNote", Trim(Me.txtNote.Text))
            v11Command.Parameters.AddWithValue("@fMales", Me.mGender)
            v11Command.Parameters.AddWithValue("@fFemales", Me.fGender)
            v11Command.Parameters.AddWithValue("@fUnspecified", Me.uGender)
            v11Command.Parameters.AddWithValue("@fTermCode", Me.cmbTermCode.Text)
            v11Command.Parameters.AddWithValue("@FromDate", dateFrom.Value)
            v11Command.Parameters.AddWithValue("@ToDate", dateTo.Value)

            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()

            MsgBox("Class Register updated successfully.", MsgBoxStyle.Information, "Class Register Update")

            ' An entry is added to tbLog only when logging is switched on.
            If floggingstatus = "Yes" Then
                Dim activitylog As String = "Class Register updated successfully"

                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime," & _
                    "  fdate)VALUES(@fuserid, @frecordid, @factivity, @ftime, @fdate)"
                ' The shared InsertCommand is cleared before and after use, so stale parameters
                ' cannot shift the positional binding.
                v11DataAdapter.InsertCommand.Parameters.Clear()
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fuserid", If(fappuserid, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@frecordid", Trim(Me.cmbTermCode.Text))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@factivity", activitylog)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@ftime", CStr(GetCurrentServerDateTime().Value))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fdate", CStr(GetCurrentServerDateTime().Value))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
                v11DataAdapter.InsertCommand.Parameters.Clear()
            End If
        Catch ex As Exception
            ' On any failure the shared connection is closed if it is still open, and the full
            ' exception text is shown.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Class Register Update")
        End Try
    End Sub
#End Region
End Class
