Imports System

Imports Microsoft.VisualBasic
Imports System.Windows.Forms

Imports System.Data
Imports System.Data.OleDb

Partial Public Class frmAssesssmentSBA
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shows the student named in cmbStudent through DISPLAY_STUDENT_DETAILS, then looks up that
    ''' student's enrolment number for the term in cmbTermCode. txtEnrolledNo is written only when
    ''' exactly one enrolment row matches. With no match or several matches it keeps whatever text
    ''' it already had. Any exception is shown in a message box and not passed to the caller.
    ''' </summary>
    Private Sub PerformStudentSearch()
        Dim dt As DataTable
        Dim rowCount As Integer

        Try
            DISPLAY_STUDENT_DETAILS(cmbStudent.Text)

            ' Reset empties the shared v11DataSet, so after Fill, Tables(0) holds this query's
            ' result and not a table left over from an earlier query on the same adapter.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentEnrolledNo FROM tbEnrolledStudent WHERE fStudentNo = ? AND fTermCode = ?"
            ' OLE DB binds "?" placeholders by position, not by name. The AddWithValue calls must
            ' therefore follow the placeholder order, and earlier parameters must be cleared first
            ' or they would shift the binding.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fStudentNo", cmbStudent.Text)
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
            v11DataAdapter.Fill(v11DataSet)
            ' Clearing again after Fill leaves the shared SelectCommand with no stale values for
            ' the next method that reuses it.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            dt = v11DataSet.Tables(0)
            rowCount = dt.Rows.Count

            If (rowCount = 1) Then
                txtEnrolledNo.Text = Convert.ToString(dt.Rows(0)(0))

            End If

        Catch ex As Exception
            MsgBox("Exception - PerformStudentSearch: " + ex.Message, MsgBoxStyle.Exclamation, "Perform Student Search")
        End Try
    End Sub
    ''' <summary>
    ''' locks, [lock] and txtClassScore are reset before the privilege check, so they are cleared
    ''' even when the user is then refused. The search runs only when f_view_assess is exactly
    ''' "Yes", the value GetUserPriv reads from the user's group.
    ''' </summary>
    Private Sub cmbStudent_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbStudent.SelectedIndexChanged
        locks = 0
        [lock] = False
        txtClassScore.Text = ""
        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        PerformStudentSearch()
    End Sub
    ''' <summary>
    ''' Reads the ftype column of the given term into term_grade_type through LovDataAdapter and a
    ''' fresh DataSet, so the shared v11DataSet is left untouched. Only the first row is used. A
    ''' blank or DBNull value becomes "All", because Convert.ToString turns DBNull into an empty
    ''' string. When no term matches, term_grade_type keeps its previous value.
    ''' </summary>
    Private Sub GET_GRADE_SCHEME_TYPE(ByVal tc As String)
        Try
            Dim c As New DataSet
            LovDataAdapter.SelectCommand.CommandText = "SELECT ftype FROM tbTerm where ftermcode = ?"
            LovDataAdapter.SelectCommand.Parameters.Clear()
            ' If(tc, "") sends an empty string instead of Nothing when no term code is given.
            LovDataAdapter.SelectCommand.Parameters.AddWithValue("@ftermcode", If(tc, ""))
            LovDataAdapter.Fill(c)
            LovDataAdapter.SelectCommand.Parameters.Clear()
            Dim dt As DataTable = c.Tables(0)
            Dim rowCount As Integer = dt.Rows.Count
            If rowCount > 0 Then
                term_grade_type = Convert.ToString(dt.Rows(0)(0))
                If term_grade_type = "" Then
                    term_grade_type = "All"
                End If

            End If

        Catch ex As Exception
            MsgBox("Exception - Get Grade Scheme Type: " + ex.Message, MsgBoxStyle.Exclamation, "Get Grade Scheme Type")
        End Try
    End Sub
    ''' <summary>
    ''' The navigation buttons are hidden and both cache counters are zeroed before the privilege
    ''' check. A refused user is therefore left with navigation off. The lov_ values are set before
    ''' ShowDialog so they are in place while the lookup dialog runs.
    ''' </summary>
    Private Sub cmdLookupStudent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLookupStudent.Click
        cmdBack.Visible = False
        cmdNext.Visible = False
        _recNo = 0
        _n_checker = 0

        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        lov_add = False
        lov_type = "Enrolled Student for selected Term"
        lov_Table = "tbEnrolledStudent"
        lov_TermCode = cmbTermCode.Text
        Dim lookup As New me_LOV
        ' If the dialog closes with anything other than OK, cmbStudent is unchanged and Next/Back
        ' stay hidden.
        If lookup.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' _recNo was set to 0 above, so a value above 0 here can only have been set while the
        ' dialog was open. Only in that case are Next/Back shown for walking _studCache, and only
        ' this branch calls PerformStudentSearch directly.
        If _recNo > 0 Then
            cmdNext.Visible = True
            cmdBack.Visible = True
            cmbStudent.Text = lov_ID
            PerformStudentSearch()
        Else
            cmdNext.Visible = False
            cmdBack.Visible = False
            cmbStudent.Text = lov_ID
        End If
        ' Scores are reloaded only when a subject is chosen and chkIsSBA is ticked. fsubjno is the
        ' 1-based position set by the last cmbSelectSubj selection.
        If cmbSelectSubj.Text <> "" Then
            If chkIsSBA.Checked = True Then
                GetSBAScore(cmbTermCode.Text, cmbStudent.Text, fsubjno)
            End If

        End If

    End Sub
    ''' <summary>
    ''' Runs two lookups: the user's group from tbApplicationUsers, then that group's row from
    ''' tbApplicationUserGroups. Columns are read by ordinal, so this depends on the column order of
    ''' tbApplicationUserGroups. If either lookup does not return exactly one row, the matching
    ''' values keep their previous contents. There is no Try block here, so database errors reach
    ''' the caller.
    ''' </summary>
    Public Sub GetUserPriv()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappusergroup FROM tbApplicationUsers WHERE fappuserid = ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fappuserid", If(fappuserid, ""))
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim dt As DataTable = Me.v11DataSet.Tables(0)
        ' When the user row is missing, fusergroup keeps its earlier value, and that value is what
        ' the second query uses.
        If dt.Rows.Count = 1 Then
            fusergroup = Convert.ToString(dt.Rows(0)(0))
        End If

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbApplicationUserGroups WHERE fusergroup = ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fusergroup", If(fusergroup, ""))
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim dt1 As DataTable = Me.v11DataSet.Tables(0)
        ' Ordinal 1 is read as the description and ordinals 2 to 21 as the yes/no flags.
        ' f_view_assess, at ordinal 8, gates every handler in this class.
        If dt1.Rows.Count = 1 Then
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

            ' Ordinals 22 to 24 are not read. The account flags come from ordinals 25 to 27.
            f_acct_view = Convert.ToString(dt1.Rows(0)(25))
            f_acct_manage = Convert.ToString(dt1.Rows(0)(26))
            f_acct_transactions = Convert.ToString(dt1.Rows(0)(27))

        End If

    End Sub
    ''' <summary>
    ''' Writes the given activity text into the current user's tbUserMonitor row. ExecuteNonQuery
    ''' needs an open connection, unlike Fill, which opens and closes one itself, so the connection
    ''' is opened and closed around the call. If no row has the user's ID, the update changes
    ''' nothing and reports no error.
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)
        Try
            v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET " + _
            "fCurrentActivity = ? WHERE fUserID = ?"
            v11DataAdapter.UpdateCommand.Parameters.Clear()
            v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fCurrentActivity", If(activity, ""))
            v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fUserID", If(fappuserid, ""))

            v11Connection.Open()
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            v11Connection.Close()
            v11DataAdapter.UpdateCommand.Parameters.Clear()

        Catch ex As Exception
            ' The connection is closed only if it is still open. Calling Open on a connection that
            ' is already open throws, so leaving it open would break the next call.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Log User Activities")

        End Try
    End Sub
    ''' <summary>
    ''' Returns the English ordinal suffix for a position, judged by its last two digits. The
    ''' leading "0" makes single-digit numbers two characters long, so the Substring call works. For
    ''' example, 3 becomes "03" and gives "rd", 21 becomes "021" and gives "st", and 112 becomes
    ''' "0112", whose last two digits "12" give "th".
    ''' </summary>
    Public Function positionWriter(ByVal position As Integer) As String
        Dim _position As String = "0" & position.ToString
        Dim _size As Integer = _position.Length
        Dim _number As String = _position.Substring((_size - 2), 2)
        Select Case _number
            Case "01"
                Return "st"
            Case "21"
                Return "st"
            Case "31"
                Return "st"
            Case "41"
                Return "st"
            Case "51"
                Return "st"
            Case "61"
                Return "st"
            Case "71"
                Return "st"
            Case "81"
                Return "st"
            Case "91"
                Return "st"
            Case "02"
                Return "nd"
            Case "22"
                Return "nd"
            Case "32"
                Return "nd"
            Case "42"
                Return "nd"
            Case "52"
                Return "nd"
            Case "62"
                Return "nd"
            Case "72"
                Return "nd"
            Case "82"
                Return "nd"
            Case "92"
                Return "nd"
            Case "03"
                Return "rd"
            Case "23"
                Return "rd"
            Case "33"
                Return "rd"
            Case "43"
                Return "rd"
            Case "53"
                Return "rd"
            Case "63"
                Return "rd"
            Case "73"
                Return "rd"
            Case "83"
                Return "rd"
            Case "93"
                Return "rd"
            ' Everything without its own case ends up here, including 11, 12, 13, 00 and 04 to 20.
            ' A negative input such as -1 becomes "0-1", whose last two characters are "-1", so it
            ' also ends up here.
            Case Else
                Return "th"
        End Select
    End Function
    ''' <summary>
    ''' Steps forward through _studCache and wraps to the start. With _recNo at 3, _n_checker goes
    ''' 0, 1, 2, then is set to -1 and incremented back to 0. Only cmbStudent.Text is set here;
    ''' PerformStudentSearch is not called directly.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        locks = 0
        [lock] = False
        Try
            If f_view_assess <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If

            If _n_checker = (_recNo - 1) Then
                _n_checker = -1
            End If

            _n_checker = _n_checker + 1

            cmbStudent.Text = _studCache(_n_checker)
            If cmbSelectSubj.Text <> "" Then
                If chkIsSBA.Checked = True Then
                    GetSBAScore(cmbTermCode.Text, cmbStudent.Text, fsubjno)
                End If

            End If

        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
            cmdLookupTerm.Focus()
        End Try
    End Sub


    ''' <summary>
    ''' Steps backward through _studCache and wraps to the end. With _recNo at 3 and _n_checker at
    ''' 0, the check sets it to 3 and the decrement gives 2, the last index.
    ''' </summary>
    Private Sub cmdBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        locks = 0
        [lock] = False
        Try
            If f_view_assess <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If


            If _n_checker < 1 Then
                _n_checker = _recNo
            End If

            _n_checker = _n_checker - 1

            cmbStudent.Text = _studCache(_n_checker)
            If cmbSelectSubj.Text <> "" Then
                If chkIsSBA.Checked = True Then
                    GetSBAScore(cmbTermCode.Text, cmbStudent.Text, fsubjno)
                End If

            End If
        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
            cmdLookupTerm.Focus()
        End Try
    End Sub


    ''' <summary>
    ''' sponsorStud_ID is set before frmStudents opens modally. An empty student box opens nothing.
    ''' </summary>
    Private Sub cmdStudent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdStudent.Click
        locks = 0
        [lock] = False

        If cmbStudent.Text <> "" Then
            sponsorStud_ID = cmbStudent.Text

            Dim studentsP As New frmStudents
            studentsP.ShowDialog()
        End If

    End Sub
    ''' <summary>
    ''' Has no Handles clause. It reruns the term-selection handler with the same sender and
    ''' arguments.
    ''' </summary>
    Private Sub cmdTerm_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        cmbTermCode_SelectedIndexChanged(sender, e)
    End Sub
    Private Sub cmdeSign_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdeSign.Click
        locks = 0
        [lock] = False
        Dim d As New frmSignature
        d.ShowDialog()
    End Sub
    ''' <summary>
    ''' lov_teacherTC is set before the modal dialog opens, so the current term code is in place
    ''' while it runs.
    ''' </summary>
    Private Sub cmdSubjTeacher_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSubjTeacher.Click
        lov_teacherTC = cmbTermCode.Text
        Dim subjTeacher As New frmSubjTeacher
        subjTeacher.ShowDialog()
    End Sub

    ''' <summary>
    ''' Follows a chain of three lookups: the subject teacher's fEmpID for the subject and term,
    ''' then that employee's fLoginID, then the user's name and stored password into subjTeacherName
    ''' and subjTeacherRawPassword. Each step falls back to an empty string unless exactly one row
    ''' matches, and that empty string is passed on to the next query. The returned login ID can be
    ''' non-empty even when the final user lookup fails and the name is set to "Not found".
    ''' </summary>
    Public Function GetSubjectTeacherID(ByVal subjCodeValue As String, ByVal termCodeValue As String) As String

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fEmpID FROM tbSubjectTeacher WHERE fSubjectCode = ? and fTermCode = ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fSubjectCode", If(subjCodeValue, ""))
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", If(termCodeValue, ""))
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim dt1 As DataTable = Me.v11DataSet.Tables(0)
        Dim EmpID As String = ""
        If dt1.Rows.Count = 1 Then
            EmpID = Convert.ToString(dt1.Rows(0)(0))
        Else
            EmpID = ""
        End If
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fLoginID FROM tbEmployee WHERE fEmpID = ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fEmpID", EmpID)
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim dt2 As DataTable = Me.v11DataSet.Tables(0)
        Dim logInID As String = ""
        If dt2.Rows.Count = 1 Then

            logInID = Convert.ToString(dt2.Rows(0)(0))
        Else
            logInID = ""
        End If

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappusername,fappuserpass FROM tbApplicationUsers WHERE fappuserid = ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fappuserid", logInID)
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim dt As DataTable = Me.v11DataSet.Tables(0)
        If dt.Rows.Count = 1 Then
            subjTeacherName = Convert.ToString(dt.Rows(0)(0))
            subjTeacherRawPassword = Convert.ToString(dt.Rows(0)(1))

        Else

            subjTeacherName = "Not found"
            subjTeacherRawPassword = "nil"

        End If

        Return logInID
    End Function
    ''' <summary>
    ''' Starts with the signed-in user. If fappuserid is listed as an assessment teacher for the
    ''' term in cmbTermCode, which is not termCodeValue, that ID is used as is. Otherwise
    ''' termCodeValue is used to find the term's class code, and that class's fClassMasterID is
    ''' taken as the login ID. Either way, the same user lookup then fills subjTeacherName and
    ''' subjTeacherRawPassword.
    ''' </summary>
    Public Function GetSubjectTeacherID(ByVal termCodeValue As String) As String
        Dim logInID As String = ""
        Dim ds As New DataSet
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappuserid from tbClassTermAssessmentTeachers WHERE fappuserid = ?  and fTermCode = ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fappuserid", If(fappuserid, ""))
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
        v11DataAdapter.Fill(ds)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim dt As DataTable = ds.Tables(0)
        Dim rowCount As Integer = dt.Rows.Count

        If rowCount = 1 Then
            logInID = Convert.ToString(dt.Rows(0)(0))
        Else
            logInID = ""
        End If
        ' The fallback runs only when the first query found no row, or found more than one, for
        ' the signed-in user.
        If logInID = "" Then
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode FROM tbTerm WHERE fTermCode = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", If(termCodeValue, ""))
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim dt1 As DataTable = Me.v11DataSet.Tables(0)
            Dim Classcode As String = ""
            If dt1.Rows.Count = 1 Then
                Classcode = Convert.ToString(dt1.Rows(0)(0))
            Else
                Classcode = ""
            End If
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClassMasterID FROM tbClass WHERE fClassCode = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fClassCode", Classcode)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim dt2 As DataTable = Me.v11DataSet.Tables(0)

            If dt2.Rows.Count = 1 Then

                logInID = Convert.ToString(dt2.Rows(0)(0))
            Else
                logInID = ""
            End If

        End If


        ' An empty login ID from either route falls through to "Not found" and "nil", unless a
        ' user row has an empty ID.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappusername,fappuserpass FROM tbApplicationUsers WHERE fappuserid = ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fappuserid", logInID)
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim dt3 As DataTable = Me.v11DataSet.Tables(0)
        If dt3.Rows.Count = 1 Then
            subjTeacherName = Convert.ToString(dt3.Rows(0)(0))
            subjTeacherRawPassword = Convert.ToString(dt3.Rows(0)(1))

        Else

            subjTeacherName = "Not found"
            subjTeacherRawPassword = "nil"

        End If
        Return logInID
    End Function
    Private Sub cmd1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub


    ''' <summary>
    ''' lov_teacherTC carries the term code, set before the modal examiners dialog opens.
    ''' </summary>
    Private Sub cmdExaminers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdExaminers.Click
        lov_teacherTC = cmbTermCode.Text
        Dim examinerTeacher As New frmClassTermExaminers
        examinerTeacher.ShowDialog()
    End Sub


    ''' <summary>
    ''' Shell.ToggleDesktop hides or restores every open window, not just this form.
    ''' </summary>
    Private Sub picMinimizeForm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picMinimizeForm.Click
        Dim _shell As New Shell32.Shell
        _shell.ToggleDesktop()

        _shell = Nothing
    End Sub

    ''' <summary>
    ''' Prepares SBA entry for the chosen subject. A student must already be selected. Field names
    ''' come from the 1-based list position, so the order of items in cmbSelectSubj must match the
    ''' column numbering. For example, the first item gives "fS1_Part1", "fSubject_1_CS" and fsubjno
    ''' 1.
    ''' </summary>
    Private Sub cmbSelectSubj_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelectSubj.SelectedIndexChanged

        txtExaminer.Text = "- Examiner -"
        txtSubjectTeacher.Text = "- Class Teacher -"

        If cmbStudent.Text = "" Then
            MsgBox("Please select a student to continue.", MsgBoxStyle.Exclamation, "Student")
            cmbSelectSubj.Text = ""
            Exit Sub
        End If

        csfield = "fS" & cmbSelectSubj.SelectedIndex + 1 & "_Part1"

        st_field = "fSubject_" & cmbSelectSubj.SelectedIndex + 1 & "_CS"
        fsubjno = (cmbSelectSubj.SelectedIndex + 1)
        Try
            Dim c As New DataSet
            v11DataAdapter.SelectCommand.CommandText = "SELECT fNo FROM tbSubject WHERE fName = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fName", cmbSelectSubj.Text)
            v11DataAdapter.Fill(c)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim dt As DataTable = c.Tables(0)
            ' GetTermSubjectSBA runs only when exactly one subject matches the name.
            ' DetSubjectTeacher and DetSubjectSBA run below whether or not a code was found.
            If dt.Rows.Count = 1 Then
                lblSubjectCode.Text = Convert.ToString(dt.Rows(0)(0))
                GetTermSubjectSBA(lblSubjectCode.Text)

            Else

                lblSubjectCode.Text = ""

            End If

        Catch ex As Exception
            MsgBox("Exception - Find Subject Code: " + ex.Message, MsgBoxStyle.Exclamation, "Find Subject Code")
        End Try

        DetSubjectTeacher(cmbSelectSubj.SelectedIndex + 1)
        DetSubjectSBA(cmbSelectSubj.SelectedIndex + 1)
        '--- Check Login
        Dim pwd As New frmPassword
        ' The password dialog is modal, and its answer is read from tempPass after it closes. A
        ' mismatch hides panel_SBA, shows cmdImportSBA and returns before any access check or
        ' score load.
        pwd.ShowDialog()
        pwd.Dispose()
        If tempPass <> Decode_Password(fappuserpass) Then
            panel_SBA.Visible = False
            cmdImportSBA.Visible = True
            Exit Sub
        End If

        ' chkSubjTeacher decides which login the current user is compared with: classTeacherLogin
        ' when it is unticked, classSubjectTeacherLogin when it is ticked. Both branches then try
        ' the same order: matching teacher, then class-term examiner, then a user with
        ' f_manage_term. This handler only ever hides panel_SBA, and only when goDisplay is False;
        ' it never makes the panel visible.
        If chkSubjTeacher.Checked = False Then
            If fappuserid = classTeacherLogin Then
                If goDisplay = False Then
                    panel_SBA.Visible = False
                End If
            Else '--- Class Term Examiners - Level Access ---

                If CheckIfClassExaminer(fappuserid) = True Then
                    txtExaminer.Text = "Examiner : " & fappusername

                    If goDisplay = False Then
                        panel_SBA.Visible = False
                    End If
                Else
                    If f_manage_term = "Yes" Then
                        If goDisplay = False Then
                            panel_SBA.Visible = False
                        Else
                            txtExaminer.Text = "Term Managing User"
                        End If

                    Else
                        ' A user who passes none of the three checks is refused here. CheckTR_Set
                        ' and the score load are skipped.
                        MsgBox("This teacher is not permitted to enter selected student's subject SBA Scores.", MsgBoxStyle.Exclamation, "Not permitted")
                        panel_SBA.Visible = False
                        Exit Sub
                    End If

                End If


            End If
        Else

            If fappuserid = classSubjectTeacherLogin Then
                If goDisplay = False Then
                    panel_SBA.Visible = False
                End If
            Else '--- Class Term Examiners - Level Access ---

                If CheckIfClassExaminer(fappuserid) = True Then
                    txtExaminer.Text = "Examiner : " & fappusername

                    If goDisplay = False Then
                        panel_SBA.Visible = False
                    End If
                Else
                    If f_manage_term = "Yes" Then
                        If goDisplay = False Then
                            panel_SBA.Visible = False
                        Else
                            txtExaminer.Text = "Term Managing User"
                        End If


                    Else
                        MsgBox("This teacher is not permitted to enter selected student's subject SBA Scores.", MsgBoxStyle.Exclamation, "Not permitted")
                        panel_SBA.Visible = False
                        Exit Sub
                    End If

                End If


            End If

        End If

        ' Reached by every permitted path, including those that have just hidden panel_SBA. The
        ' term check runs before the scores for the selected student and subject are loaded.
        Call CheckTR_Set(cmbTermCode.Text)
        If cmbSelectSubj.Text <> "" Then
            If chkIsSBA.Checked = True Then
                GetSBAScore(cmbTermCode.Text, cmbStudent.Text, fsubjno)
            End If

        End If


    End Sub
    ''' <summary>
    ''' Returns True when any row lists the user as an assessment teacher for the term in
    ''' cmbTermCode. If an exception is caught, a message is shown and the function returns False,
    ''' the default value of its Boolean result.
    ''' </summary>
    Public Function CheckIfClassExaminer(ByVal userID As String) As Boolean

        Try
            Dim ds As New DataSet
            v11DataAdapter.SelectCommand.CommandText = "SELECT  fappuserid  FROM tbClassTermAssessmentTeachers WHERE fappuserid = ? and fTermCode = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fappuserid", If(userID, ""))
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
            v11DataAdapter.Fill(ds)
            v11DataAdapter.SelectCommand.Parameters.Clear()

            Dim dt As DataTable = ds.Tables(0)
            Dim rowCount As Integer = dt.Rows.Count
            If rowCount > 0 Then
                CheckIfClassExaminer = True
            Else
                CheckIfClassExaminer = False

            End If

        Catch ex As Exception
            MsgBox("Exception - Check if Examiner: " + ex.Message, MsgBoxStyle.Exclamation, "Check if Examiner")

        End Try
    End Function

End Class
