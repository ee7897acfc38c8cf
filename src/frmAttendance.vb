' Runs an attendance form. On load it reads the current academic year and term, lists the matching
' term codes and loads the attendance statuses. Choosing a term fills five list boxes side by
' side, with one entry per enrolled student at the same index in each. Clicking a student then
' shows their record, parents, guardian and photo. Most queries share v11DataAdapter and
' v11DataSet, which each lookup resets and refills, so the lookups must run one after another;
' their values are bound by position through FillWithParameters. Saving checks whether a register
' summary already exists for the chosen day, then either updates that register or records a new
' one.
Imports System.Data
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic

Partial Public Class frmAttendance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the student tab from the single tbStudent row whose fStudentNo is s. The parent IDs
    ''' are kept in form fields for the DISPLAY_FATHER, DISPLAY_GUARDIAN and DISPLAY_MOTHER calls
    ''' that follow it in the click handlers.
    ''' </summary>
    Public Function DISPLAY_STUDENT_DETAILS(ByVal s As String) As String
        Try
            Dim getAgeInString As String = ""
            v11DataSet.Reset()
            ' Every Rows(0)(n) read below depends on this column order; inserting a column here
            ' shifts each index after it.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fGender,fDOB,fAcademicYearAdmitted,fAcademicYearTermAdmitted,fAdmissionDate,fStatus,fExitDate,fNationality,fFullName,fMaternal,fPaternal,fGuardian " _
                & "FROM tbStudent WHERE fStudentNo= ?"
            FillWithParameters(v11DataAdapter, v11DataSet, s)

            Dim stud_table As DataTable = v11DataSet.Tables(0)
            Dim rows As Integer = stud_table.Rows.Count
            ' Zero rows, or more than one, fall to the Else branch, which resets the tab instead
            ' of showing a record.
            If rows = 1 Then
                cmbGender.Text = System.Convert.ToString(stud_table.Rows(0)(0))
                Dim dbirthdate As Date = System.Convert.ToDateTime(stud_table.Rows(0)(1))
                dateDOB.Value = dbirthdate
                cmbAdmissionYear.Text = System.Convert.ToString(stud_table.Rows(0)(2))
                cmbAdmissionTerm.Text = System.Convert.ToString(stud_table.Rows(0)(3))
                dateAdmisstionDate.Value = System.Convert.ToDateTime(stud_table.Rows(0)(4))
                cmbQuitSchool.Text = System.Convert.ToString(stud_table.Rows(0)(5))
                ' The exit date column is converted only for students whose status reads "Quit
                ' School". For other students the date picker is hidden and left unchanged.
                If cmbQuitSchool.Text = "Quit School" Then
                    lblStatus.Visible = True
                    dateExit.Visible = True
                    dateExit.Value = System.Convert.ToDateTime(stud_table.Rows(0)(6))
                Else
                    lblStatus.Visible = False
                    dateExit.Visible = False
                End If
                cmbNationality.Text = System.Convert.ToString(stud_table.Rows(0)(7))
                txtFullName.Text = System.Convert.ToString(stud_table.Rows(0)(8))

                ' These three IDs stay in form fields, and the parent lookups run right after this
                ' method reads them.
                maternal_ID = System.Convert.ToString(stud_table.Rows(0)(9))
                paternal_ID = System.Convert.ToString(stud_table.Rows(0)(10))
                guard_ID = System.Convert.ToString(stud_table.Rows(0)(11))

                ' Age is the difference of calendar years only. A birth year one less than the
                ' server's year gives 1, shown as "1  year old"; the singular form covers 0 and 1.
                Dim dobY As Integer = GetCurrentServerDateTime().Value.Year - dbirthdate.Year
                If dobY < 2 Then
                    getAgeInString = dobY & "  year old"
                    txtAge.Text = getAgeInString
                Else
                    getAgeInString = dobY & "  years old"
                    txtAge.Text = getAgeInString
                End If
            Else
                ' With no single match the date pickers take the server's current time, because a
                ' DateTimePicker cannot be left empty.
                cmbGender.Text = ""
                dateDOB.Value = GetCurrentServerDateTime().Value
                cmbAdmissionYear.Text = ""
                cmbAdmissionTerm.Text = ""
                dateAdmisstionDate.Value = GetCurrentServerDateTime().Value
                cmbQuitSchool.Text = ""
                dateExit.Value = GetCurrentServerDateTime().Value
                cmbNationality.Text = ""
                txtFullName.Text = ""
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message)
        End Try
        ' Returns "Good" on every path, including after an error, and the click handlers discard
        ' the result.
        Return "Good"
    End Function

    ''' <summary>
    ''' Loads the students enrolled in the term in cmbTermCode in two passes. The first pass fills
    ''' the ID, name, status and count lists. The second looks up each student's gender and tallies
    ''' it. Each student advances myProgressBar twice, once in each pass.
    ''' </summary>
    Private Sub FETCH_TERM_STUDENTS()
        Try
            'The lovDataAdapter serves as a placeholder for lists of values
            LovDataSet.Reset()
            LovDataAdapter.SelectCommand.CommandText = "SELECT fStudentNo, fStudentName, fTermCode, fUserID,fCreatedDate,fCreatedTime FROM tbEnrolledStudent WHERE fTermCode= ? order by fStudentName"
            FillWithParameters(LovDataAdapter, LovDataSet, cmbTermCode.Text)

            Dim std_Table As DataTable = LovDataSet.Tables(0)
            ' es_No and es_ID size the per-student arrays, so es_ID(i) always matches list index
            ' i.
            noEStudents = std_Table.Rows.Count
            es_No = noEStudents

            ' With zero students this becomes ReDim x(-1), which in VB gives an empty array rather
            ' than an error.
            ReDim es_ID(es_No - 1)
            ReDim es_Reason(es_No - 1)

            Dim studID(noEStudents - 1) As String

            listboxES_ID.Items.Clear()
            listboxES_Name.Items.Clear()
            listboxGender.Items.Clear()
            listboxStatus.Items.Clear()
            listboxCount.Items.Clear()

            If noEStudents > 0 Then


                Dim i As Integer
                ' Every student starts as "Not checked" with a count of "0", so the four lists
                ' stay the same length.
                For i = 0 To noEStudents - 1
                    studID(i) = System.Convert.ToString(std_Table.Rows(i)(0))
                    es_ID(i) = studID(i)
                    listboxES_ID.Items.Add(studID(i))
                    listboxES_Name.Items.Add(System.Convert.ToString(std_Table.Rows(i)(1)))
                    listboxStatus.Items.Add("Not checked")
                    listboxCount.Items.Add("0")

                    myProgressBar.PerformStep()
                Next i

                Dim k As Integer
                ' A new DataSet is used for each student so that gender tables from earlier
                ' students do not pile up in one set.
                For k = 0 To noEStudents - 1
                    es_Reason(k) = ""

                    'retrieve student gender
                    Dim dsGender As New DataSet

                    v11DataAdapter.SelectCommand.CommandText = "SELECT fGender FROM tbStudent WHERE fStudentNo= ?"
                    FillWithParameters(v11DataAdapter, dsGender, studID(k))
                    Dim gen_Table As DataTable = dsGender.Tables(0)
                    Dim gende As String
                    Dim rows As Integer = gen_Table.Rows.Count
                    gende = ""
                    ' A gender entry is added for every student, but counted only when exactly one
                    ' student row is found.
                    If rows = 1 Then
                        gende = System.Convert.ToString(gen_Table.Rows(0)(0))
                        GenderCount(gende)
                    End If
                    listboxGender.Items.Add(gende)
                    myProgressBar.PerformStep()
                Next k
                myProgressBar.Visible = False
                ' The user and creation time shown come from the first enrolled row only.
                txtUserID.Text = System.Convert.ToString(std_Table.Rows(0)(3))
                dateCreated.Value = System.Convert.ToDateTime(std_Table.Rows(0)(4))
                timeCreated.Value = System.Convert.ToDateTime(std_Table.Rows(0)(5))

            Else
                txtUserID.Text = ""
                dateCreated.Value = Now()
                timeCreated.Value = Now()
            End If
            ' The button caption shows the student total, for example "Enrolled Students  [ 30 ]"
            ' for 30 rows.
            cmdEStudents.Text = "Enrolled Students  [ " & noEStudents & " ]"
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds values to the select command's ? markers in the order given, because OleDb parameters
    ''' are matched by position, not by name. The adapter opens and closes its own connection during
    ''' Fill.
    ''' </summary>
    Private Sub FillWithParameters(ByVal adapter As System.Data.Common.DbDataAdapter, ByVal ds As DataSet, ByVal ParamArray values() As Object)
        'fill the data set from the adapter's select command with positional parameter values
        Dim cmd As System.Data.Common.DbCommand = adapter.SelectCommand
        cmd.Parameters.Clear()
        For Each value As Object In values
            Dim param As System.Data.Common.DbParameter = cmd.CreateParameter()
            ' A Nothing value is sent as an empty string so that the parameter always carries a
            ' value.
            param.Value = If(value, "")
            cmd.Parameters.Add(param)
        Next
        Try
            adapter.Fill(ds)
        Finally
            ' Clearing in Finally stops stale values from reaching the next query, since the
            ' adapter's command is reused for other text.
            cmd.Parameters.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Adds one to mGender for "Male" and to fGender for "Female". Any other text, including an
    ''' empty one, is added to uGender.
    ''' </summary>
    Private Sub GenderCount(ByVal gender_type As String)
        If gender_type = "Male" Then
            mGender = mGender + 1
        Else
            If gender_type = "Female" Then
                fGender = fGender + 1
            Else
                uGender = uGender + 1
            End If
        End If

    End Sub
   
    ''' <summary>
    ''' Reads the first tbOFFICE row into curAY and curTerm. There is no handler here, so an empty
    ''' table makes Rows(0) throw to the caller.
    ''' </summary>
    Private Sub GetCurrentAYnTerm()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT f_current_AY,f_current_Term FROM tbOFFICE"
        v11DataAdapter.Fill(v11DataSet)
        Dim off_table As DataTable = v11DataSet.Tables(0)
        curAY = System.Convert.ToString(off_table.Rows(0)(0))
        curTerm = System.Convert.ToString(off_table.Rows(0)(1))
    End Sub
   
    Private Sub LOAD_TERMCODE()
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode" _
                    & " FROM tbTerm where fTerm= ?" _
                    & " and fTermName like ?"
            ' The pattern "%" & curAY matches term names that end with the current academic year
            ' text. fTerm must also equal curTerm.
            FillWithParameters(v11DataAdapter, v11DataSet, curTerm, "%" & curAY)
            Dim rows As Integer
            Dim term_table As DataTable = v11DataSet.Tables(0)
            rows = term_table.Rows.Count
            cmbTermCode.Items.Clear()
            Dim i As Integer
            For i = 0 To rows - 1
                cmbTermCode.Items.Add(System.Convert.ToString(term_table.Rows(i)(0)))
            Next
            ' A blank last item lets the user clear the term selection.
            cmbTermCode.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

 
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        'performs action for close form button click
        Me.Close() 'exits the form
    End Sub

    ''' <summary>
    ''' Opens the list-of-values dialog for terms, but only for users whose f_view_enroll is exactly
    ''' "Yes".
    ''' </summary>
    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click
        If f_view_enroll <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        ' The lov_* and _recNo values are form-wide settings that the dialog works with; they are
        ' reset here so that a previous lookup does not carry over.
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        cmdBack.Visible = False
        cmdNext.Visible = False
        lblCur.Text = ""
        _recNo = 0
        _n_checker = 0
        Dim mLov As New me_LOV
        If mLov.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' The chosen lov_ID is added only if it is not already listed, which keeps the combo free
        ' of duplicates.
        If (cmbTermCode.Items.Contains(lov_ID) = True) Then
        Else
            cmbTermCode.Items.Add(lov_ID)
        End If
        cmbTermCode.Text = lov_ID

        ' The navigation buttons appear only when the dialog has left a record number above zero.
        If (_recNo > 0) Then
            cmdNext.Visible = True
            cmdBack.Visible = True
        Else
            cmdNext.Visible = False
            cmdBack.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Loads the photo stored as bytes in fpicturepath, using its own OleDb connection. The default
    ''' passpoint image is set first, so a null picture column leaves the default in place.
    ''' </summary>
    Private Sub FindStudentPicture(ByVal stud_id As String)
        Dim CN As OleDbConnection = New OleDbConnection()
        Try
            CN.ConnectionString = appServer
            CN.Open()

            Dim stud As Byte()
            Dim mstream As New System.IO.MemoryStream()
            
            Dim da_stud As New OleDbDataAdapter("SELECT fpicturepath FROM tbstudent " _
                                          & " WHERE fstudentno= ?", CN)
            da_stud.SelectCommand.Parameters.AddWithValue("?", If(stud_id, ""))
            Dim dtStudent As New DataTable()
            da_stud.Fill(dtStudent)
            If dtStudent.Rows.Count > 0 Then
                picStudent.Image = My.Resources.passpoint
                pic_Student2.Image = My.Resources.passpoint
                ' A DBNull column means no photo is stored, so the default image stays.
                If Not IsDBNull(dtStudent.Rows(0).Item("fpicturepath")) Then
                    stud = CType(dtStudent.Rows(0).Item("fpicturepath"), Byte())
                    For Each item As Byte In stud
                        mstream.WriteByte(item)
                    Next
                    picStudent.Image = Image.FromStream(mstream)
                    pic_Student2.Image = Image.FromStream(mstream)
                End If
            Else
                picStudent.Image = My.Resources.passpoint
                pic_Student2.Image = My.Resources.passpoint
            End If
            CN.Close()
        Catch ex As Exception
            ' On any failure both picture boxes go back to the default image before the message is
            ' shown.
            If CN.State = ConnectionState.Open Then CN.Close()
            picStudent.Image = My.Resources.passpoint
            pic_Student2.Image = My.Resources.passpoint
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves every list to the clicked name's index, then shows that student's details.
    ''' </summary>
    Private Sub listboxES_Name_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxES_Name.MouseClick
        Try

            ' The five lists were filled in the same order, so the same index points to the same
            ' student in each.
            listIndex = listboxES_Name.SelectedIndex
            listboxES_ID.SelectedIndex = listIndex
            listboxStatus.SelectedIndex = listIndex
            listboxGender.SelectedIndex = listIndex
            listboxCount.SelectedIndex = listIndex

            ' DISPLAY_STUDENT_DETAILS must run first, because it sets paternal_ID, guard_ID and
            ' maternal_ID, which the next three calls read.
            DISPLAY_STUDENT_DETAILS(listboxES_ID.SelectedItem)
            DISPLAY_FATHER(paternal_ID)
            DISPLAY_GUARDIAN(guard_ID)
            DISPLAY_MOTHER(maternal_ID)
            FindStudentPicture(listboxES_ID.SelectedItem)
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Passes the selected ID to frmStudents through sponsorStud_ID and opens that form modally.
    ''' </summary>
    Private Sub listboxES_ID_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxES_ID.DoubleClick
        sponsorStud_ID = listboxES_ID.SelectedItem
        Dim mStudents = New frmStudents
        mStudents.ShowDialog()
    End Sub

    ''' <summary>
    ''' Works the same way as the name click, driven from the ID list, and has no handler of its own
    ''' around the calls.
    ''' </summary>
    Private Sub listboxES_ID_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles listboxES_ID.MouseClick
        listIndex = listboxES_ID.SelectedIndex
        listboxES_Name.SelectedIndex = listIndex
        listboxStatus.SelectedIndex = listIndex
        listboxGender.SelectedIndex = listIndex
        listboxCount.SelectedIndex = listIndex


        DISPLAY_STUDENT_DETAILS(listboxES_ID.SelectedItem)
        DISPLAY_FATHER(paternal_ID)
        DISPLAY_GUARDIAN(guard_ID)
        DISPLAY_MOTHER(maternal_ID)
        FindStudentPicture(listboxES_ID.SelectedItem)
    End Sub

    ''' <summary>
    ''' Looks up the logged-on user's group and then copies that group's privilege columns into the
    ''' f_* settings. The later checks, such as f_view_enroll in the term lookup, use these
    ''' settings.
    ''' </summary>
    Public Sub GetUserPriv()
        'Read user rights for the logged on user
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappusergroup FROM tbApplicationUsers WHERE fappuserid = ?"
        FillWithParameters(v11DataAdapter, v11DataSet, fappuserid)

        Dim rows As Integer
        Dim user_table As DataTable = v11DataSet.Tables(0)
        rows = user_table.Rows.Count

        ' fusergroup changes only when exactly one user row matches; otherwise it keeps its
        ' earlier value for the group query.
        If rows = 1 Then
            fusergroup = System.Convert.ToString(user_table.Rows(0)(0))
        End If
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbApplicationUserGroups WHERE fusergroup = ?"
        FillWithParameters(v11DataAdapter, v11DataSet, fusergroup)
        Dim privtable As DataTable = v11DataSet.Tables(0)
        rows = privtable.Rows.Count
        If rows = 1 Then
            ' Columns are read by position, 1 to 21 and then 25 to 27. Columns 22 to 24 are not
            ' read.
            f_desc = System.Convert.ToString(privtable.Rows(0)(1))
            f_view_stud_info = System.Convert.ToString(privtable.Rows(0)(2))
            f_manage_stud_info = System.Convert.ToString(privtable.Rows(0)(3))
            f_view_stud_hist = System.Convert.ToString(privtable.Rows(0)(4))
            f_view_enroll = System.Convert.ToString(privtable.Rows(0)(5))
            f_enroll = System.Convert.ToString(privtable.Rows(0)(6))
            f_disenroll = System.Convert.ToString(privtable.Rows(0)(7))
            f_view_assess = System.Convert.ToString(privtable.Rows(0)(8))
            f_manage_assess = System.Convert.ToString(privtable.Rows(0)(9))
            f_cipher_assess = System.Convert.ToString(privtable.Rows(0)(10))
            f_report = System.Convert.ToString(privtable.Rows(0)(11))
            f_manage_school = System.Convert.ToString(privtable.Rows(0)(12))
            f_select_school = System.Convert.ToString(privtable.Rows(0)(13))
            f_manage_class = System.Convert.ToString(privtable.Rows(0)(14))
            f_manage_term = System.Convert.ToString(privtable.Rows(0)(15))
            f_gen_option = System.Convert.ToString(privtable.Rows(0)(16))
            f_aggregate = System.Convert.ToString(privtable.Rows(0)(17))
            f_grading = System.Convert.ToString(privtable.Rows(0)(18))
            f_subject = System.Convert.ToString(privtable.Rows(0)(19))
            f_users = System.Convert.ToString(privtable.Rows(0)(20))
            f_user_groups = System.Convert.ToString(privtable.Rows(0)(21))
            f_acct_view = System.Convert.ToString(privtable.Rows(0)(25))
            f_acct_manage = System.Convert.ToString(privtable.Rows(0)(26))
            f_acct_transactions = System.Convert.ToString(privtable.Rows(0)(27))
        End If
    End Sub

    ''' <summary>
    ''' Writes activity into fCurrentActivity of the tbUserMonitor row for fappuserid.
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)
        'update users current activity
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET " & _
                                      "fCurrentActivity = ? " & _
                                      "WHERE fUserID = ?"
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        ' The order matters: the first value fills the SET marker and the second fills the WHERE
        ' marker.
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("?", If(activity, ""))
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("?", If(fappuserid, ""))
        ' ExecuteNonQuery needs an open connection, unlike Fill, so the connection is opened here
        ' and closed in Finally.
        v11Connection.Open() 'open the database connection

        'execute database update command
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
        v11DataAdapter.UpdateCommand.Parameters.Clear()
    End Sub

    ''' <summary>
    ''' Set by isRegisterMarked when its query throws, so that callers can tell an error apart from
    ''' a False result.
    ''' </summary>
    Private registerCheckFailed As Boolean

    ''' <summary>
    ''' Returns True when tbDailyRegisterSummary has a row for term_code on the day shown in
    ''' datereg. If an error occurs, the catch path reaches End Function and returns False, with
    ''' registerCheckFailed set.
    ''' </summary>
    Public Function isRegisterMarked(ByVal term_code As String, ByVal datereg As DateTimePicker) As Boolean
        registerCheckFailed = False
        Try
            ' The day, month abbreviation and year are joined with dashes, for example day 5 of
            ' month 3 becomes "5-Mar-" followed by the year. The two times then bound that whole
            ' day.
            dateFrom.Value = datereg.Value.Day & "-" & GetMonth(datereg.Value.Month) & "-" & datereg.Value.Year & " 12:00 AM"
            dateTo.Value = datereg.Value.Day & "-" & GetMonth(datereg.Value.Month) & "-" & datereg.Value.Year & " 11:59 PM"
            Dim strSQL As String = "SELECT * FROM tbDailyRegisterSummary WHERE " _
                                & "fTermCode = @fTermCode " _
                                & " and fDateReg >= @FromDate and fDateReg <= @ToDate "

            v11Command = New OleDbCommand(strSQL, v11Connection)
            ' OleDb ignores the @ names and binds by position, so these three must be added in the
            ' order the markers appear.
            v11Command.Parameters.AddWithValue("@fTermCode", term_code)
            v11Command.Parameters.AddWithValue("@FromDate", dateFrom.Value)
            v11Command.Parameters.AddWithValue("@ToDate", dateTo.Value)

            'open db connection 
            v11Connection.Open()

            Dim dr As OleDbDataReader = v11Command.ExecuteReader
            ' Only the presence of a row matters; no column of the summary is read.
            If dr.HasRows Then
                dr.Close()
                v11Connection.Close()
                Return True
            Else
                dr.Close()
                v11Connection.Close()
                Return False
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            ' Set before the message, so the flag is already in place when cmdSave_Click checks it
            ' after this returns.
            registerCheckFailed = True
            MsgBox("" & ex.Message, MsgBoxStyle.Exclamation, "Is Register Marked")
        End Try

    End Function

    ''' <summary>
    ''' Reloads privileges, then either updates an existing register for dateCR or records a new
    ''' one.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        GetUserPriv()   'Find the user's privileges
        ' If the check fails with an error, nothing is saved.
        Dim marked As Boolean = isRegisterMarked(cmbTermCode.Text, dateCR)
        If registerCheckFailed Then Exit Sub
        ' A new register is logged in the user monitor first, and locks and [lock] are reset
        ' before it is written.
        If marked = True Then
            UpdateMarkedRegister()
        Else
            LogUserActivityInMonitor("Mark Class Register")
            locks = 0
            [lock] = False
            PutMarkedRegisterOnRecord()
        End If
    End Sub
    ''' <summary>
    ''' Fills the term and class fields in two steps: tbTerm gives the class code for the chosen
    ''' term, then tbClass gives that class's details.
    ''' </summary>
    Private Sub GetClassTermCordinator()
        Dim class_code As String = ""
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode,fStartDate,fTerm,fEndDate FROM tbTerm" _
                & " WHERE fTermCode= ?"
        FillWithParameters(v11DataAdapter, v11DataSet, cmbTermCode.Text)
        Dim table As DataTable = v11DataSet.Tables(0)
        Dim rows = table.Rows.Count
        If rows = 1 Then
            class_code = System.Convert.ToString(table.Rows(0)(0))
            dateStartTerm.Value = System.Convert.ToDateTime(table.Rows(0)(1))
            cmbTerm.Text = System.Convert.ToString(table.Rows(0)(2))
            dateTermEnd.Value = System.Convert.ToDateTime(table.Rows(0)(3))
        Else
            dateStartTerm.Value = Now()
            dateTermEnd.Value = Now()
            cmbTerm.Text = ""
        End If

        ' If the term was not found, class_code is still empty, so this lookup runs with an empty
        ' code and the class fields are reset unless exactly one row matches.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClass,fClassMaster,fAcademicYear,fAlias FROM tbClass" _
                & " WHERE fClassCode= ?"
        FillWithParameters(v11DataAdapter, v11DataSet, class_code)
        Dim classtable As DataTable = v11DataSet.Tables(0)
        Dim rws = classtable.Rows.Count
        If rws = 1 Then
            cmbClass.Text = System.Convert.ToString(classtable.Rows(0)(0))
            cmdStudentCordinator.Text = System.Convert.ToString(classtable.Rows(0)(1))
            cmbAcademicYear.Text = System.Convert.ToString(classtable.Rows(0)(2))
            cmbAlias.Text = System.Convert.ToString(classtable.Rows(0)(3))
        Else
            cmbClass.Text = ""
            cmdStudentCordinator.Text = "Class Coordinator"
            cmbAcademicYear.Text = ""
            cmbAlias.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Turns a month number into the three-letter name used in the register date strings.
    ''' </summary>
    Public Function GetMonth(ByVal x As Integer) As String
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
            ' Any number outside 1 to 12 gives "Jan".
            Case Else
                Return "Jan"
        End Select
    End Function
    ''' <summary>
    ''' Set by GetCurrentAYnTerm and read by LOAD_TERMCODE as its filter values.
    ''' </summary>
    Private curAY As String
    Private curTerm As String
    ''' <summary>
    ''' Student IDs held in the same order as listboxES_ID.
    ''' </summary>
    Private es_ID() As String
    ' The chosen day as a range, 12:00 AM to 11:59 PM, for the register queries.
    Private dateFrom As New DateTimePicker
    Private dateTo As New DateTimePicker

    Private Sub frmAttendance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both connection strings are set before GetCurrentAYnTerm runs the form's first query.
        v11Connection.ConnectionString = appServer
        LovConnection.ConnectionString = appServer
        ' Sets curAY and curTerm, which LOAD_TERMCODE filters on.
        GetCurrentAYnTerm()
        LOAD_TERMCODE()
        GET_ATTENDANCE_STATUS()
    End Sub

    ''' <summary>
    ''' Fills cmbAll with the statuses of tbStudentAttendanceStatus after its placeholder entry, and
    ''' aStatus with the same statuses for the summary.
    ''' </summary>
    Private Sub GET_ATTENDANCE_STATUS()
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbStudentAttendanceStatus"
            v11DataAdapter.Fill(v11DataSet)
            Dim dt As DataTable = v11DataSet.Tables(0)
            noStatus = dt.Rows.Count
            ' Both arrays match the status count, and with no statuses they are empty arrays.
            ReDim aStatus(noStatus - 1)
            ReDim aStatus_count(noStatus - 1)
            cmbAll.Items.Clear()
            ' Because of this placeholder, aStatus(i) appears at cmbAll index i + 1; for example
            ' aStatus(0) is item 1.
            cmbAll.Items.Add("Attendance Status")
            For i As Integer = 0 To noStatus - 1
                aStatus(i) = System.Convert.ToString(dt.Rows(i)(0))
                cmbAll.Items.Add(aStatus(i))
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DISPLAY_FATHER(ByVal f_id As String)
        ' The seven controls follow the column order of DisplayParent's query: name, profession,
        ' place of work, contact, email, postal address and residential address.
        DisplayParent("tbFather", f_id, txtNameF, cmbProfessionF, txtPlaceWorkF, txtContactF, txtEmailF, txtPostalF, txtResidentialF)
    End Sub

    Private Sub DISPLAY_MOTHER(ByVal m_id As String)
        DisplayParent("tbMother", m_id, txtNameM, cmbProfessionM, txtPlaceWorkM, txtContactM, txtEmailM, txtPostalM, txtResidentialM)
    End Sub

    Private Sub DISPLAY_GUARDIAN(ByVal g_id As String)
        DisplayParent("tbGuardian", g_id, txtNameG, cmbProfessionG, txtPlaceWorkG, txtContactG, txtEmailG, txtPostalG, txtResidentialG)
    End Sub

    ''' <summary>
    ''' Fills one parent tab from the row of the table whose fNo is p_id, in the order of the SELECT
    ''' list; with no such row the tab is cleared.
    ''' </summary>
    Private Sub DisplayParent(ByVal table As String, ByVal p_id As String, ByVal ParamArray fields() As Control)
        Try
            v11DataSet.Reset()
            ' The table name is joined into the SQL text because a parameter cannot name a table.
            ' Only the three fixed names above are passed in.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName,fProfession,fPlaceOfWork,fContact,fEmail,fPostalAddress,fResidentialAddress " _
                & "FROM " & table & " WHERE fNo= ?"
            FillWithParameters(v11DataAdapter, v11DataSet, p_id)
            Dim parent_table As DataTable = v11DataSet.Tables(0)
            ' Control i receives column i, so seven controls are read against the seven selected
            ' columns.
            For i As Integer = 0 To fields.Length - 1
                Dim value As String = ""
                ' When there is not exactly one row, value stays "" and every field is cleared.
                If parent_table.Rows.Count = 1 Then value = System.Convert.ToString(parent_table.Rows(0)(i))
                ' The profession lists are drop-down lists, which show only a text among their items.
                If TypeOf fields(i) Is ComboBox Then
                    CType(fields(i), ComboBox).Items.Clear()
                    CType(fields(i), ComboBox).Items.Add(value)
                End If
                fields(i).Text = value
            Next
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the week of the term that dateCR falls in, counted in whole weeks from the term's
    ''' start, or "Invalid Date Given" when the date is outside the term.
    ''' </summary>
    Private Sub GetCurrentWeek()
        ' Counts whole days between the two dates, ignoring the time of day.
        Dim days As Integer = (dateCR.Value.Date - dateStartTerm.Value.Date).Days
        ' Rejected cases are a date before the start, a date after the term end, or a week index
        ' at or beyond the last item position of cmbWeekNo.
        If days < 0 Or dateCR.Value.Date > dateTermEnd.Value.Date Or days \ 7 + 1 >= cmbWeekNo.Items.Count - 1 Then
            cmbWeekNo.Text = "Invalid Date Given"
        Else
            ' Index 0 is skipped, so day 0 to 6 selects index 1. For example, 10 days after the
            ' start gives 10 \ 7 + 1 = 2.
            cmbWeekNo.SelectedIndex = days \ 7 + 1
        End If
    End Sub

    ''' <summary>Shows the number of weeks from the term's start to its end, a part week counting as one.</summary>
    Private Sub GetTotalWeeks()
        ' Integer division gives full weeks plus one. For example, 84 days gives 84 \ 7 + 1 = 13,
        ' and 85 days also gives 13.
        cmbTotalTermWeeks.Text = CStr((dateTermEnd.Value.Date - dateStartTerm.Value.Date).Days \ 7 + 1)
    End Sub
End Class
