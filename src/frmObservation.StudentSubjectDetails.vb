' Form code that picks a term and one of its enrolled students, then fills the observation screen
' from the database. It reads a student's profile, parents' names and photo, the enrolment number,
' the saved term observation and the responsible teacher. Most queries share the form-wide
' v11DataAdapter and v11DataSet, so each query resets the set and clears the parameters before
' refilling, and reads its own rows before the next query runs. Choosing a student drives the
' chain: PerformStudentSearch first sets txtEnrolledNo, and GetObsDetails then uses that value.
' The lookup buttons pass their settings through shared lov_* fields before opening me_LOV, and
' read its result back from lov_ID or lov_Name.
Imports System.IO
Imports System.Data.OleDb

Partial Public Class frmObservation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the students enrolled in the term typed in cmbTermCode into cmbStudent, and copies
    ''' their student numbers into myStudID in the same order as the combo items. It also records
    ''' the count in noEStudents, n, xstud and txtNoStudents. With no rows, ReDim to an upper bound
    ''' of -1 leaves myStudID as an empty array and the combo stays empty.
    ''' </summary>
    Private Sub FETCH_TERM_STUDENTS()
        Dim Studenttable As DataTable
        Dim Studentview As DataView


        Try

            ' Clear old items first so a term change never mixes students from two terms.
            Me.cmbStudent.Items.Clear()
            ' Reset drops earlier tables so Tables(0) below is the result of this query only.
            v11DataSet.Reset()

            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo, fStudentName, fTermCode FROM tbEnrolledStudent WHERE fTermCode=?"
            ' OleDb binds "?" placeholders by position, not by name, so stale parameters from an
            ' earlier query must go before this one is added.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", Me.cmbTermCode.Text)
            v11DataAdapter.Fill(v11DataSet)
            ' Clearing after the fill leaves the shared adapter with no parameters for the next
            ' caller.
            v11DataAdapter.SelectCommand.Parameters.Clear()

            Studenttable = v11DataSet.Tables(0)
            Studentview = New DataView(Studenttable)


            ' The view has no filter, so its Count equals the table's row count; example: three
            ' enrolled rows give 3 in the text box and myStudID(0..2).
            noEStudents = Studentview.Count
            n = noEStudents
            Me.txtNoStudents.Text = noEStudents
            xstud = n
            ReDim myStudID(n - 1)

            Dim SmtUiChecker As Integer


            If noEStudents > 0 Then
                For SmtUiChecker = 0 To noEStudents - 1
                    ' Item(0) is fStudentNo, so the combo shows student numbers, not names.
                    Me.cmbStudent.Items.Add(Convert.ToString(Studenttable.Rows(SmtUiChecker).Item(0)))
                    myStudID(SmtUiChecker) = Convert.ToString(Studenttable.Rows(SmtUiChecker).Item(0))

                Next

                Exit Sub

            End If

        Catch ex As Exception
            ' On any failure, the shared connection is closed if the fill left it open, and the
            ' error is shown; the combo keeps whatever items were added before the error.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fetch Term Students")

        End Try

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click

        ' Only users whose f_view_assess flag is exactly "Yes" may pick a term; any other value,
        ' including empty, stops here.
        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        ' lov_add False opens the list for picking only; lov_type and lov_Table tell me_LOV which
        ' list to show.
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The empty branch means the picked term code is added to the combo only when it is
        ' missing, so repeated picks do not duplicate entries.
        If Me.cmbTermCode.Items.Contains(lov_ID) Then

        Else
            Me.cmbTermCode.Items.Add(lov_ID)
        End If
        Me.cmbTermCode.Text = lov_ID

    End Sub

    Private Sub cmdLookupStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupStudent.Click

        ' Navigation is hidden and both counters are zeroed before the privilege check, so even a
        ' refused user leaves with the buttons hidden.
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
        ' Passing the current term lets the list be limited to students enrolled in that term.
        lov_TermCode = Me.cmbTermCode.Text
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' _recNo was zeroed above, so only a value set while the dialog was open can make it
        ' positive and show the Back and Next buttons.
        If (_recNo > 0) Then
            cmdNext.Visible = True
            cmdBack.Visible = True
            Me.cmbStudent.Text = lov_ID
        Else
            cmdNext.Visible = False
            cmdBack.Visible = False
            Me.cmbStudent.Text = lov_ID
        End If


    End Sub

    ''' <summary>
    ''' Shows the student numbered s in the heading and as a short sentence in lblStudentInfo, then
    ''' loads the photo. Errors are reported in a message box, and the function returns "Good" in
    ''' every case, so callers cannot use the return value to detect failure.
    ''' </summary>
    Public Function DISPLAY_STUDENT_DETAILS(ByVal s As String) As String

        Dim s_gender As String
        Dim s_dob As Date
        Dim s_age As String
        Dim s_previous_school As String
        Dim s_maternal As String
        Dim s_paternal As String
        Dim s_guardian As String

        Try

            v11DataSet.Reset()

            v11DataAdapter.SelectCommand.CommandText = "SELECT fGender,fDOB,fPreviousSchool,fMaternal,fPaternal,fGuardian,fFullName FROM tbStudent WHERE fStudentNo= ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@StudentNo", s)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()

            Dim StudTable As DataTable = v11DataSet.Tables(0)

            ' Anything but exactly one match, zero or duplicates, is treated as no student.
            If StudTable.Rows.Count = 1 Then

                s_gender = Convert.ToString(StudTable.Rows(0).Item(0))
                ' Convert.ToDateTime throws on a DBNull birth date, so a missing date jumps to the
                ' catch and the picture step is skipped.
                s_dob = Convert.ToDateTime(StudTable.Rows(0).Item(1))
                s_previous_school = Convert.ToString(StudTable.Rows(0).Item(2))
                s_maternal = Convert.ToString(StudTable.Rows(0).Item(3))
                s_paternal = Convert.ToString(StudTable.Rows(0).Item(4))
                s_guardian = Convert.ToString(StudTable.Rows(0).Item(5))
                ' The full name goes to the shared stu_name_cmd rather than a local, so other
                ' members of the form can read it.
                stu_name_cmd = Convert.ToString(StudTable.Rows(0).Item(6))

                ' A non-zero _recNo means a search result list is being browsed, and _n_checker is
                ' zero-based. Example: _n_checker 2 and _recNo 5 give "[ 3 of 5 ]".
                If _recNo <> 0 Then
                    cmdStudentName.Text = stu_name_cmd & " :: Searched for : [" & _studTitle & "] [ " & _n_checker + 1 & " of " & _recNo & " ]"
                Else
                    cmdStudentName.Text = "Subject Details :: " & stu_name_cmd
                End If



                ' Age counts only calendar years, current year minus birth year, with no check on
                ' whether the birthday has passed. Example: a difference of 7 gives "7 years", and
                ' 0 or 1 takes the singular "year".
                Dim year As Int16 = Now.Year - s_dob.Year
                If year <= 1 Then
                    s_age = year & " year"
                Else
                    s_age = year & " years"
                End If

                'gender
                Dim gender = "gender protected"
                ' Values other than exactly "Male" or "Female", including empty, keep the neutral
                ' wording.
                If s_gender = "Male" Then
                    gender = "boy"
                ElseIf s_gender = "Female" Then
                    gender = "girl"
                End If

                ' All student fields were copied out above because this call resets v11DataSet and
                ' would discard the student table. It fills mother_name and father_name, which the
                ' next line reads.
                GetMotherFatherGuardianNames(s_maternal, s_paternal, s_guardian)

                lblStudentInfo.Text = "I am a " & gender & " of " & s_age & " old. My role models are my parents namely " & mother_name & " and " & father_name & "." & vbNewLine
                ' student_ambition is used as it is; nothing here sets it.
                lblStudentInfo.Text += student_ambition + vbNewLine
                lblStudentInfo.Text += "Please, confirm my picture. Thank you."
            Else

                lblStudentInfo.Text = "No Student selected..."

            End If

            ' The photo is looked up by the combo text rather than s; from PerformStudentSearch
            ' the two are the same value.
            FindStudentPicture(Me.cmbStudent.Text)


        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()

            End If
            MsgBox(ex.Message)
        End Try

        Return "Good"

    End Function

    ''' <summary>
    ''' Shows the student's photo from the fpicturepath column, which holds image bytes rather than
    ''' a path. It uses its own OleDbConnection built from appServer instead of the shared adapter,
    ''' so it does not disturb v11DataSet.
    ''' </summary>
    Private Sub FindStudentPicture(ByVal stud_id As String)

        Dim Connection As New OleDbConnection
        Try
            Connection.ConnectionString = appServer
            Connection.Open()

            Dim output As New MemoryStream 'created for holding Db data
            Dim data As New OleDbDataAdapter("SELECT fpicturepath FROM tbstudent  WHERE fstudentno=?", Connection)
            data.SelectCommand.Parameters.AddWithValue("@StudentNo", stud_id)
            Dim table As New DataTable
            data.Fill(table) 'fills data into table
            Dim img() As Byte

            If table.Rows.Count > 0 Then 'checks if there is a data available in db

                ' The placeholder is set first, so a found student with a null picture column
                ' still shows it. If no row is found, the previous student's image stays in place.
                picStudent.Image = My.Resources.passpoint

                If Not IsDBNull(table.Rows(0)("fpicturepath")) Then
                    img = table.Rows(0)("fpicturepath") 'load image data from db into binary array
                    ' The bytes are copied one by one into the memory stream, and Image.FromStream
                    ' then decodes them.
                    For Each b As Byte In img 'for each byte in array
                        output.WriteByte(b) 'write the byte to the memorystream
                    Next
                    picStudent.Image = Image.FromStream(output) 'display image
                End If

            End If

            Connection.Close()


        Catch ex As Exception
            ' Any failure, including bytes that are not a valid image, closes the connection and
            ' restores the placeholder picture.
            Connection.Close()
            picStudent.Image = My.Resources.passpoint
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Looks up the mother, father and guardian names by their numbers into the shared fields
    ''' mother_name, father_name and guardian_name. Each lookup has its own Try with an empty Catch,
    ''' so one failing query does not stop the others. A failed lookup leaves its field with
    ''' whatever value it already had.
    ''' </summary>
    Private Sub GetMotherFatherGuardianNames(ByVal m_id As String, ByVal f_id As String, ByVal g_id As String)

        Dim s_a As String
        Dim s_b As String


        'get Mother's Name
        Try

            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbMother WHERE fNo= ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@No", m_id)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim StudTable As DataTable = v11DataSet.Tables(0)

            ' Exactly one row is needed; none or several blank the name, so the caller's sentence
            ' then shows an empty name.
            If StudTable.Rows.Count = 1 Then

                s_a = Convert.ToString(StudTable.Rows(0).Item(0))
                mother_name = s_a

            Else

                mother_name = ""

            End If

        Catch ex As Exception
        End Try

        'get Father's Name
        Try

            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbFather WHERE fNo= ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@No", f_id)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim StudTable As DataTable = v11DataSet.Tables(0)

            If StudTable.Rows.Count = 1 Then

                s_b = Convert.ToString(StudTable.Rows(0).Item(0))
                father_name = s_b

            Else

                father_name = ""

            End If

        Catch ex As Exception
        End Try


        'Get Guardian's Name

        Try

            Dim s_c As String
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbGuardian WHERE fNo= ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@No", g_id)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim StudTable As DataTable = v11DataSet.Tables(0)

            If StudTable.Rows.Count = 1 Then

                s_c = Convert.ToString(StudTable.Rows(0).Item(0))
                guardian_name = s_c

            Else

                guardian_name = ""

            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Shows the student details, then finds the enrolment number for the selected student and
    ''' term. This must run before GetObsDetails, which filters on txtEnrolledNo.
    ''' </summary>
    Private Sub PerformStudentSearch()

        Try

            Dim searchTable As DataTable
            Dim searchView As DataView
            Dim no_student_rows As Integer
            ' This runs first and resets v11DataSet itself; the reset below then starts the
            ' enrolment query fresh.
            DISPLAY_STUDENT_DETAILS(Me.cmbStudent.Text)


            v11DataSet.Reset()
            ' Two positional placeholders, so the parameters must be added in the order StudentNo
            ' then TermCode.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentEnrolledNo FROM tbEnrolledStudent WHERE fStudentNo =? AND fTermCode=?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@StudentNo", Me.cmbStudent.Text)
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", Me.cmbTermCode.Text)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            searchTable = v11DataSet.Tables(0)
            searchView = New DataView(searchTable)
            no_student_rows = searchView.Count

            ' Only exactly one match updates txtEnrolledNo; otherwise the box keeps whatever it
            ' held before.
            If no_student_rows = 1 Then
                txtEnrolledNo.Text = Convert.ToString(searchTable.Rows(0).Item(0))
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Perform Student Search")
        End Try


    End Sub

    ''' <summary>
    ''' Main refresh when a student is picked: checks privilege, clears the subject entry fields,
    ''' then runs the lookups in dependency order. Details and enrolment come first, then teacher,
    ''' observation, counts and, when enabled, attendance status.
    ''' </summary>
    Private Sub cmbStudent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStudent.SelectedIndexChanged

        ' The lock state is cleared before the privilege check, so it is reset even when the user
        ' is refused.
        locks = 0
        lock = False

        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        cmbSelectSubj.Text = ""
        cmbGrade.Text = ""
        txtObs.Text = ""

        PerformStudentSearch()

        ' txtTerm is read after PerformStudentSearch; for terms "One" and "Two" the promotion box
        ' shows "Terminal". GetObsDetails runs later and overwrites it with the saved value, or
        ' with empty text when no record exists.
        If txtTerm.Text = "One" OrElse txtTerm.Text = "Two" Then
            Me.cmbPromoted.Text = "Terminal"
        End If

        'get subject teacher's login id
        subjTeacherLoginID = GetSubjectTeacherID(Me.cmbTermCode.Text)

        'get observation details
        GetObsDetails()

        'count number of student assessed
        NumberOfStudentAssessed()

        'auto attendance system
        If autoAttendanceSystem = "Yes" Then
            GetStudentStatusCount()
        End If

    End Sub

    ''' <summary>
    ''' Loads this student's saved term observation into the form fields. It uses LovDataAdapter
    ''' with a new local DataSet, so the shared v11DataSet is left as it is.
    ''' </summary>
    Private Sub GetObsDetails()

        Dim sTable As DataTable
        Dim sView As DataView
        Dim no_students As Integer

        Dim Ds As New DataSet

        Try

            ' SELECT * with ordinal reads below ties this code to the column order of tbTermObs:
            ' items 4, 7 to 10 and 12 to 25 map to specific controls. Adding or reordering columns
            ' would shift every value.
            LovDataAdapter.SelectCommand.CommandText = "SELECT * FROM tbTermObs WHERE fStudentNo=? AND fTermCode =? and fStudentEnrolledNo =?"
            LovDataAdapter.SelectCommand.Parameters.Clear()
            LovDataAdapter.SelectCommand.Parameters.AddWithValue("@StudentNo", Me.cmbStudent.Text)
            LovDataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", Me.cmbTermCode.Text)
            LovDataAdapter.SelectCommand.Parameters.AddWithValue("@StudentEnrolledNo", Me.txtEnrolledNo.Text)
            LovDataAdapter.Fill(Ds)
            LovDataAdapter.SelectCommand.Parameters.Clear()

            sTable = Ds.Tables(0)
            sView = New DataView(sTable)

            no_students = sView.Count
            ' Only a single matching record is shown; zero or duplicate records clear every field
            ' instead.
            If no_students = 1 Then

                Me.cmbAttendance.Text = Convert.ToString(sTable.Rows(0).Item(4))
                Me.cmbNextClass.Text = Convert.ToString(sTable.Rows(0).Item(7))
                Me.txtUserID.Text = Convert.ToString(sTable.Rows(0).Item(8))
                dateCreated.Value = Convert.ToDateTime(sTable.Rows(0).Item(9))
                timeCreated.Value = Convert.ToDateTime(sTable.Rows(0).Item(10))
                cmbAchievement.Text = Convert.ToString(sTable.Rows(0).Item(12))
                dateObs.Value = Convert.ToDateTime(sTable.Rows(0).Item(13))
                timeObs.Value = Convert.ToDateTime(sTable.Rows(0).Item(14))
                txtLocation.Text = Convert.ToString(sTable.Rows(0).Item(15))
                txtClassroomSetting.Text = Convert.ToString(sTable.Rows(0).Item(16))
                txtObservation.Text = Convert.ToString(sTable.Rows(0).Item(17))
                txtSpecial.Text = Convert.ToString(sTable.Rows(0).Item(18))
                txtPrediction.Text = Convert.ToString(sTable.Rows(0).Item(19))
                cmbConduct.Text = Convert.ToString(sTable.Rows(0).Item(20))
                cmbAttitude.Text = Convert.ToString(sTable.Rows(0).Item(21))
                cmbInterest.Text = Convert.ToString(sTable.Rows(0).Item(22))
                txtTeacherRemarks.Text = Convert.ToString(sTable.Rows(0).Item(23))
                txtHeadmasterRemarks.Text = Convert.ToString(sTable.Rows(0).Item(24))
                cmbPromoted.Text = Convert.ToString(sTable.Rows(0).Item(25))

            Else
                'clear the data

                Me.cmbAttendance.Text = ""
                Me.cmbNextClass.Text = ""
                Me.txtUserID.Text = ""
                dateCreated.Text = ""
                timeCreated.Text = ""
                cmbAchievement.Text = ""
                dateObs.Text = ""
                timeObs.Text = ""
                txtLocation.Text = ""
                txtClassroomSetting.Text = ""
                txtObservation.Text = ""
                txtSpecial.Text = ""
                txtPrediction.Text = ""
                cmbConduct.Text = ""
                cmbAttitude.Text = ""
                cmbInterest.Text = ""
                txtTeacherRemarks.Text = ""
                txtHeadmasterRemarks.Text = ""
                cmbPromoted.Text = ""


            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Observation Details")
        End Try


    End Sub

    ''' <summary>
    ''' Finds the login id of the teacher responsible for the term and stores that user's name and
    ''' password column in subjTeacherName and subjTeacherRawPassword. If the logged-in user
    ''' fappuserid is listed as an assessment teacher for the term, that id is used; otherwise the
    ''' class master of the term's class is used. Any exception is swallowed, and the id found so
    ''' far, possibly empty, is returned.
    ''' </summary>
    Public Function GetSubjectTeacherID(ByVal termCodeValue As String) As String
        Dim STable As DataTable '- for storing data 
        Dim SView As DataView '- searching purposes
        Dim no_subj_teacher As Integer

        Dim STable2 As DataTable
        Dim klassCode As String

        Dim subTeacherLoginID As String = ""
        Dim Ds As New DataSet

        Dim subjTeacherTable As DataTable
        Dim subjTeacherView As DataTable


        Try


            ' The first query reads the term from cmbTermCode rather than termCodeValue; the only
            ' caller here passes that same text.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fappuserid from tbClassTermAssessmentTeachers WHERE fappuserid =?  and fTermCode =?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@AppUserID", fappuserid)
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", Me.cmbTermCode.Text)
            v11DataAdapter.Fill(Ds)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            STable = Ds.Tables(0)
            SView = New DataView(STable)
            no_subj_teacher = SView.Count
            If no_subj_teacher = 1 Then
                subTeacherLoginID = Convert.ToString(STable.Rows(0).Item(0))
            Else
                subTeacherLoginID = ""
            End If


            ' Fallback path: term leads to its class code, and the class code leads to
            ' fClassMasterID. An empty or unmatched class code ends with an empty id.
            If subTeacherLoginID = "" Then


                'get term class , with the Term Code..
                v11DataSet.Reset()
                v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode FROM tbTerm WHERE fTermCode= ?"
                v11DataAdapter.SelectCommand.Parameters.Clear()
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", termCodeValue)
                v11DataAdapter.Fill(v11DataSet)
                v11DataAdapter.SelectCommand.Parameters.Clear()
                STable2 = v11DataSet.Tables(0)

                klassCode = ""
                If STable2.Rows.Count = 1 Then
                    klassCode = Convert.ToString(STable2.Rows(0).Item(0))
                Else
                    klassCode = ""
                End If

                'get Class Subject Teacher Name

                v11DataSet.Reset()
                v11DataAdapter.SelectCommand.CommandText = "SELECT fClassMasterID FROM tbClass WHERE fClassCode= ?"
                v11DataAdapter.SelectCommand.Parameters.Clear()
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("@ClassCode", klassCode)
                v11DataAdapter.Fill(v11DataSet)
                v11DataAdapter.SelectCommand.Parameters.Clear()
                subjTeacherTable = v11DataSet.Tables(0)

                If subjTeacherTable.Rows.Count = 1 Then
                    subTeacherLoginID = Convert.ToString(subjTeacherTable.Rows(0).Item(0))

                Else
                    subTeacherLoginID = ""

                End If
            End If


            ' Runs for both paths, and also with an empty id, which normally matches no user and
            ' gives the "Not found" and "nil" values.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fappusername,fappuserpass FROM tbApplicationUsers WHERE fappuserid = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@AppUserID", subTeacherLoginID)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            subjTeacherView = v11DataSet.Tables(0)

            If subjTeacherView.Rows.Count = 1 Then
                subjTeacherName = Convert.ToString(subjTeacherView.Rows(0).Item(0))
                subjTeacherRawPassword = Convert.ToString(subjTeacherView.Rows(0).Item(1))
            Else
                subjTeacherName = "Not found"
                subjTeacherRawPassword = "nil"
            End If

            Return subTeacherLoginID


        Catch ex As Exception

        End Try

        Return subTeacherLoginID

    End Function

    ''' <summary>
    ''' The term goes through the shared lov_teacherTC field because frmSubjTeacher is opened
    ''' without arguments.
    ''' </summary>
    Private Sub cmdSubjTeacher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubjTeacher.Click
        lov_teacherTC = Me.cmbTermCode.Text
        Dim SmtSTeacher As New frmSubjTeacher
        SmtSTeacher.ShowDialog()
    End Sub

    Private Sub cmdeSign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdeSign.Click
        ' Clears the same lock state as picking a student before the signature dialog opens.
        locks = 0
        lock = False

        Dim SmtSign As New frmSignature
        SmtSign.ShowDialog()
    End Sub

    Private Sub cmdSubjObs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSubjObs.Click
        Dim Smt As New frmTermSubjectObs
        Smt.Show()
    End Sub

    ''' <summary>
    ''' Resolves the chosen subject name to its code in lblSubjectCode, then refreshes the
    ''' observation grid. Without a selected student, the subject choice is cleared and nothing is
    ''' queried.
    ''' </summary>
    Private Sub cmbSelectSubj_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelectSubj.SelectedIndexChanged
        If Me.cmbStudent.Text = "" Then
            cmbSelectSubj.Text = ""
            Exit Sub
        End If

        txtObs.Clear()
        Try
            Dim subTable As DataTable
            Dim subView As DataView
            Dim subDs As New DataSet

            v11DataAdapter.SelectCommand.CommandText = "SELECT fNo FROM tbSubject WHERE fName= ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@Name", Me.cmbSelectSubj.Text)
            v11DataAdapter.Fill(subDs)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            subTable = subDs.Tables(0)
            subView = New DataView(subTable)

            lblSubjectCode.Text = ""
            ' Names that match several subjects, or none, leave the code empty, and
            ' GetTermSubjectObs then lists all subjects' observations for the term.
            If subView.Count = 1 Then
                lblSubjectCode.Text = Convert.ToString(subTable.Rows(0).Item(0))
            Else
                lblSubjectCode.Text = ""
            End If

            GetTermSubjectObs()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find Subject Code")
        End Try

    End Sub

    ''' <summary>
    ''' Fills dgviewer through BS with the term's subject observations, for one subject when
    ''' lblSubjectCode has a code, otherwise for any subject.
    ''' </summary>
    Private Sub GetTermSubjectObs()

        Dim oTable As DataTable


        Dim choiceNo As String

        Try
            choiceNo = ""
            If Me.cmbSelectSubj.Text = "" Then
                lblSubjectCode.Text = ""
            End If

            ' Parameters are cleared before the subject code is added because it must be the first
            ' positional "?" in the SQL built below, ahead of the term code.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            If lblSubjectCode.Text = "" Then
                ' LIKE '%' matches every non-null subject code, so no parameter is added on this
                ' branch and only the term placeholder remains.
                choiceNo = " like '%' "
            Else
                choiceNo = " = ? "
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("@SubjectCode", lblSubjectCode.Text)
            End If

            Dim oDs As New DataSet
            v11DataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID] ,fObservation as [Observation] FROM tbTermSubjectObs WHERE fSubjectCode " & choiceNo & " and fTermCode = ?"
            ' Trim keeps stray spaces in the combo text from causing a mismatch on the term code.
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", Trim(cmbTermCode.Text))
            v11DataAdapter.Fill(oDs)
            v11DataAdapter.SelectCommand.Parameters.Clear()

            oTable = oDs.Tables(0)
            BS.DataSource = oTable
            dgviewer.DataSource = BS

            ' With no subject name, the grid is emptied even though the query ran, so an empty
            ' subject choice shows nothing.
            If Me.cmbSelectSubj.Text = "" Then
                dgviewer.DataSource = Nothing
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Term Subject Observation Details")
        End Try


    End Sub

    ''' <summary>
    ''' lov_add True lets the user add new entries in the list dialog; the chosen name is added to
    ''' the combo if missing and then selected. The attitude and interest lookups below follow the
    ''' same pattern.
    ''' </summary>
    Private Sub cmdLookupConduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupConduct.Click
        lov_type = "Student Conduct"
        lov_Table = "tbStudentConduct"
        lov_add = True
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub

        If Me.cmbConduct.Items.Contains(lov_Name) Then

        Else
            Me.cmbConduct.Items.Add(lov_Name)
        End If

        Me.cmbConduct.Text = lov_Name
    End Sub

    Private Sub cmdLookupAttitude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupAttitude.Click
        lov_type = "Student Attitude"
        lov_Table = "tbStudentAttitude"
        lov_add = True
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        If Me.cmbAttitude.Items.Contains(lov_Name) Then

        Else
            Me.cmbAttitude.Items.Add(lov_Name)
        End If

        Me.cmbAttitude.Text = lov_Name
    End Sub

    Private Sub cmdLookupSubjectInterest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupSubjectInterest.Click
        lov_type = "Subject Interest"
        lov_Table = "tbSubjectInterest"
        lov_add = True
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub

        If Me.cmbInterest.Items.Contains(lov_Name) Then

        Else
            Me.cmbInterest.Items.Add(lov_Name)
        End If

        Me.cmbInterest.Text = lov_Name
    End Sub

    ''' <summary>
    ''' remarkMessage carries text both ways: the current remark goes into frmRemarks and the edited
    ''' text is read back after it closes. The result is added to the items every time, so repeated
    ''' edits can leave duplicate entries, and a cancelled dialog still writes remarkMessage back.
    ''' </summary>
    Private Sub cmdOpenTeacherRemark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenTeacherRemark.Click
        remarkMessage = Me.txtTeacherRemarks.Text
        remarkTitle = "Class Teacher's Remarks"
        Dim smtRemarks As New frmRemarks
        smtRemarks.ShowDialog()
        Me.txtTeacherRemarks.Items.Add(remarkMessage)
        Me.txtTeacherRemarks.Text = remarkMessage
    End Sub

    Private Sub cmdOpenHeadMasterRemark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenHeadMasterRemark.Click
        remarkMessage = Me.txtHeadmasterRemarks.Text
        remarkTitle = "Headteacher's Remarks"
        Dim smtRemarks As New frmRemarks
        smtRemarks.ShowDialog()
        Me.txtHeadmasterRemarks.Items.Add(remarkMessage)
        Me.txtHeadmasterRemarks.Text = remarkMessage
    End Sub

    ''' <summary>
    ''' Unlike the combo lookups, the setting, location and observation buttons only replace the
    ''' text and keep no item list.
    ''' </summary>
    Private Sub cmdSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetting.Click
        lov_type = "Obs Setting"
        lov_Table = "tbObsSetting"
        lov_add = True
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        Me.txtClassroomSetting.Text = lov_Name
    End Sub

    Private Sub cmdLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLocation.Click
        lov_type = "Obs Location"
        lov_Table = "tbObsLocation"
        lov_add = True
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        Me.txtLocation.Text = lov_Name
    End Sub

    Private Sub cmdObservation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdObservation.Click
        lov_type = "Obs Observed"
        lov_Table = "tbObsObserved"
        lov_add = True
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        Me.txtObservation.Text = lov_Name
    End Sub

End Class
