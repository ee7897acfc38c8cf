' Marks and reloads a class's daily attendance register for one term code and one date, using
' parallel list boxes that hold each student's ID, name, gender, status and count at the same
' index. cmdFindCR_Click resets the form and loads any saved statuses through LookForClassRegister
' when isRegisterMarked reports a saved register. It then always runs GetStudentStatusCount, which
' reads the attendance settings and recomputes each student's present-day count.
' PutMarkedRegisterOnRecord checks the marks, writes one tbDailyRegister row per student and a
' tbDailyRegisterSummary row, and can add a tbLog entry. Each database step opens and closes the
' shared v11Connection around its own command.
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class frmAttendance
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmbSession As System.Windows.Forms.ComboBox
    Friend WithEvents lblCur As System.Windows.Forms.Label
    Friend WithEvents chkAuto As System.Windows.Forms.CheckBox

    ' variable declarations
    Dim _n_checker As Integer

    ''' <summary>
    ''' Status text that counts as present. It is loaded from tbStudentAttendanceSettings, or set to
    ''' "Present", only inside GetStudentStatusCount, so PutMarkedRegisterOnRecord can only
    ''' increment counts correctly after a find has run.
    ''' </summary>
    Dim forPresent As String
    ''' <summary>
    ''' Holds the settings value read in GetStudentStatusCount; chkAuto is ticked only when it
    ''' equals "Yes".
    ''' </summary>
    Dim autoAttendanceSystem As String


    ' method to put the marked register on record
    Private Sub PutMarkedRegisterOnRecord()
        ' update progress bar (with batch length - number of students, visible and pass number for iteration)
        Dim batchLength As Integer
        ' The bar is sized from the ID list box, while the insert loop below runs over es_No rows,
        ' so both must describe the same students for the bar to fill.
        batchLength = listboxES_ID.Items.Count
        myProgressBar.Value = 0
        myProgressBar.Visible = True
        myProgressBar.Maximum = batchLength
        myProgressBar.Minimum = 0
        myProgressBar.Step = 1

        ' check if date is valid given
        If cmbWeekNo.Text = "Invalid Date Given" Then
            ' Returns before any database work, so nothing is written for an out-of-term date.
            MsgBox("Please enter a valid date within the specified term to continue.", MsgBoxStyle.Exclamation, "Enter Valid Date")
            Exit Sub
        End If

        ' check for access privileges
        If f_manage_stud_info <> "Yes" Then
            MsgBox("You have no privilege (manage student) to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        Try

            ' ensure all students have a marked status
            Dim k As Integer
            ' All statuses are checked before the connection opens, so one unmarked student blocks
            ' the whole save and no rows are written.
            For k = 0 To es_No - 1
                ' The comparison ignores case, so "not checked" and "NOT CHECKED" also stop the
                ' save.
                If String.Compare(CStr(listboxStatus.Items(k)), "Not checked", True) = 0 Then
                    MsgBox("You have not marked all students. Verify those with status 'Not checked' to continue.", MsgBoxStyle.Exclamation, "Mark Class Register")
                    Exit Sub
                End If
            Next k

            ' open a connection
            v11Connection.Open()

            ' add record according to specifications
            Dim check As Integer
            ' Each student's row is executed on its own inside one open connection. An exception
            ' part-way leaves the rows already inserted in the table and jumps to the handler.
            For check = 0 To es_No - 1
                Dim insert_query As String

                ' OleDb binds parameters by position, not by name, so the AddWithValue calls below
                ' must keep the same order as the VALUES list. For example, @fStudentNo fills
                ' fStudentID only because it is added second.
                insert_query = "INSERT INTO  tbDailyRegister(fTermCode,fStudentID,fStudentName ,fGender , fStatus,fReason ,fDateReg ,fStatusCount , fDayName,fWeekNo ,fSession ,fMonth)  " & _
               "VALUES( @fTermCode, @fStudentNo, @fStudentName, @fGender , @fStatus, @fReason, @fDateReg, @fStatusCount,@fDayName ,@fWeekNo ,@fSession ,@fMonth)"
                v11Command = New OleDb.OleDbCommand(insert_query, v11Connection)

                v11Command.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
                v11Command.Parameters.AddWithValue("@fStudentNo", listboxES_ID.Items(check))
                v11Command.Parameters.AddWithValue("@fStudentName", listboxES_Name.Items(check))
                v11Command.Parameters.AddWithValue("@fGender", listboxGender.Items(check))
                v11Command.Parameters.AddWithValue("@fStatus", listboxStatus.Items(check))
                v11Command.Parameters.AddWithValue("@fReason", es_Reason(check))
                v11Command.Parameters.AddWithValue("@fDateReg", dateCR.Value.Date)
                ' The stored count includes the day being saved. If GetStudentStatusCount found 4
                ' present days and this student is marked with the forPresent text, 5 is written
                ' and the list box also shows 5.
                If listboxStatus.Items(check) = forPresent Then
                    listboxCount.Items(check) = listboxCount.Items(check) + 1
                End If
                v11Command.Parameters.AddWithValue("@fStatusCount", listboxCount.Items(check))
                v11Command.Parameters.AddWithValue("@fDayName", cmbDay.Text)
                v11Command.Parameters.AddWithValue("@fWeekNo", cmbWeekNo.Text)
                v11Command.Parameters.AddWithValue("@fSession", cmbSession.Text)
                v11Command.Parameters.AddWithValue("@fMonth", cmbMonth.Text)
                v11Command.ExecuteNonQuery()

                myProgressBar.PerformStep()
            Next check

            ' close connection
            v11Connection.Close()

            myProgressBar.Visible = False

            Dim insert_query1 As String

            ' insert into daily register summary
            insert_query1 = "INSERT INTO  tbDailyRegisterSummary(fID,fTermCode,fDateReg ,fUserID , fCreatedDate,fCreatedTime ,fSummary ,fNote,fMales ,fFemales ,fUnspecified)  " & _
           "VALUES(@fID, @fTermCode, @fDateReg, @fUserID, @fCreatedDate, @fCreatedTime , @fSummary, @fNote, @fMales, @fFemales,@fUnspecified )"
            v11Command = New OleDb.OleDbCommand(insert_query1, v11Connection)

            ' The summary ID is the term code followed by the current day, second, month and year
            ' with no separators. Term "T1" on day 5, second 7, month 3 gives "T1573" followed by
            ' the year.
            v11Command.Parameters.AddWithValue("@fID", cmbTermCode.Text & Now.Day & Now.Second & Now.Month & Now.Year)
            v11Command.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
            v11Command.Parameters.AddWithValue("@fDateReg", dateCR.Value.Date)
            v11Command.Parameters.AddWithValue("@fUserID", fappuserid)
            v11Command.Parameters.AddWithValue("@fCreatedDate", Now.Date)
            v11Command.Parameters.AddWithValue("@fCreatedTime", Now.TimeOfDay)
            v11Command.Parameters.AddWithValue("@fSummary", Trim(txtAttendanceSummary.Text))
            v11Command.Parameters.AddWithValue("@fNote", Trim(txtNote.Text))
            v11Command.Parameters.AddWithValue("@fMales", mGender)
            v11Command.Parameters.AddWithValue("@fFemales", fGender)
            v11Command.Parameters.AddWithValue("@fUnspecified", uGender)

            'execute add command
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()


            MsgBox("Class Register marked successfully.", MsgBoxStyle.Information, "Class Register")

            ' if log is on
            If floggingstatus = "Yes" Then
                Dim fname As String = "Class Register marked successfully"
                ' The log entry reuses the data adapter's InsertCommand. Its parameters are
                ' cleared before and after, so no stale values carry into this insert or into
                ' later uses of that command.
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)" & _
           "VALUES(@fuserid, @frecordid, @factivity, @ftime, @fdate)"
                v11DataAdapter.InsertCommand.Parameters.Clear()
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fuserid", fappuserid)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@frecordid", Trim(cmbTermCode.Text))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@factivity", fname)
                ' The time and date columns both receive the same server date-time converted to a
                ' string.
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@ftime", CStr(GetCurrentServerDateTime.Value))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fdate", CStr(GetCurrentServerDateTime.Value))

                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
                v11DataAdapter.InsertCommand.Parameters.Clear()
            End If


        Catch ex As Exception
            ' Closing an open connection here keeps the next Open elsewhere from failing because
            ' the connection is already open.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Class Register")
        End Try


    End Sub

    ' command to find class register
    Private Sub cmdFindCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFindCR.Click

        ' initialise class register
        txtAttendanceSummary.Text = "-- Attendance Summary --"
        txtNote.Text = "-- Note --"
        ' The lists are reset before the privilege check, so a user without view rights still sees
        ' the register cleared.
        InitialiseClassRegister()
        If f_view_enroll <> "Yes" Then Exit Sub


        ' Saved statuses, reasons and the summary text are loaded only when a register exists for
        ' this term and date; otherwise the lists keep their initialised state.
        If isRegisterMarked(cmbTermCode.Text, dateCR) = True Then
            LookForClassRegister()

        End If
        ' This always runs and overwrites each listboxCount entry with a fresh count of present
        ' rows for the term. That replaces the fStatusCount values LookForClassRegister just
        ' loaded.
        GetStudentStatusCount()
        ' Selects the first row in all five parallel lists, so the detail panes show the first
        ' student.
        If es_No > 0 Then
            listIndex = 0
            listboxES_ID.SelectedIndex = listIndex
            listboxES_Name.SelectedIndex = listIndex
            listboxStatus.SelectedIndex = listIndex
            listboxGender.SelectedIndex = listIndex
            listboxCount.SelectedIndex = listIndex


            DISPLAY_STUDENT_DETAILS(listboxES_ID.SelectedItem)
            DISPLAY_FATHER(paternal_ID)
            DISPLAY_GUARDIAN(guard_ID)
            DISPLAY_MOTHER(maternal_ID)
            FindStudentPicture(listboxES_ID.SelectedItem)

            myProgressBar.PerformStep()
        End If

        ' The bar is hidden whether or not any students were loaded.
        myProgressBar.Visible = False
    End Sub

    ' method to look for class register otherwise cause some initialisations
    Private Sub LookForClassRegister()
        ' update progress bar (with batch length - number of students, visible and pass number for iteration)
        Dim batchLength As Integer
        batchLength = listboxES_ID.Items.Count
        myProgressBar.Value = 0
        myProgressBar.Visible = True
        ' The maximum is three steps per student. The shown code steps once per student here, once
        ' per student in GetStudentStatusCount and once more in cmdFindCR_Click.
        myProgressBar.Maximum = 3 * batchLength
        myProgressBar.Minimum = 0
        myProgressBar.Step = 1
        ' set date time picker values
        dateFrom.Value = dateCR.Value.Day & "-" & GetMonth(dateCR.Value.Month) & "-" & dateCR.Value.Year & " 12:00 AM"
        dateTo.Value = dateCR.Value.Day & "-" & GetMonth(dateCR.Value.Month) & "-" & dateCR.Value.Year & " 11:59 PM"
        ' initialise
        Dim sorting_query As String
        Dim sortingreader As OleDb.OleDbDataReader
        Dim i As Integer
        Dim find_query As String
        Dim myreader As OleDb.OleDbDataReader
        Try

        ' Each student gets its own query, and the connection is opened and closed per iteration.
        For i = 0 To es_No - 1
            find_query = "SELECT fStatus,fReason, fStatusCount FROM tbDailyRegister WHERE fStudentID= @fStudentID and fTermCode = @fTermCode  " & _
            "and fDateReg >= @FromDate and fDateReg <= @ToDate "
            v11Command = New OleDb.OleDbCommand(find_query, v11Connection)

            v11Command.Parameters.AddWithValue("@fStudentID", listboxES_ID.Items(i))
            v11Command.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
            v11Command.Parameters.AddWithValue("@FromDate", dateFrom.Value)
            v11Command.Parameters.AddWithValue("@ToDate", dateTo.Value)

            v11Connection.Open()


            myreader = v11Command.ExecuteReader
            ' If several rows match the same student and day, each Read overwrites the previous
            ' one, so the last row returned wins.
            If myreader.HasRows Then
                While myreader.Read
                    listboxStatus.Items(i) = myreader.GetString(0)
                    es_Reason(i) = myreader.GetString(1)
                    ' A count above the Int16 range raises an overflow exception, which ends the
                    ' lookup through the handler below.
                    listboxCount.Items(i) = Convert.ToInt16(myreader.GetInt32(2))
                End While
            Else
                ' With no saved row, the student returns to "Not checked", which
                ' PutMarkedRegisterOnRecord refuses to save until it is marked.
                listboxStatus.Items(i) = "Not checked"
                es_Reason(i) = ""
                listboxCount.Items(i) = "0"
            End If
            myreader.Close()

            v11Connection.Close()


            myProgressBar.PerformStep()
        Next i

        ' Loads the day's summary and note. With several summary rows the last one read wins, and
        ' with none the boxes get "Summary" and "Note" rather than the placeholders set in
        ' cmdFindCR_Click.
        sorting_query = "SELECT fSummary,fNote FROM tbDailyRegisterSummary WHERE fTermCode = @fTermCode  " & _
            "and fDateReg >= @FromDate and fDateReg <= @ToDate "
        v11Command = New OleDb.OleDbCommand(sorting_query, v11Connection)

        v11Command.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
        v11Command.Parameters.AddWithValue("@FromDate", dateFrom.Value)
        v11Command.Parameters.AddWithValue("@ToDate", dateTo.Value)

        v11Connection.Open()


        sortingreader = v11Command.ExecuteReader
        If sortingreader.HasRows Then
            While sortingreader.Read
                txtAttendanceSummary.Text = sortingreader.GetString(0)
                txtNote.Text = sortingreader.GetString(1)
            End While
        Else
            txtAttendanceSummary.Text = "Summary"
            txtNote.Text = "Note"
        End If
        sortingreader.Close()

        v11Connection.Close()
        Catch ex As Exception
            ' Any reader left open is closed before the connection, so the connection can be
            ' closed and reopened later.
            If myreader IsNot Nothing AndAlso Not myreader.IsClosed Then myreader.Close()
            If sortingreader IsNot Nothing AndAlso Not sortingreader.IsClosed Then sortingreader.Close()
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Class Register")
        End Try
    End Sub

    ' command button to go back one day - date register
    Private Sub cmdBackDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBackDate.Click
        ' goto previous date
        dateCR.Value = dateCR.Value.Date.AddDays(-1)


        ' reuse code for finding the class register
        cmdFindCR_Click(sender, e)

    End Sub

    ' command button to go forward one day - date register
    Private Sub cmdForwardDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForwardDate.Click
        ' goto next date
        dateCR.Value = dateCR.Value.Date.AddDays(1)

        ' reuse code for finding the class register
        cmdFindCR_Click(sender, e)
    End Sub

    ' move to the next record

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        ' Steps forward through the cached search results, wrapping from the last record to the
        ' first.
        Try
            ' check for access rights
            If f_acct_manage <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If


            ' Wrap-around works as follows: with _recNo = 3 and _n_checker = 2, it becomes -1 and
            ' then 0 after the increment, showing "Record :: 1 of 3".
            If _n_checker = _recNo - 1 Then
                _n_checker = -1
            End If

            _n_checker = _n_checker + 1

            ' The label shows the zero-based index plus one.
            lblCur.Text = "Class [ Record :: " & _n_checker + 1 & " of " & _recNo & " ] - Searched for :: [" & _studTitle & "]"

            ' assign properties
            cmbTermCode.Text = _studCache(_n_checker)
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    ' move to the previous record
    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        Try
            ' check for access rights
            If f_acct_manage <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If

            ' Covers both the first record and the -1 start value. With _recNo = 3 and _n_checker
            ' = 0, it is set to 3 and then decremented to 2, the last index, showing "3 of 3".
            If _n_checker < 1 Then ' since -1 is a null case
                _n_checker = _recNo
            End If

            _n_checker = _n_checker - 1


            lblCur.Text = "Class [ Record :: " & _n_checker + 1 & " of " & _recNo & " ] - Searched for :: [" & _studTitle & "]"

            ' assign properties
            cmbTermCode.Text = _studCache(_n_checker)

        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub


    ''' <summary>
    ''' Loads the attendance settings, then counts for each student how many tbDailyRegister rows in
    ''' this term carry the present status.
    ''' </summary>
    Private Sub GetStudentStatusCount()
        ' reset dataset for another usage
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fEnableAutoAttendance, fAttendanceStatus FROM tbStudentAttendanceSettings"
        v11DataAdapter.Fill(v11DataSet)

        Dim v11DataTable As DataTable
        v11DataTable = v11DataSet.Tables(0)


        ' The settings apply only when exactly one row exists; zero or several rows fall back to
        ' "Present". chkAuto is only ever ticked here, never cleared.
        If v11DataTable.Rows.Count = 1 Then
            autoAttendanceSystem = Convert.ToString(v11DataTable.Rows(0).Item(0))
            forPresent = Convert.ToString(v11DataTable.Rows(0).Item(1))
            If autoAttendanceSystem = "Yes" Then chkAuto.Checked = True

        Else
            forPresent = "Present"
        End If


        Dim i As Integer
        ' This loop runs to noEStudents, while the other methods use es_No, and it writes into
        ' listboxCount by the same index.
        For i = 0 To noEStudents - 1
            ' A new DataSet is made for each student because Fill into an existing one would add
            ' rows to the same table and inflate the count.
            v11DataSet = New DataSet

            ' set number of present days
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbDailyRegister WHERE fStudentID= @fStudentID" & _
                        " and fTermCode = @fTermCode and fStatus = @fStatus"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fStudentID", listboxES_ID.Items(i))
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
            ' Rows are matched on the exact forPresent text, so a status stored under different
            ' wording is not counted.
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fStatus", forPresent)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()

            Dim v11DataTable2 As DataTable
            v11DataTable2 = v11DataSet.Tables(0)

            ' The count covers the whole term up to the present; for example, 4 matching rows
            ' display as 4.
            listboxCount.Items(i) = v11DataTable2.Rows.Count


            myProgressBar.PerformStep()
        Next
    End Sub

    Private Sub listboxGender_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxGender.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Clicking a count moves the other four lists to the same index and reloads that student's
    ''' details, parents and picture.
    ''' </summary>
    Private Sub listboxCount_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxCount.MouseClick
        listIndex = listboxCount.SelectedIndex
        listboxES_Name.SelectedIndex = listIndex
        listboxStatus.SelectedIndex = listIndex
        listboxGender.SelectedIndex = listIndex
        listboxES_ID.SelectedIndex = listIndex


        DISPLAY_STUDENT_DETAILS(listboxES_ID.SelectedItem)

        DISPLAY_FATHER(paternal_ID)
        DISPLAY_GUARDIAN(guard_ID)
        DISPLAY_MOTHER(maternal_ID)
        FindStudentPicture(listboxES_ID.SelectedItem)
    End Sub

    ''' <summary>
    ''' The flag is reset to 0 before the settings dialog opens, and ShowDialog blocks this form
    ''' until that dialog is closed.
    ''' </summary>
    Private Sub cmdSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSettings.Click

        isStudentEmployeeSBA = 0


        Dim objSettings As New frmTimeCheckIn
        objSettings.ShowDialog()
    End Sub
End Class
