''' <summary>
''' Edits a weekly duty roster: picking a term loads its dates, choosing a week computes that week's
''' start and end, and teachers are gathered in a list box whose entries are joined into one text
''' and stored in tbDutyRoster. A row is keyed by term ID, week text, level and session. Save,
''' Delete and Search all match on that same four-part key, and Save updates an existing row or
''' inserts a new one. A roster lookup fills the key fields and can step through cached record IDs
''' with Next and Back, reloading each by its fID. Load must run first, because it sets the
''' connection strings every query uses.
''' </summary>
Public Class frmDutyRoster
    Public LoadOption_Table As String = "", LoadOption_Field As ComboBox

    ''' <summary>
    ''' _n_checker is the zero-based position in _studCache of the record shown by Next and Back. It
    ''' stays -1 until a roster lookup sets it to 0, and it wraps within 0 to _recNo - 1.
    ''' </summary>
    Private _n_checker As Integer = -1, listIndex As Integer = 0
#Region "------------------------------------ Form Controls"
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Clears the shared locks counter and lock flag before the form closes.
        locks = 0
        [lock] = False
        Me.Close()
    End Sub
   
    ''' <summary>
    ''' Centres sPanel inside the form. For example, a form 1000 wide and a panel 600 wide give a
    ''' left of 200. An odd gap such as (1001 - 600) / 2 = 200.5 is a Double, and its implicit
    ''' conversion to Integer rounds half to even, giving 200.
    ''' </summary>
    Private Sub ResizeForm()
        Dim t_width As Integer = Me.Width
        Dim sp_Width As Integer = sPanel.Width

        Dim t_height As Integer = Me.Height
        Dim sp_height As Integer = sPanel.Height
        Dim mLeft As Integer = (t_width - sp_Width) / 2
        Dim mTop As Integer = (t_height - sp_height) / 2

        sPanel.Location = New Point(mLeft, mTop)

    End Sub
    ''' <summary>
    ''' curAY and curTerm hold the first tbOFFICE row's current academic year and term, as filled by
    ''' GetCurrentAYnTerm.
    ''' </summary>
    Dim curAY As String
    Dim curTerm As String

    Private Sub frmEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Both connection strings are set from appServer before any of the queries below run.
        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer
        GET_EMPLOYEES()
        GetCurrentAYnTerm()
        ' Defaults two of the four roster key fields, so that only the term and the week still
        ' have to be chosen before saving.
        cmbSession.Text = "Morning Session"
        cmbLevel.Text = "School"
        ResizeForm()
    End Sub
    Private Sub GET_EMPLOYEES()

        ' Reset drops the tables of the previous query, so Tables(0) below is always this query's
        ' result.
        v11DataSet.Reset()
        ' Only distinct names of employees whose fLocked text is 'No' are offered. The names are
        ' appended to whatever the combo box already holds.
        v11DataAdapter.SelectCommand.CommandText = "SELECT distinct fname FROM tbemployee where fLocked='No'"
        v11DataAdapter.Fill(v11DataSet)
        Dim dt As DataTable = v11DataSet.Tables(0)
        Dim count As Integer = dt.Rows.Count()
        For i As Integer = 0 To count - 1 Step 1
            cmbSelectTeacher.Items.Add(Convert.ToString(dt.Rows(i)(0)))
        Next
    End Sub
    Private Sub GetCurrentAYnTerm()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT f_current_AY,f_current_Term FROM tbOFFICE"
        v11DataAdapter.Fill(v11DataSet)
        Dim dt As DataTable = v11DataSet.Tables(0)
        ' Only the first row is read. An empty tbOFFICE makes Rows(0) throw, and Load does not
        ' catch that.
        curAY = Convert.ToString(dt.Rows(0)(0))
        curTerm = Convert.ToString(dt.Rows(0)(1))

    End Sub
    Private Sub LogUserActivityInMonitor(ByVal activity As String)

        Try
            ' OleDb binds parameters by position, not by name, so the AddWithValue calls must
            ' follow the order the placeholders appear in the SQL. The same rule holds for every
            ' command in this form.
            Dim monitorCommand As New OleDb.OleDbCommand("UPDATE tbUserMonitor SET fCurrentActivity = @fCurrentActivity WHERE fUserID = @fUserID", v11Connection)
            monitorCommand.Parameters.AddWithValue("@fCurrentActivity", activity)
            monitorCommand.Parameters.AddWithValue("@fUserID", fappuserid)
            v11Connection.Open()
            monitorCommand.ExecuteNonQuery()
            v11Connection.Close()
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Loads the current user's privilege flags in two steps: first the user's group from
    ''' tbApplicationUsers, then that group's row from tbApplicationUserGroups. The flags are plain
    ''' "Yes"/other text; f_manage_school gates Next and Back in this form.
    ''' </summary>
    Public Sub GetUserPriv()
        v11DataSet.Reset()
        Dim userAdapter As New OleDb.OleDbDataAdapter("SELECT fappusergroup FROM tbApplicationUsers WHERE fappuserid = @fappuserid", v11Connection)
        userAdapter.SelectCommand.Parameters.AddWithValue("@fappuserid", fappuserid)
        ' Fill opens and closes v11Connection itself when it is closed.
        userAdapter.Fill(v11DataSet)
        Dim dt As DataTable = v11DataSet.Tables(0)
        ' If the user ID matches no row, or matches more than one, fusergroup keeps whatever value
        ' it had before.
        If dt.Rows.Count() = 1 Then
            fusergroup = Convert.ToString(dt.Rows(0)(0))
        End If
        v11DataSet.Reset()
        Dim groupAdapter As New OleDb.OleDbDataAdapter("SELECT * FROM tbApplicationUserGroups WHERE fusergroup = @fusergroup", v11Connection)
        groupAdapter.SelectCommand.Parameters.AddWithValue("@fusergroup", fusergroup)
        groupAdapter.Fill(v11DataSet)

        Dim dt1 As DataTable = v11DataSet.Tables(0)
        If dt1.Rows.Count() = 1 Then
            ' Flags are read by column position, 1 to 21 and then 25 to 27, so the column order of
            ' tbApplicationUserGroups must match these indexes. Columns 22 to 24 are not read.
            f_desc = Convert.ToString(dt1.Rows(0)(1))
            f_view_stud_info = Convert.ToString(dt1.Rows(0)(2))
            f_manage_stud_info = Convert.ToString(dt1.Rows(0)(3))
            f_view_stud_hist = Convert.ToString(dt1.Rows(0)(4))
            f_view_enroll = Convert.ToString(dt1.Rows(0)(5))
            f_enroll = Convert.ToString(dt1.Rows(0)(6))
            f_disenroll = Convert.ToString(dt1.Rows(0)(7))
            f_view_assess = Convert.ToString(dt1.Rows(0)(8))
            f_manage_assess = Convert.ToString(dt1.Rows(0)(9))
            f_cipher_assess = Convert.ToString(dt1.Rows(0)(10))
            f_report = Convert.ToString(dt1.Rows(0)(11))
            f_manage_school = Convert.ToString(dt1.Rows(0)(12))
            f_select_school = Convert.ToString(dt1.Rows(0)(13))
            f_manage_class = Convert.ToString(dt1.Rows(0)(14))
            f_manage_term = Convert.ToString(dt1.Rows(0)(15))
            f_gen_option = Convert.ToString(dt1.Rows(0)(16))
            f_aggregate = Convert.ToString(dt1.Rows(0)(17))
            f_grading = Convert.ToString(dt1.Rows(0)(18))
            f_subject = Convert.ToString(dt1.Rows(0)(19))
            f_users = Convert.ToString(dt1.Rows(0)(20))
            f_user_groups = Convert.ToString(dt1.Rows(0)(21))
            '====== Accounts
            f_acct_view = Convert.ToString(dt1.Rows(0)(25))
            f_acct_manage = Convert.ToString(dt1.Rows(0)(26))
            f_acct_transactions = Convert.ToString(dt1.Rows(0)(27))

        End If

    End Sub
#End Region

 

    Private Sub cmbSubjTeacher_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelectTeacher.SelectedIndexChanged
        Try
            v11DataSet.Reset()
            ' Resolves the chosen name to a login ID, which is then used to find the teacher's
            ' picture.
            Dim teacherAdapter As New OleDb.OleDbDataAdapter("SELECT fLoginID FROM tbemployee WHERE fname= @fname", v11Connection)
            teacherAdapter.SelectCommand.Parameters.AddWithValue("@fname", cmbSelectTeacher.Text)
            teacherAdapter.Fill(v11DataSet)
            Dim dt As DataTable = v11DataSet.Tables(0)
            ' The ID is kept only when exactly one employee has this name. Two employees with the
            ' same name, or none, give a blank ID.
            If (dt.Rows.Count() = 1) Then
                lblExaminerID.Text = Convert.ToString(dt.Rows(0)(0))
            Else
                lblExaminerID.Text = ""
            End If
            ' The picture lookup runs even with a blank ID, so the picture box is always refreshed
            ' after a name is chosen.
            FindEmployeePicture(lblExaminerID.Text)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Class Examiner")
        End Try

    End Sub
    ''' <summary>
    ''' Shows the stored picture of the employee with the given login ID. The placeholder image is
    ''' used when no row is found, the picture column is null, or anything fails.
    ''' </summary>
    Private Sub FindEmployeePicture(ByVal fempid As String)

        Dim tempX() As Byte

        Try
            ' This local connection shadows the form's myConnection field. Using disposes it even
            ' when a query or image decode throws.
            Using myConnection As New OleDb.OleDbConnection
            myConnection.ConnectionString = appServer

            myConnection.Open()
            Dim ms As New System.IO.MemoryStream()
            Dim myCommand As New OleDb.OleDbDataAdapter("SELECT fPicture FROM tbemployee  WHERE fLoginID=@fLoginID", myConnection)
            myCommand.SelectCommand.Parameters.AddWithValue("@fLoginID", fempid)
            Dim myTable As New DataTable
            myCommand.Fill(myTable)
            ' If no employee matches, or the matching row has a null picture, the placeholder
            ' picture is shown.
            If myTable.Rows.Count > 0 Then
                ' The placeholder is set first, so a null picture leaves the placeholder showing.
                Me.picEmployee.Image = My.Resources.passpoint
                If IsDBNull(myTable.Rows(0).Item("fPicture")) = False Then
                    tempX = CType(myTable.Rows(0).Item("fPicture"), Byte())
                    ' The stored bytes are copied one at a time into the memory stream that
                    ' Image.FromStream decodes.
                    For Each pictureByte As Byte In tempX
                        ms.WriteByte(pictureByte)
                    Next
                    ' The stream is not disposed here; GDI+ images built with Image.FromStream
                    ' need their stream to stay open for as long as the image is used.
                    Me.picEmployee.Image = Image.FromStream(ms)
                End If
            Else
                Me.picEmployee.Image = My.Resources.passpoint
            End If
            myConnection.Close()
            End Using
        Catch ex As Exception
            Me.picEmployee.Image = My.Resources.passpoint
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find Employee Picture")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the term lookup dialog and copies the chosen term ID into txtTermDatesID.
    ''' </summary>
    Private Sub cmdLp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLp.Click
        lov_add = False '### true to add a term
        lov_type = "Term Dates"
        lov_Table = "tbTermDates"
        Dim Frm_Lov As New me_LOV
        ' Cancelling the dialog leaves the current term untouched.
        If Frm_Lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The TextChanged handler reloads the term through FindTerm, but only if the ID differs
        ' from the one already shown.
        txtTermDatesID.Text = lov_ID

    End Sub

    ''' <summary>
    ''' Fills the term fields from the tbTermDates row whose fNo equals the term ID box.
    ''' </summary>
    Private Sub FindTerm()
        

        Try
            v11DataSet.Reset()
            ' Val turns the box text into a number before it is joined into the SQL. Non-numeric
            ' text becomes 0, and "12abc" becomes 12.
            v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbTermDates WHERE fNo= " & Val(txtTermDatesID.Text)
            v11DataAdapter.Fill(v11DataSet)
            Dim dt As DataTable = v11DataSet.Tables(0)
            If dt.Rows.Count > 0 Then
                cmbAcademicYear.Text = Convert.ToString(dt.Rows(0)(1))
                cmbTerm.Text = Convert.ToString(dt.Rows(0)(2))
                ' Columns are read by position 1 to 10. A null date column makes
                ' Convert.ToDateTime throw, which leaves the fields above it already filled and
                ' shows the full exception text.
                dateTermStart.Value = Convert.ToDateTime(dt.Rows(0)(3))  'value
                dateTermEnd.Value = Convert.ToDateTime(dt.Rows(0)(4))  'value
                cmbTermDays.Text = Convert.ToInt16(dt.Rows(0)(5))   'cmb
                dateMidTermStart.Value = Convert.ToDateTime(dt.Rows(0)(6))    'value
                cmbMidTermDays.Text = Convert.ToInt16(dt.Rows(0)(7))  'cmb
                cmbHolidays.Text = Convert.ToInt16(dt.Rows(0)(8)) 'cmb
                cmbNoWeeks.Text = Convert.ToInt16(dt.Rows(0)(9))  'cmb
                dateNextTerm.Value = Convert.ToDateTime(dt.Rows(0)(10))  'value

            Else
                ' With no matching term, only the text fields are cleared; the date pickers keep
                ' the previous term's dates.
                cmbAcademicYear.Text = ""
                cmbTerm.Text = ""
                cmbTermDays.Text = ""
                cmbHolidays.Text = ""
                cmbMidTermDays.Text = ""
                cmbNoWeeks.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.ToString(), MsgBoxStyle.Exclamation, "Term Dates")
        End Try
    End Sub

    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Refreshes the privilege flags and the monitor entry, then lets the user pick an active
    ''' employee, who becomes the selected teacher.
    ''' </summary>
    Private Sub cmdLov_teacher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLov_teacher.Click
        GetUserPriv()
        LogUserActivityInMonitor("Assigning teacher to a subject")
        lov_add = False  '### true to search and add a subjectteacher
        lov_type = "Active Employees"
        lov_Table = "tbEmployee"
        Dim Frm_Lov As New me_LOV
        If Frm_Lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The name is added to the combo box only if it is not already listed, so repeated picks
        ' do not duplicate it.
        If (cmbSelectTeacher.Items.Contains(lov_Name)) Then
        Else
            cmbSelectTeacher.Items.Add(lov_Name)
        End If
        cmbSelectTeacher.Text = lov_Name
       
    End Sub

    Private Sub cmdAddExaminer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddExaminer.Click
        ' A blank teacher box adds nothing. Any other name is appended even if it is already in
        ' the list, so the same teacher can appear twice.
        If (cmbSelectTeacher.Text = "") Then
            Return
        End If
        listboxTeachers.Items.Add(cmbSelectTeacher.Text)
        SetTeachers()

    End Sub
    ''' <summary>
    ''' Rebuilds the on-duty text from the list box. Each name except the last is followed by a
    ''' comma, and each name except the first is preceded by a line break. For example, A, B and C
    ''' give "A," + CrLf + "B," + CrLf + "C", while a single name gives just "A". The search and
    ''' lookup routines split the text on this exact format.
    ''' </summary>
    Private Sub SetTeachers()
        Dim count As Integer = listboxTeachers.Items.Count
        Dim teacher As String = ""
        txtTeachersOnDuty.Text = ""
        For i As Integer = 0 To count - 1 Step 1
            ' Blank entries are skipped. The comma and line-break choices still depend on the
            ' entry's position i, and the count label still includes blank entries.
            If (listboxTeachers.Items(i) = "") Then
                Continue For
            End If
            If i = 0 Then
                If count = 1 Then
                    teacher = listboxTeachers.Items(i)
                Else
                    teacher = listboxTeachers.Items(i) & ","

                End If

            ElseIf i = count - 1 Then
                teacher = teacher & vbCrLf & listboxTeachers.Items(i)

            Else
                teacher = teacher & vbCrLf & listboxTeachers.Items(i) & ","
            End If
        Next
        txtTeachersOnDuty.Text = teacher
        ' The count label shows the number of list entries, e.g. "[3]".
        lblCount.Text = "[" & count & "]"
    End Sub
    Private Sub listboxTeachers_DoubleClick(sender As Object, e As System.EventArgs) Handles listboxTeachers.DoubleClick
        ' Double-clicking an entry removes it and rebuilds the stored text.
        listboxTeachers.Items.Remove(listboxTeachers.SelectedItem)
        SetTeachers()
    End Sub



    Private Sub txtTermDatesID_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTermDatesID.TextChanged
        ' Runs on every text change, so typing an ID digit by digit queries the term once for each
        ' digit, and the lookup dialog's assignment also triggers it.
        FindTerm()
    End Sub

    ''' <summary>
    ''' Maps month numbers 1 to 12 to three-letter names. Any other number, including 0, gives
    ''' "Jan".
    ''' </summary>
    Public Function GetMonth(x As Integer) As String

        Select Case x
            Case 1
                Return "Jan"
            Case 2
                Return "Feb"
            Case 3
                Return "Mar"
            Case 4
                Return "Apr"
            Case 5
                Return "May"
            Case 6
                Return "Jun"
            Case 7
                Return "Jul"
            Case 8
                Return "Aug"
            Case 9
                Return "Sep"
            Case 10
                Return "Oct"
            Case 11
                Return "Nov"
            Case 12
                Return "Dec"
            Case Else
                Return "Jan"
        End Select
    End Function

    ''' <summary>
    ''' Reports whether a tbDutyRoster row already exists for the current term, week, level and
    ''' session, which is the key Save, Delete and Search share.
    ''' </summary>
    Public Function isWeekRosterSaved() As Boolean
        Dim sql_string As String
        sql_string = "SELECT * FROM tbDutyRoster     WHERE fTermID=@fTermID and fWeekNumber= @fWeekNumber and fLevel= @fLevel and fSession= @fSession"

        v11Command = New OleDb.OleDbCommand(sql_string, v11Connection)
        v11Command.Parameters.AddWithValue("@fTermID", Val(txtTermDatesID.Text))
        ' The week is matched on the combo text itself, such as "Week One (1)", not on a number.
        v11Command.Parameters.AddWithValue("@fWeekNumber", cmbWeekNo.Text)
        v11Command.Parameters.AddWithValue("@fLevel", cmbLevel.Text)
        v11Command.Parameters.AddWithValue("@fSession", cmbSession.Text)
        Try
        v11Connection.Open()
        Dim v11Reader As OleDb.OleDbDataReader
        v11Reader = v11Command.ExecuteReader()
        ' Any matching row counts. Exceptions are not caught here; they reach the caller after
        ' Finally has closed the connection.
        If v11Reader.HasRows Then

            v11Connection.Close()
            v11Reader.Close()

            Return True

        End If
        v11Connection.Close()
        v11Reader.Close()
        Return False
        Finally
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
        End Try

    End Function
    ''' <summary>
    ''' Takes a System.DayOfWeek value as an integer, where Sunday is 0 and Saturday is 6. Values
    ''' outside 0 to 6 give "Holiday".
    ''' </summary>
    Public Function GetDayOfWeek(no As Integer) As String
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
        End If
        Return "Holiday"
    End Function

    Private Sub cmdSaveRoster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveRoster.Click
        ' The inputs are checked in the order term, session, week, level. The first missing one is
        ' reported and its control gets focus.
        If Val(txtTermDatesID.Text()) = 0 Then
            MsgBox("Please select the term to continue.", MsgBoxStyle.Exclamation, "Select Term")
            cmdLp.Focus()
            Exit Sub
        End If

        If Trim(cmbSession.Text) = "" Then
            MsgBox("Please select the session to continue.", MsgBoxStyle.Exclamation, "Select Session")
            cmbSession.Focus()
            Exit Sub
        End If

        If Trim(cmbWeekNo.Text) = "" Then
            MsgBox("Please select the week to continue.", MsgBoxStyle.Exclamation, "Select Week Number")
            cmbWeekNo.Focus()
            Exit Sub
        End If

        If Trim(cmbLevel.Text()) = "" Then
            MsgBox("Please select the level to continue.", MsgBoxStyle.Exclamation, "Select Level")
            cmbLevel.Focus()
            Exit Sub
        End If
        ' Checking before writing keeps at most one row per key for rosters saved through this
        ' button.
        If isWeekRosterSaved() Then
            UpdateWeekRoster()
        Else
            SaveWeekRoster()
        End If
    End Sub
    ''' <summary>
    ''' Rewrites the on-duty text and the audit fields of the existing row for the current key. The
    ''' stored week start and end dates are left as they were first inserted.
    ''' </summary>
    Private Sub UpdateWeekRoster()
        Dim sql_string As String = ""
        Dim meLog As String
        Try
            LogUserActivityInMonitor("Update Roster")
            ' The SET placeholders come first and the WHERE keys second, and the parameters below
            ' are added in that same order.
            sql_string = "update tbDutyRoster set fTeachersOnDuty=   @fTeachersOnDuty  ,fUserID= @fUserID  ,fCreatedDate  = @fCreatedDate , fCreatedTime= @fCreatedTime  WHERE fTermID=@fTermID and fWeekNumber= @fWeekNumber and fLevel= @fLevel and fSession= @fSession"
            
            v11Command = New OleDb.OleDbCommand(sql_string, v11Connection)
            v11Command.Parameters.AddWithValue("@fTeachersOnDuty", Trim(txtTeachersOnDuty.Text()))
            v11Command.Parameters.AddWithValue("@fUserID", fappuserid)
            ' The row's created date and time come from the local clock, while the log entry below
            ' uses the server time.
            v11Command.Parameters.AddWithValue("@fCreatedDate", Now.Date)
            v11Command.Parameters.AddWithValue("@fCreatedTime", Now.TimeOfDay)

            v11Command.Parameters.AddWithValue("@fTermID", Val(txtTermDatesID.Text))
            v11Command.Parameters.AddWithValue("@fWeekNumber", cmbWeekNo.Text)
            v11Command.Parameters.AddWithValue("@fLevel", cmbLevel.Text)
            v11Command.Parameters.AddWithValue("@fSession", cmbSession.Text)
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()
            MsgBox("Duty Roster updated successfully.", MsgBoxStyle.Information, "Update")

            ' An audit row is written only when logging is switched on. If that insert fails, the
            ' error message appears even though the roster update has already been committed.
            If floggingstatus = "Yes" Then
                meLog = "Duty Roster Updated"
                Dim logCommand As New OleDb.OleDbCommand("INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@fuserid, @frecordid, @factivity, @ftime, @fdate)", v11Connection)
                logCommand.Parameters.AddWithValue("@fuserid", fappuserid)
                logCommand.Parameters.AddWithValue("@frecordid", checkin_id)
                logCommand.Parameters.AddWithValue("@factivity", meLog)
                ' The same server time is passed as text for both the time and the date column.
                logCommand.Parameters.AddWithValue("@ftime", CStr(GetCurrentServerDateTime()))
                logCommand.Parameters.AddWithValue("@fdate", CStr(GetCurrentServerDateTime()))
                v11Connection.Open()
                logCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If
           
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Update Duty Roster")
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a new roster row for the current key, including the week dates that the week
    ''' selection computed into the two date pickers.
    ''' </summary>
    Private Sub SaveWeekRoster()
        Dim sql_string As String = ""
        Dim meLog As String
        Try
            LogUserActivityInMonitor("Save Roster")
            sql_string = "INSERT INTO tbDutyRoster(fTermID, fWeekNumber ,fLevel,fSession ,fStart , fEnd,fTeachersOnDuty,fUserID ,fCreatedDate , fCreatedTime)  VALUES(@fTermID, @fWeekNumber, @fLevel, @fSession, @fStart , @fEnd, @fTeachersOnDuty, @fUserID, @fCreatedDate, @fCreatedTime)"
            v11Command = New OleDb.OleDbCommand(sql_string, v11Connection)
            v11Command.Parameters.AddWithValue("@fTermID", txtTermDatesID.Text())
            v11Command.Parameters.AddWithValue("@fWeekNumber", cmbWeekNo.Text)
            v11Command.Parameters.AddWithValue("@fLevel", Trim(cmbLevel.Text()))
            v11Command.Parameters.AddWithValue("@fSession", Trim(cmbSession.Text()))
            ' .Date stores the week dates without their time of day.
            v11Command.Parameters.AddWithValue("@fStart", dateWeekStart.Value.Date)
            v11Command.Parameters.AddWithValue("@fEnd", dateWeekEnd.Value.Date)
            v11Command.Parameters.AddWithValue("@fTeachersOnDuty", Trim(txtTeachersOnDuty.Text()))
            v11Command.Parameters.AddWithValue("@fUserID", fappuserid)
            v11Command.Parameters.AddWithValue("@fCreatedDate", Now.Date)
            v11Command.Parameters.AddWithValue("@fCreatedTime", Now.TimeOfDay)
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()
            MsgBox("Duty Roster saved successfully.", MsgBoxStyle.Information, "Save")
            If floggingstatus = "Yes" Then
                meLog = "Duty Roster Saved"
                Dim logCommand As New OleDb.OleDbCommand("INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@fuserid, @frecordid, @factivity, @ftime, @fdate)", v11Connection)
                logCommand.Parameters.AddWithValue("@fuserid", fappuserid)
                logCommand.Parameters.AddWithValue("@frecordid", checkin_id)
                logCommand.Parameters.AddWithValue("@factivity", meLog)
                logCommand.Parameters.AddWithValue("@ftime", CStr(GetCurrentServerDateTime()))
                logCommand.Parameters.AddWithValue("@fdate", CStr(GetCurrentServerDateTime()))
                v11Connection.Open()
                logCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Save Duty Roster")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the row for the current key after confirming that it exists and that the user
    ''' agrees. Errors from the existence check are caught here as well.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            If Not (isWeekRosterSaved()) Then
                MsgBox("No such Duty Roster exists.", MsgBoxStyle.Exclamation, "Duty Roster")
                Exit Sub
            End If
            Dim reply = MsgBox("Do you really want to delete this entry?", MsgBoxStyle.YesNo, "Delete Duty Roster")
            Dim sql As String
            If (reply = MsgBoxResult.Yes) Then
                sql = "Delete from tbDutyRoster where    fTermID=@fTermID and fWeekNumber= @fWeekNumber and fLevel= @fLevel and fSession= @fSession"
                v11Command = New OleDb.OleDbCommand(sql, v11Connection)
                v11Command.Parameters.AddWithValue("@fTermID", Val(txtTermDatesID.Text))
                v11Command.Parameters.AddWithValue("@fWeekNumber", cmbWeekNo.Text)
                v11Command.Parameters.AddWithValue("@fLevel", cmbLevel.Text)
                v11Command.Parameters.AddWithValue("@fSession", cmbSession.Text)
                v11Connection.Open()
                v11Command.ExecuteNonQuery()
                v11Connection.Close()
                MsgBox("Request was carried out successfully.", MsgBoxStyle.Information, "Duty Roster Deleted")
            Else
                MsgBox("Request was cancelled. No changes has been made.", MsgBoxStyle.Information, "Cancelled")
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Delete Duty Roster")

        End Try
    End Sub
    ''' <summary>
    ''' Loads the roster row for the current key and rebuilds the teacher list from its stored text.
    ''' </summary>
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click
        Dim sql_string As String
        Dim myString As String
        Dim str() As String
        Dim lastWord As String
        Dim newWord As String
        Dim hasFirst As Boolean

        ' The list is cleared before the query, so a missing roster or a failed query leaves it
        ' empty until the split below runs.
        txtTeachersOnDuty.Clear()
        listboxTeachers.Items.Clear()

        sql_string = "SELECT fStart,fEnd, fTeachersOnDuty, fUserID,fCreatedDate,fCreatedTime  FROM tbDutyRoster  WHERE fTermID=@fTermID and fWeekNumber= @fWeekNumber and fLevel= @fLevel and fSession= @fSession"
        v11Command = New OleDb.OleDbCommand(sql_string, v11Connection)
        v11Command.Parameters.AddWithValue("@fTermID", Val(txtTermDatesID.Text))
        v11Command.Parameters.AddWithValue("@fWeekNumber", cmbWeekNo.Text)
        v11Command.Parameters.AddWithValue("@fLevel", cmbLevel.Text)
        v11Command.Parameters.AddWithValue("@fSession", cmbSession.Text)

        Try
        v11Connection.Open()
        Dim v11Reader As OleDb.OleDbDataReader
        v11Reader = v11Command.ExecuteReader()
        If v11Reader.HasRows Then
            ' If several rows match, the loop leaves the last row's values in the fields. A null
            ' text column makes GetString throw, and the Catch reports it.
            While v11Reader.Read()
                dateWeekStart.Value = v11Reader.GetDateTime(0)
                dateWeekEnd.Value = v11Reader.GetDateTime(1)
                txtTeachersOnDuty.Text = v11Reader.GetString(2)
                txtU.Text = v11Reader.GetString(3)
                dateC.Value = v11Reader.GetDateTime(4)
                TimeC.Value = v11Reader.GetDateTime(5)
            End While
            v11Connection.Close()
            v11Reader.Close()

        Else
            MsgBox("No such Duty Roster exists.", MsgBoxStyle.Exclamation, "Search")
            v11Connection.Close()
            v11Reader.Close()
        End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Search")
        End Try

        ' The split runs even after a failed search. Empty text splits into one empty piece, so
        ' the list then gets one blank entry.
        hasFirst = True
        myString = txtTeachersOnDuty.Text
        str = myString.Split(","c)

        For Each s As String In str
            If (hasFirst) Then
                listboxTeachers.Items.Add(Trim(s))

                hasFirst = False
            Else

                lastWord = s
                Dim newWordLength As Integer = s.Length
                ' Pieces after the first begin with the line break that SetTeachers writes after
                ' each comma. Substring(1, ...) drops the carriage return, so "\r\nB" becomes
                ' "\nB". A piece must therefore have at least one character, which text built by
                ' SetTeachers always has.
                newWord = s.Substring(1, newWordLength - 1)

                listboxTeachers.Items.Add(Trim(newWord))
            End If
        Next

    End Sub

    ''' <summary>
    ''' Copies the clicked entry back into the teacher box so the teacher can be looked up again.
    ''' </summary>
    Private Sub listboxTeachers_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles listboxTeachers.MouseClick
        Dim lastWord As String
        Dim newWordLength As Integer
        Dim itemIndex As Integer

        lastWord = Trim(listboxTeachers.SelectedItem)
        itemIndex = listboxTeachers.SelectedIndex()
        If itemIndex < 0 Then
            Exit Sub
        End If
        ' Entries loaded from a stored roster keep the line feed that followed each comma, while
        ' added entries are plain names, so String.Trim clears that white space either way.
        If (itemIndex = 0) Then
            cmbSelectTeacher.Text = lastWord
        Else
            newWordLength = lastWord.Length
            cmbSelectTeacher.Text = lastWord.Trim()
        End If
    End Sub

    Private Sub listboxTeachers_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles listboxTeachers.SelectedIndexChanged

    End Sub

    Private Sub txtTeachersOnDuty_DoubleClick(sender As System.Object, e As System.EventArgs) Handles txtTeachersOnDuty.DoubleClick
        ' Unlocks the on-duty text for hand editing. Edited text must keep the
        ' comma-plus-line-break layout that the split loops rely on.
        txtTeachersOnDuty.ReadOnly = False
      
    End Sub

    Private Sub txtTeachersOnDuty_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTeachersOnDuty.TextChanged

    End Sub


    ''' <summary>
    ''' Gives the number of days from the given weekday to the Friday of the same school week.
    ''' Monday gives +4, and Saturday and Sunday give -1 and -2, which step back to the previous
    ''' Friday. Any text not listed falls through with no Return and yields 0.
    ''' </summary>
    Public Function GetFirstWeek_ToAddDays(dayType As String) As Integer
        If dayType = "Monday" Then
            Return 4
        ElseIf dayType = "Tuesday" Then
            Return 3
        ElseIf dayType = "Wednesday" Then
            Return 2
        ElseIf dayType = "Thursday" Then
            Return 1
        ElseIf dayType = "Friday" Then
            Return 0
        ElseIf dayType = "Saturday" Then
            Return -1
        ElseIf dayType = "Sunday" Then
            Return -2
        ElseIf dayType = "Holiday" Then
            Return -3
        End If
    End Function
    ''' <summary>
    ''' Gives the number of days back from the given weekday to that week's Monday. Tuesday gives 1,
    ''' and Sunday gives 6, which goes back to the Monday six days earlier. Any text not listed
    ''' yields 0.
    ''' </summary>
    Public Function GetLastWeek_ToTakAwayDays(dayType As String) As Integer
        If dayType = "Monday" Then
            Return 0
        ElseIf dayType = "Tuesday" Then
            Return 1
        ElseIf dayType = "Wednesday" Then
            Return 2
        ElseIf dayType = "Thursday" Then
            Return 3
        ElseIf dayType = "Friday" Then
            Return 4
        ElseIf dayType = "Saturday" Then
            Return 5
        ElseIf dayType = "Sunday" Then
            Return 6
        ElseIf dayType = "Holiday" Then
            Return 7
        End If
    End Function

    ''' <summary>
    ''' Turns the exact week label into its number. Any other text, including an empty box, yields
    ''' 0.
    ''' </summary>
    Public Function GetWeekFigure(wk_string As String) As Integer
        If wk_string = "Week One (1)" Then
            Return 1
        ElseIf wk_string = "Week Two (2)" Then
            Return 2
        ElseIf wk_string = "Week Three (3)" Then
            Return 3
        ElseIf wk_string = "Week Four (4)" Then
            Return 4
        ElseIf wk_string = "Week Five (5)" Then
            Return 5
        ElseIf wk_string = "Week Six (6)" Then
            Return 6
        ElseIf wk_string = "Week Seven (7)" Then
            Return 7
        ElseIf wk_string = "Week Eight (8)" Then
            Return 8
        ElseIf wk_string = "Week Nine (9)" Then
            Return 9
        ElseIf wk_string = "Week Ten (10)" Then
            Return 10
        ElseIf wk_string = "Week Eleven (11)" Then
            Return 11

        ElseIf wk_string = "Week Twelve (12)" Then
            Return 12
        ElseIf wk_string = "Week Thirteen (13)" Then
            Return 13
        ElseIf wk_string = "Week Fourteen (14)" Then
            Return 14
        ElseIf wk_string = "Week Fifteen (15)" Then
            Return 15

        ElseIf wk_string = "Week Sixteen (16)" Then
            Return 16
        ElseIf wk_string = "Week Seventeen (17)" Then
            Return 17
        ElseIf wk_string = "Week Eighteen (18)" Then
            Return 18
        ElseIf wk_string = "Week Nineteen (19)" Then
            Return 19
        ElseIf wk_string = "Week Twenty (20)" Then
            Return 20
        End If
    End Function


    ''' <summary>
    ''' Computes the start and end dates of the chosen week from the loaded term dates, running
    ''' Monday to Friday.
    ''' </summary>
    Private Sub cmbWeekNo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbWeekNo.SelectedIndexChanged

        Dim wk As Integer
        Dim difference As Integer
        Dim dayType As String
        Dim firstDay As Integer
        Dim lastDay As Integer
        wk = GetWeekFigure(cmbWeekNo.Text)
        ' Week n lands 7 * (n - 1) days after the term start. For week 3 that is 14 days, which
        ' falls on the same weekday as the start.
        difference = 7 * (wk - 1)
        Dim DateX As Date
        DateX = dateTermStart.Value.Date.AddDays(difference)
        ' DayOfWeek converts implicitly to its integer value (Sunday = 0), which GetDayOfWeek
        ' expects.
        dayType = GetDayOfWeek(DateX.DayOfWeek)
        firstDay = GetFirstWeek_ToAddDays(dayType)
        lastDay = GetLastWeek_ToTakAwayDays(dayType)
        ' Week 1 starts on the term start itself and ends on that week's Friday. For example, a
        ' term starting on a Wednesday gets +2 days. The week equal to the term's week count
        ' starts on its Monday and ends on the term end. When the count is 1, the week 1 branch
        ' wins, so the end is that Friday. A label that maps to 0 lands one week before the term
        ' start.
        If wk = 1 Then
            dateWeekStart.Value = Me.dateTermStart.Value
            dateWeekEnd.Value = DateX.AddDays(firstDay)

        ElseIf wk = Val(cmbNoWeeks.Text) Then
            ' For a Wednesday DateX, lastDay is 2 and firstDay is 2, giving Monday to Friday of
            ' that week.
            dateWeekStart.Value = DateX.AddDays((lastDay) * -1)
            dateWeekEnd.Value = Me.dateTermEnd.Value
        Else
            dateWeekStart.Value = DateX.AddDays((lastDay) * -1)
            dateWeekEnd.Value = DateX.AddDays(firstDay)
        End If

    End Sub

    ''' <summary>
    ''' Lets the user pick a stored roster, fills its key fields and teacher list, and enables Next
    ''' and Back when the lookup left cached records.
    ''' </summary>
    Private Sub cmdFindLp_Click(sender As System.Object, e As System.EventArgs) Handles cmdFindLp.Click
        Dim meString As String
        Dim str() As String
        Dim lastWord As String
        Dim newWord As String
        Dim hasFirst As Boolean

        txtTeachersOnDuty.Clear()
        listboxTeachers.Items.Clear()
        cmdBack.Visible = False
        cmdNext.Visible = False
        lblCur.Text = ""
        ' _recNo is zeroed before the dialog, so Next and Back appear only if it is positive after
        ' the dialog closes with OK.
        _recNo = 0
        _n_checker = 0

        lov_add = False
        lov_type = "Duty Roster"
        lov_Table = "tbDutyRoster"
        Dim Frm_Lov As New me_LOV
        ' Cancelling leaves the list and text cleared and the navigation buttons hidden.
        If Frm_Lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        cmbID.Text = lov_ID

        If _recNo > 0 Then
            cmdNext.Visible = True
            cmdBack.Visible = True
            cmbID.Text = lov_ID
        Else
            cmdNext.Visible = False
            cmdBack.Visible = False
            cmbID.Text = lov_ID

        End If

        ' The level and session go in before the term and week, so all four key fields hold the
        ' chosen roster when the week dates are recomputed.
        cmbLevel.Text = lov_level
        cmbSession.Text = lov_session
        txtTermDatesID.Text = lov_termID

        ' Setting the week recomputes the week dates from the term dates loaded at this moment,
        ' so the chosen term is loaded first, when the term ID is set.
        cmbWeekNo.Text = lov_week
        ' The week text may be unchanged, so the week dates are recomputed from the new term.
        cmbWeekNo_SelectedIndexChanged(cmbWeekNo, EventArgs.Empty)

        ' The on-duty text is taken from the lookup rather than from a fresh query.
        txtTeachersOnDuty.Text = lov_teacheronduty

        hasFirst = True
        meString = txtTeachersOnDuty.Text
        str = meString.Split(","c)

        For Each s As String In str
            If (hasFirst) Then
                listboxTeachers.Items.Add(Trim(s))

                hasFirst = False
            Else

                lastWord = s
                Dim newWordLength As Integer = s.Length
                ' As in the search, the carriage return after each comma is dropped. A piece must
                ' be at least one character long.
                newWord = s.Substring(1, newWordLength - 1)

                listboxTeachers.Items.Add(Trim(newWord))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Moves forward through the cached record IDs, wrapping from the last back to the first. With
    ''' _recNo = 3 the index goes 0, 1, 2, 0.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        txtTeachersOnDuty.Clear()
        listboxTeachers.Items.Clear()
      
        Try
            ' The list and text are cleared before the privilege check, so a user without the
            ' privilege still sees them emptied.
            If Not (f_manage_school = "Yes") Then
                MsgBox("You have no privilege (manage school) to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If

            ' At the last index the counter is set to -1, so the increment below lands on 0.
            If _n_checker = _recNo - 1 Then
                _n_checker = -1
            End If
            _n_checker = _n_checker + 1

            ' The label shows a one-based position, e.g. "Record :: 1 of 3". Any error from the
            ' lookup below is reported only as a generic message.
            lblCur.Text = "Academic Calendar [ Record :: " & _n_checker + 1 & " of " & _recNo & " ]" & " - Searched for :: [" & _studTitle & "]"
            cmbID.Text = _studCache(_n_checker)

            FIND_(cmbID.Text)
        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Moves backward through the cached record IDs, wrapping from the first to the last. With
    ''' _recNo = 3 the index goes 0, 2, 1, 0.
    ''' </summary>
    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        txtTeachersOnDuty.Clear()
        listboxTeachers.Items.Clear()
      
        Try
            If Not (f_manage_school = "Yes") Then
                MsgBox("You have no privilege (manage school) to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If

            ' At index 0 or below the counter jumps to _recNo, so the decrement lands on the last
            ' record.
            If _n_checker < 1 Then
                _n_checker = _recNo
            End If

            _n_checker = _n_checker - 1

            lblCur.Text = "Academic Calendar [ Record :: " & _n_checker + 1 & " of " & _recNo & " ]" & " - Searched for :: [" & _studTitle & "]"
            cmbID.Text = _studCache(_n_checker)
            FIND_(cmbID.Text)

        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Loads one roster row by its fID and rebuilds the form from it. Text passed from cmbID is
    ''' converted implicitly to Integer, so non-numeric text throws, and the Next/Back Catch reports
    ''' it.
    ''' </summary>
    Private Sub FIND_(myID As Integer)


        Dim sql_string As String
        Dim str() As String
        Dim lastWord As String
        Dim newWord As String
        Dim hasFirst As Boolean
        Dim meTerm As Integer

        sql_string = "SELECT * FROM tbDutyRoster  WHERE fID=@fID "
        v11Command = New OleDb.OleDbCommand(sql_string, v11Connection)
        ' Columns are read by position: 1 is the term, 2 to 4 are the key texts, 5 and 6 the week
        ' dates, 7 the on-duty text, and 8 to 10 the audit fields.
        v11Command.Parameters.AddWithValue("@fID", myID)
        Try
        v11Connection.Open()
        Dim v11Reader As OleDb.OleDbDataReader
        v11Reader = v11Command.ExecuteReader()
        If v11Reader.HasRows Then
            While v11Reader.Read()

                ' The term column is read as text and converted to Integer. It is applied only
                ' after the reader is closed, at the assignment of txtTermDatesID below.
                meTerm = v11Reader.GetString(1)
                ' Setting the week recomputes the week dates from the term loaded at that moment.
                ' The stored dates assigned a few lines below then overwrite them.
                cmbWeekNo.Text = v11Reader.GetString(2)
                cmbLevel.Text = v11Reader.GetString(3)
                cmbSession.Text = v11Reader.GetString(4)
                dateWeekStart.Value = v11Reader.GetDateTime(5)
                dateWeekEnd.Value = v11Reader.GetDateTime(6)
                txtTeachersOnDuty.Text = v11Reader.GetString(7)
                txtU.Text = v11Reader.GetString(8)
                dateC.Value = v11Reader.GetDateTime(9)
                TimeC.Value = v11Reader.GetDateTime(10)

            End While
        Else
            ' With no matching row, meTerm stays 0, so the term box is set to "0" below.
            txtTeachersOnDuty.Text = ""
        End If
        v11Connection.Close()
        v11Reader.Close()
        Finally
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
        End Try

        ' Setting the term ID reloads the term fields through FindTerm, but leaves the week dates
        ' just read from the row.
        txtTermDatesID.Text = meTerm

        hasFirst = True
        ' The stored text is split as in the search. Empty text gives one blank entry, and later
        ' pieces lose their first character, the carriage return.
        str = txtTeachersOnDuty.Text.Split(","c)

        For Each s As String In str
            If (hasFirst) Then
                listboxTeachers.Items.Add(Trim(s))

                hasFirst = False
            Else

                lastWord = s
                Dim newWordLength As Integer = s.Length
                newWord = s.Substring(1, newWordLength - 1)

                listboxTeachers.Items.Add(Trim(newWord))
            End If
        Next
    End Sub


End Class
