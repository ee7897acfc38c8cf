' Runs the form's startup loading and its response to picking a term, filling combo boxes and text
' boxes from database lookup tables. Most queries share one adapter (v11DataAdapter) and one
' dataset (v11DataSet), which is reset before each fill, so every caller must read Tables(0) right
' after its own Fill and before the next loader runs. Load sets both connection strings, reads the
' current academic year and term, then fills the term, class and option lists. Several loaders
' pass their target through the fields LoadOption_Table and LoadOption_Field, which must be set
' just before LoadAssessmentOptions is called. Text values are placed into SQL with single quotes
' doubled.
Imports System.Data.OleDb
Partial Public Class frmObservation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only acts while cmbAttendance is disabled; it then replaces its text with the count of
    ''' tbDailyRegister rows for the chosen student and term whose status equals forPresent (e.g.
    ''' three matching rows show "3"). A local DataSet is used, so v11DataSet is left untouched.
    ''' forPresent must already be set by GetAttendanceStatus.
    ''' </summary>
    Private Sub GetStudentStatusCount()
        If cmbAttendance.Enabled = False Then
            Dim v11ds As New DataSet
            ' Doubling quotes keeps a value such as O'Brien inside the literal as O''Brien instead
            ' of ending the string early.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbDailyRegister WHERE fStudentID= '" & Replace(cmbStudent.Text, "'", "''") & "' and fTermCode = '" & Replace(cmbTermCode.Text, "'", "''") & "' and fStatus = '" & Replace(forPresent, "'", "''") & "'"
            v11DataAdapter.Fill(v11ds)
            Dim dt As DataTable = v11ds.Tables(0)
            cmbAttendance.Text = CStr(dt.Rows.Count)
        End If
    End Sub
    ''' <summary>
    ''' Order matters: GetCurrentAYnTerm must run before LOAD_TERMCODE, which filters on curAY and
    ''' curTerm, and GetAttendanceStatus supplies forPresent for later attendance counts.
    ''' </summary>
    Private Sub frmObservation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ResizeForm()
        Me.Dock = DockStyle.Fill
        v11Connection.ConnectionString = appServer
        LovConnection.ConnectionString = appServer
        ' Runs outside any Try, so a database error here propagates out of Load.
        GetCurrentAYnTerm()
        LOAD_TERMCODE()
        LOAD_CLASSCODE()
        GET_CLASSNAME()

        GET_ATTITUDE()
        GET_INTEREST()
        GET_CONDUCT()
        GET_REMARKS()
        GET_GRADE_LOV()
        GET_ACHIEVEMENT_LOVE()
        GetAttendanceStatus()
        LogUserFormInMonitor()
        ' Only the exact string "Yes" unlocks the field; any other value, including empty, leaves
        ' ReadOnly as it was.
        If f_manage_stud_info = "Yes" Then
            txtEnrolledNo.ReadOnly = False
        End If
    End Sub
    ''' <summary>
    ''' Exactly one settings row supplies the word counted as present; zero rows or several rows
    ''' fall back to "Present".
    ''' </summary>
    Private Sub GetAttendanceStatus()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT  fAttendanceStatus FROM tbStudentAttendanceSettings"
        v11DataAdapter.Fill(v11DataSet)

        Dim dt As DataTable = v11DataSet.Tables(0)
        If dt.Rows.Count = 1 Then
            forPresent = Convert.ToString(dt.Rows(0).Item(0))
        Else
            forPresent = "Present"
        End If
    End Sub

    ''' <summary>
    ''' Fills cmbGrade from the fNo column, which is why it does not use LoadAssessmentOptions (that
    ''' reads fName); there is no Try, so a query error propagates to Load.
    ''' </summary>
    Private Sub GET_GRADE_LOV()
        LoadOption_Table = "tbGradingSystemKey"
        LoadOption_Field = cmbGrade
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fNo FROM " & LoadOption_Table
        v11DataAdapter.Fill(v11DataSet)

        Dim dt As DataTable = v11DataSet.Tables(0)
        Dim tot_rec As Integer = dt.Rows.Count
        LoadOption_Field.Items.Clear()
        For x As Integer = 0 To tot_rec - 1
            LoadOption_Field.Items.Add(Convert.ToString(dt.Rows(x).Item(0)))
        Next
        ' The blank entry goes last so the user can pick an empty value.
        LoadOption_Field.Items.Add("")
    End Sub
    Private Sub GET_ACHIEVEMENT_LOVE()
        LoadOption_Table = "tbAchievementKey"
        LoadOption_Field = cmbAchievement
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fNo FROM " & LoadOption_Table
        v11DataAdapter.Fill(v11DataSet)

        Dim dt As DataTable = v11DataSet.Tables(0)
        Dim tot_rec As Integer = dt.Rows.Count
        LoadOption_Field.Items.Clear()
        For x As Integer = 0 To tot_rec - 1
            LoadOption_Field.Items.Add(Convert.ToString(dt.Rows(x).Item(0)))
        Next
        LoadOption_Field.Items.Add("")
    End Sub

    ''' <summary>
    ''' LoadOption_Field can be Nothing because LoadAssessmentOptions fills both remark combos for
    ''' tbRemarks and never touches LoadOption_Field in that branch.
    ''' </summary>
    Private Sub GET_REMARKS()
        LoadOption_Table = "tbRemarks"
        LoadOption_Field = Nothing
        LoadAssessmentOptions()
    End Sub

    Private Sub GET_CONDUCT()
        LoadOption_Table = "tbStudentConduct"
        LoadOption_Field = cmbConduct
        LoadAssessmentOptions()
    End Sub
    Private Sub GET_INTEREST()
        LoadOption_Table = "tbSubjectInterest"
        LoadOption_Field = cmbInterest
        LoadAssessmentOptions()
    End Sub
    Private Sub GET_ATTITUDE()
        LoadOption_Table = "tbStudentAttitude"
        LoadOption_Field = cmbAttitude
        LoadAssessmentOptions()
    End Sub
    ''' <summary>
    ''' Reads fName from LoadOption_Table, whose name is concatenated unquoted, so it must be one of
    ''' the fixed table names the GET_ callers assign. Errors are shown in a message box and not
    ''' rethrown, which can leave the target combo cleared or partly filled.
    ''' </summary>
    Private Sub LoadAssessmentOptions()
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM " & LoadOption_Table
            v11DataAdapter.Fill(v11DataSet)
            Dim dt As DataTable = v11DataSet.Tables(0)
            Dim tot_rec As Integer = dt.Rows.Count
            ' The tbRemarks test is an exact string match; any other table name sends the rows to
            ' LoadOption_Field, which then must not be Nothing or a NullReferenceException is
            ' caught and shown.
            If LoadOption_Table = "tbRemarks" Then
                txtTeacherRemarks.Items.Clear()
                txtHeadmasterRemarks.Items.Clear()
            Else
                LoadOption_Field.Items.Clear()
            End If

            For x As Integer = 0 To tot_rec - 1
                If LoadOption_Table = "tbRemarks" Then
                    txtTeacherRemarks.Items.Add(Convert.ToString(dt.Rows(x).Item(0)))
                    txtHeadmasterRemarks.Items.Add(Convert.ToString(dt.Rows(x).Item(0)))
                Else
                    LoadOption_Field.Items.Add(Convert.ToString(dt.Rows(x).Item(0)))
                End If
            Next
            If LoadOption_Table = "tbRemarks" Then
                txtTeacherRemarks.Items.Add("")
                txtHeadmasterRemarks.Items.Add("")
            Else
                LoadOption_Field.Items.Add("")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reuses the shared helper so cmbNextClass gets the fName values of tbClassName plus a blank
    ''' entry.
    ''' </summary>
    Private Sub GET_CLASSNAME()
        LoadOption_Table = "tbClassName"
        LoadOption_Field = cmbNextClass
        LoadAssessmentOptions()
    End Sub
    ''' <summary>
    ''' Lists every fClassCode in tbClass followed by a blank entry; a failure shows a message and
    ''' leaves the list cleared or partial.
    ''' </summary>
    Private Sub LOAD_CLASSCODE()
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode FROM tbClass"
            v11DataAdapter.Fill(v11DataSet)
            Dim dt As DataTable = v11DataSet.Tables(0)
            Dim tot_rec As Integer = dt.Rows.Count

            cmbClassCode.Items.Clear()
            For x As Integer = 0 To tot_rec - 1
                cmbClassCode.Items.Add(Convert.ToString(dt.Rows(x).Item(0)))
            Next
            cmbClassCode.Items.Add("")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Takes the first tbOFFICE row only; with no rows, Rows(0) throws, and since there is no Try
    ''' the exception leaves Load.
    ''' </summary>
    Private Sub GetCurrentAYnTerm()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT f_current_AY,f_current_Term FROM tbOFFICE"
        v11DataAdapter.Fill(v11DataSet)
        Dim dt As DataTable = v11DataSet.Tables(0)
        curAY = Convert.ToString(dt.Rows(0).Item(0))
        curTerm = Convert.ToString(dt.Rows(0).Item(1))

    End Sub
    Private Sub LOAD_TERMCODE()
        Try
            v11DataSet.Reset()
            ' Matches terms whose fTerm equals curTerm and whose fTermName ends with curAY,
            ' because the pattern has a leading % only: with curAY "X", "Term One X" matches but
            ' "X Term One" does not. Only quotes are escaped, so % or _ inside curAY still act as
            ' wildcards.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbTerm where fTerm='" & Replace(curTerm, "'", "''") & "' and fTermName like '%" & Replace(curAY, "'", "''") & "'"
            v11DataAdapter.Fill(v11DataSet)
            Dim dt As DataTable = v11DataSet.Tables(0)
            Dim tot_rec As Integer = dt.Rows.Count

            cmbTermCode.Items.Clear()
            For x As Integer = 0 To tot_rec - 1
                cmbTermCode.Items.Add(Convert.ToString(dt.Rows(x).Item(0)))
            Next
            cmbTermCode.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Centers panel_all in the form. The / gives a Double that VB rounds to even when stored as
    ''' Integer: width 1000 and panel 801 give 99.5, stored as 100. It runs before Dock is set to
    ''' Fill, so it uses the size the form has at that point.
    ''' </summary>
    Private Sub ResizeForm()
        Dim x As Integer = (Me.Width - panel_all.Width) / 2
        Dim y As Integer = (Me.Height - panel_all.Height) / 2
        panel_all.Location = New Point(x, y)
    End Sub
    ''' <summary>
    ''' Records 'Assessment' as the open form for the current user. A missing user row just updates
    ''' zero rows. Finally closes the connection even when the command fails, but the exception
    ''' still reaches the caller.
    ''' </summary>
    Private Sub LogUserFormInMonitor()
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fOpenedForms ='Assessment' WHERE fUserID = '" & Replace(fappuserid, "'", "''") & "'"
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when exactly one tbTerm row matches and its fArchive is neither "Open" nor
    ''' empty; a missing term returns False. As a side effect it stores the value in the archive
    ''' field and resets the shared dataset.
    ''' </summary>
    Public Function isArchive(ByVal tcv As String) As Boolean
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fArchive FROM tbTerm WHERE fTermCode= '" & Replace(tcv, "'", "''") & "'"
        v11DataAdapter.Fill(v11DataSet)
        Dim dt As DataTable = v11DataSet.Tables(0)
        If dt.Rows.Count = 1 Then
            archive = Convert.ToString(dt.Rows(0).Item(0))
        Else
            archive = ""
        End If
        If archive = "Open" Then
            Return False
        ElseIf archive = "" Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' The archive check runs first and exits with Save and Delete disabled before any other state
    ''' is cleared; navigation state is reset next, then the privilege check, then the loads. Any
    ''' exception closes v11Connection if it is open and shows the message.
    ''' </summary>
    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged
        locks = 0
        lock = False
        If isArchive(cmbTermCode.Text) = True Then
            MsgBox("This Class Term has been closed for operations. Contact the administrator for any help.", MsgBoxStyle.Exclamation, "Term closed")
            cmdSave.Enabled = False
            cmdDelete.Enabled = False
            Exit Sub
        Else
            cmdSave.Enabled = True
            cmdDelete.Enabled = True
        End If
        sponsorStud_ID = ""
        cmdBack.Visible = False
        cmdNext.Visible = False
        _recNo = 0
        _n_checker = -1
        lblStudentInfo.Text = "Student Details and Ambition"

        ' f_view_assess is read here before GetUserPriv refreshes the privileges further down, so
        ' this check uses the values loaded earlier.
        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try
            stu_name_cmd = ""
            cmdStudentName.Text = "Subject Details"
            FETCH_TERM_STUDENTS()

            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode,fNoDays,fPromotionClass,fDemotionClass,fNextTermDate,fTerm FROM tbTerm WHERE fTermCode='" & Replace(cmbTermCode.Text, "'", "''") & "'"
            v11DataAdapter.Fill(v11DataSet)

            Dim dt As DataTable = v11DataSet.Tables(0)
            Dim cnt As Integer = dt.Rows.Count
            ' Anything other than exactly one term row clears the term fields and exits, so the
            ' class, subject and observation loads below are skipped.
            If cnt = 1 Then
                cmbClassCode.Text = Convert.ToString(dt.Rows(0).Item(0))
                ' fNoDays seeds both the expected attendance and the attendance combo and is kept
                ' in refreshed_term_days; a non-numeric value or one above 32767 makes
                ' Convert.ToInt16 throw, which the Catch below reports.
                txtExpectedAttendance.Text = Convert.ToInt16(dt.Rows(0).Item(1))
                refreshed_term_days = txtExpectedAttendance.Text
                cmbAttendance.Text = Convert.ToInt16(dt.Rows(0).Item(1))
                txtPromotionClass.Text = Convert.ToString(dt.Rows(0).Item(2))

                txtDemotionClass.Text = Convert.ToString(dt.Rows(0).Item(3))
                ' A null fNextTermDate makes Convert.ToDateTime throw, so the rest of the handler
                ' is skipped and the message is shown.
                dateNextTerm.Value = Convert.ToDateTime(dt.Rows(0).Item(4))
                cmbNextClass.Enabled = False
                txtTerm.Text = Convert.ToString(dt.Rows(0).Item(5))
            Else
                cmbClassCode.Text = ""
                txtExpectedAttendance.Text = ""

                txtPromotionClass.Text = ""
                txtDemotionClass.Text = ""
                dateNextTerm.Value = Now

                txtClass.Clear()
                txtTerm.Clear()
                cmbSelectSubj.Items.Clear()
                Exit Sub
            End If

            v11DataSet.Reset()
            ' Uses the class code just taken from the term row; if the class is not found exactly
            ' once, txtClass and cmbAY keep their earlier values.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClass,fAcademicYear FROM tbClass WHERE fClassCode='" & Replace(cmbClassCode.Text, "'", "''") & "'"
            v11DataAdapter.Fill(v11DataSet)
            Dim dts As DataTable = v11DataSet.Tables(0)
            Dim cnts As Integer = dts.Rows.Count
            If cnts = 1 Then
                txtClass.Text = Convert.ToString(dts.Rows(0).Item(0))
                ex_AcademicYear = Convert.ToString(dts.Rows(0).Item(1))
                cmbAY.Text = ex_AcademicYear
            End If


            picStudent.Image = My.Resources.passpoint

            GetUserPriv()

            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT  fNoSubjects FROM tbTerm WHERE fTermCode = '" & Replace(Trim(cmbTermCode.Text), "'", "''") & "'"
            v11DataAdapter.Fill(v11DataSet)

            Dim dt3 As DataTable = v11DataSet.Tables(0)
            If dt3.Rows.Count = 1 Then
                txtNoSubjects.Text = Convert.ToString(dt3.Rows(0).Item(0))
            Else
                txtNoSubjects.Text = ""
            End If
            ' Subjects are listed and the selection cleared before GetObsDetails and the later
            ' loads run.
            GetTermSubjects()
            cmbSelectSubj.Text = ""
            GetObsDetails()
            NumberOfStudentAssessed()
            GetAttendanceSystem()

        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the whole tbTerm row by column position: index 10 holds the subject count and indexes
    ''' 23 to 34 hold subject names 1 to 12, so the table's column order must not change. A count of
    ''' N adds the first N names, e.g. 3 adds SUBJ_1 to SUBJ_3, then a blank entry. Errors show a
    ''' message titled "Get Term Subjects".
    ''' </summary>
    Private Sub GetTermSubjects()
        Try
            cmbSelectSubj.Items.Clear()
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT *  FROM tbterm WHERE ftermcode= '" & Replace(Trim(cmbTermCode.Text), "'", "''") & "' "
            v11DataAdapter.Fill(v11DataSet)

            Dim no As Integer = 0
            Dim dt3 As DataTable = v11DataSet.Tables(0)
            If dt3.Rows.Count = 1 Then
                ' A count that is not numeric, or a row with fewer than 35 columns, throws here
                ' and reaches the Catch with the list already cleared.
                no = Convert.ToInt16(dt3.Rows(0).Item(10))
                Dim SUBJ_1 As String = Convert.ToString(dt3.Rows(0).Item(23))
                Dim SUBJ_2 As String = Convert.ToString(dt3.Rows(0).Item(24))
                Dim SUBJ_3 As String = Convert.ToString(dt3.Rows(0).Item(25))
                Dim SUBJ_4 As String = Convert.ToString(dt3.Rows(0).Item(26))
                Dim SUBJ_5 As String = Convert.ToString(dt3.Rows(0).Item(27))
                Dim SUBJ_6 As String = Convert.ToString(dt3.Rows(0).Item(28))
                Dim SUBJ_7 As String = Convert.ToString(dt3.Rows(0).Item(29))
                Dim SUBJ_8 As String = Convert.ToString(dt3.Rows(0).Item(30))
                Dim SUBJ_9 As String = Convert.ToString(dt3.Rows(0).Item(31))
                Dim SUBJ_10 As String = Convert.ToString(dt3.Rows(0).Item(32))
                Dim SUBJ_11 As String = Convert.ToString(dt3.Rows(0).Item(33))
                Dim SUBJ_12 As String = Convert.ToString(dt3.Rows(0).Item(34))

                ' A count of 0 or outside 1 to 12 adds no subjects, leaving only the blank entry
                ' added after the ladder.
                If no = 0 Then
                    cmbSelectSubj.Items.Clear()
                ElseIf no = 1 Then
                    cmbSelectSubj.Items.Add(SUBJ_1)

                ElseIf no = 2 Then
                    cmbSelectSubj.Items.Add(SUBJ_1) : cmbSelectSubj.Items.Add(SUBJ_2)
                ElseIf no = 3 Then
                    cmbSelectSubj.Items.Add(SUBJ_1) : cmbSelectSubj.Items.Add(SUBJ_2)
                    cmbSelectSubj.Items.Add(SUBJ_3)
                ElseIf no = 4 Then
                    cmbSelectSubj.Items.Add(SUBJ_1) : cmbSelectSubj.Items.Add(SUBJ_2)
                    cmbSelectSubj.Items.Add(SUBJ_3) : cmbSelectSubj.Items.Add(SUBJ_4)
                ElseIf no = 5 Then
                    cmbSelectSubj.Items.Add(SUBJ_1) : cmbSelectSubj.Items.Add(SUBJ_2)
                    cmbSelectSubj.Items.Add(SUBJ_3) : cmbSelectSubj.Items.Add(SUBJ_4)
                    cmbSelectSubj.Items.Add(SUBJ_5)
                ElseIf no = 6 Then
                    cmbSelectSubj.Items.Add(SUBJ_1) : cmbSelectSubj.Items.Add(SUBJ_2)
                    cmbSelectSubj.Items.Add(SUBJ_3) : cmbSelectSubj.Items.Add(SUBJ_4)
                    cmbSelectSubj.Items.Add(SUBJ_5) : cmbSelectSubj.Items.Add(SUBJ_6)
                ElseIf no = 7 Then
                    cmbSelectSubj.Items.Add(SUBJ_1) : cmbSelectSubj.Items.Add(SUBJ_2)
                    cmbSelectSubj.Items.Add(SUBJ_3) : cmbSelectSubj.Items.Add(SUBJ_4)
                    cmbSelectSubj.Items.Add(SUBJ_5) : cmbSelectSubj.Items.Add(SUBJ_6)
                    cmbSelectSubj.Items.Add(SUBJ_7)
                ElseIf no = 8 Then
                    cmbSelectSubj.Items.Add(SUBJ_1) : cmbSelectSubj.Items.Add(SUBJ_2)
                    cmbSelectSubj.Items.Add(SUBJ_3) : cmbSelectSubj.Items.Add(SUBJ_4)
                    cmbSelectSubj.Items.Add(SUBJ_5) : cmbSelectSubj.Items.Add(SUBJ_6)
                    cmbSelectSubj.Items.Add(SUBJ_7) : cmbSelectSubj.Items.Add(SUBJ_8)
                ElseIf no = 9 Then
                    cmbSelectSubj.Items.Add(SUBJ_1) : cmbSelectSubj.Items.Add(SUBJ_2)
                    cmbSelectSubj.Items.Add(SUBJ_3) : cmbSelectSubj.Items.Add(SUBJ_4)
                    cmbSelectSubj.Items.Add(SUBJ_5) : cmbSelectSubj.Items.Add(SUBJ_6)
                    cmbSelectSubj.Items.Add(SUBJ_7) : cmbSelectSubj.Items.Add(SUBJ_8)
                    cmbSelectSubj.Items.Add(SUBJ_9)
                ElseIf no = 10 Then
                    cmbSelectSubj.Items.Add(SUBJ_1) : cmbSelectSubj.Items.Add(SUBJ_2)
                    cmbSelectSubj.Items.Add(SUBJ_3) : cmbSelectSubj.Items.Add(SUBJ_4)
                    cmbSelectSubj.Items.Add(SUBJ_5) : cmbSelectSubj.Items.Add(SUBJ_6)
                    cmbSelectSubj.Items.Add(SUBJ_7) : cmbSelectSubj.Items.Add(SUBJ_8)
                    cmbSelectSubj.Items.Add(SUBJ_9) : cmbSelectSubj.Items.Add(SUBJ_10)
                ElseIf no = 11 Then
                    cmbSelectSubj.Items.Add(SUBJ_1) : cmbSelectSubj.Items.Add(SUBJ_2)
                    cmbSelectSubj.Items.Add(SUBJ_3) : cmbSelectSubj.Items.Add(SUBJ_4)
                    cmbSelectSubj.Items.Add(SUBJ_5) : cmbSelectSubj.Items.Add(SUBJ_6)
                    cmbSelectSubj.Items.Add(SUBJ_7) : cmbSelectSubj.Items.Add(SUBJ_8)
                    cmbSelectSubj.Items.Add(SUBJ_9) : cmbSelectSubj.Items.Add(SUBJ_10)
                    cmbSelectSubj.Items.Add(SUBJ_11)
                ElseIf no = 12 Then
                    cmbSelectSubj.Items.Add(SUBJ_1) : cmbSelectSubj.Items.Add(SUBJ_2)
                    cmbSelectSubj.Items.Add(SUBJ_3) : cmbSelectSubj.Items.Add(SUBJ_4)
                    cmbSelectSubj.Items.Add(SUBJ_5) : cmbSelectSubj.Items.Add(SUBJ_6)
                    cmbSelectSubj.Items.Add(SUBJ_7) : cmbSelectSubj.Items.Add(SUBJ_8)
                    cmbSelectSubj.Items.Add(SUBJ_9) : cmbSelectSubj.Items.Add(SUBJ_10)
                    cmbSelectSubj.Items.Add(SUBJ_11) : cmbSelectSubj.Items.Add(SUBJ_12)
                End If
            Else
                cmbSelectSubj.Items.Clear()
            End If
            ' The blank entry is added on every path that reaches here, including when no term row
            ' is found.
            cmbSelectSubj.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Term Subjects")
        End Try
    End Sub

    ''' <summary>
    ''' Resolves privileges in two steps: user ID to group, then group to permission flags. If the
    ''' user row is not found exactly once, fusergroup keeps its earlier value and the second query
    ''' uses it. If the group row is not found exactly once, every flag keeps its earlier value.
    ''' </summary>
    Public Sub GetUserPriv()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappusergroup FROM tbApplicationUsers WHERE fappuserid = '" & Replace(fappuserid, "'", "''") & "'"
        v11DataAdapter.Fill(v11DataSet)
        Dim dt As DataTable = v11DataSet.Tables(0)
        If dt.Rows.Count = 1 Then
            fusergroup = Convert.ToString(dt.Rows(0).Item(0))
        End If

        v11DataSet.Reset()
        ' SELECT * is read by position: columns 1 to 21 and 25 to 27 are mapped to flags, and
        ' columns 22 to 24 are not read, so the column order of tbApplicationUserGroups must stay
        ' fixed.
        v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbApplicationUserGroups WHERE fusergroup = '" & Replace(fusergroup, "'", "''") & "'"
        v11DataAdapter.Fill(v11DataSet)
        Dim dt2 As DataTable = v11DataSet.Tables(0)
        If dt2.Rows.Count = 1 Then
            f_desc = Convert.ToString(dt2.Rows(0).Item(1))
            f_view_stud_info = Convert.ToString(dt2.Rows(0).Item(2))
            f_manage_stud_info = Convert.ToString(dt2.Rows(0).Item(3))

            f_view_stud_hist = Convert.ToString(dt2.Rows(0).Item(4))
            f_view_enroll = Convert.ToString(dt2.Rows(0).Item(5))
            f_enroll = Convert.ToString(dt2.Rows(0).Item(6))

            f_disenroll = Convert.ToString(dt2.Rows(0).Item(7))
            f_view_assess = Convert.ToString(dt2.Rows(0).Item(8))
            f_manage_assess = Convert.ToString(dt2.Rows(0).Item(9))
            f_cipher_assess = Convert.ToString(dt2.Rows(0).Item(10))

            f_report = Convert.ToString(dt2.Rows(0).Item(11))
            f_manage_school = Convert.ToString(dt2.Rows(0).Item(12))
            f_select_school = Convert.ToString(dt2.Rows(0).Item(13))

            f_manage_class = Convert.ToString(dt2.Rows(0).Item(14))
            f_manage_term = Convert.ToString(dt2.Rows(0).Item(15))
            f_gen_option = Convert.ToString(dt2.Rows(0).Item(16))

            f_aggregate = Convert.ToString(dt2.Rows(0).Item(17))
            f_grading = Convert.ToString(dt2.Rows(0).Item(18))
            f_subject = Convert.ToString(dt2.Rows(0).Item(19))

            f_users = Convert.ToString(dt2.Rows(0).Item(20))
            f_user_groups = Convert.ToString(dt2.Rows(0).Item(21))

            f_acct_view = Convert.ToString(dt2.Rows(0).Item(25))
            f_acct_manage = Convert.ToString(dt2.Rows(0).Item(26))
            f_acct_transactions = Convert.ToString(dt2.Rows(0).Item(27))

        End If

    End Sub
End Class
