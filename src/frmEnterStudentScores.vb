Imports System.Data.OleDb
Imports System.IO
Imports System.Net.Mail
Imports Microsoft.VisualBasic
Imports Microsoft.Office.Interop
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data

Public Class frmEnterStudentScores
    Public LoadOption_Table As String = ""
    Public LoadOption_Field As ComboBox
    ''' <summary>
    ''' Zero-based position in _studCache used by Next and Back. It starts at -1 so the first Next
    ''' lands on index 0. A student lookup sets it to 0.
    ''' </summary>
    Dim _n_checker As Integer = -1
    ''' <summary>
    ''' Count of students enrolled in the term, set by FETCH_TERM_STUDENTS. GetSBAScores uses it as
    ''' the upper bound when it walks cmbStudent.Items, so the two must stay in step.
    ''' </summary>
    Dim noEStudents As Integer = 0
    ''' <summary>
    ''' Name of the tbTermResults column for the chosen score type, set in
    ''' cmbScoreType_SelectedIndexChanged. It is concatenated into the SELECT, UPDATE and INSERT
    ''' text, so it must hold a real column name before any of those run.
    ''' </summary>
    Dim scoreField As String = ""
    ''' <summary>
    ''' Weight of the chosen score type: real score = raw score * scoreEx, and raw = real / scoreEx.
    ''' It is 0 while no score type is selected.
    ''' </summary>
    Dim scoreEx As Double = 0
    ''' <summary>
    ''' True while Next or Back is saving the current student and moving on. txtRawScore_TextChanged
    ''' reads it.
    ''' </summary>
    Dim navigator As Boolean = False
    ''' <summary>
    ''' Filled in parallel with cmbStudent.Items, one student number per index.
    ''' </summary>
    Dim myStudID() As String
    Dim n As Integer = 0
    Dim listIndex As Integer = 0
    ''' <summary>
    ''' When False, the save and update paths skip their success message and their refresh of
    ''' txtTotal. Next and Back clear it before their automatic save, and both save paths set it
    ''' back to True afterwards.
    ''' </summary>
    Dim bring_msg As Boolean = True

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Resets the shared lock flags before the form closes.
        locks = 0
        lock = False

        Me.Close()
    End Sub

    ''' <summary>
    ''' Decrypts the stored teacher password with Simple3DES. Any decryption failure returns an
    ''' empty string instead of throwing, so verification treats it as a mismatch for any non-blank
    ''' entry.
    ''' </summary>
    Private Function Decode_Password(ByVal myPass_cipher As String) As String

        Dim myPass As String = myPass_cipher
        Dim tripleDES As New Simple3DES("PLACEHOLDER_KEY")
        Try
            Dim str__Returned As String = tripleDES.DecryptData(myPass)
            Return str__Returned
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Centres sPanel in the form. The Double result of "/" is converted implicitly to Integer.
    ''' Example: Width 1000 and panel width 550 give x = 225.
    ''' </summary>
    Private Sub ResizeForm()
        Dim x As Integer = (Me.Width - sPanel.Width) / 2
        Dim y As Integer = (Me.Height - sPanel.Height) / 2
        sPanel.Location = New Point(x, y)
    End Sub

    ''' <summary>
    ''' Connection strings are set before DetSubjectSBA runs, because it queries through
    ''' v11DataAdapter. The Import button is shown only when both manage privileges are "Yes".
    ''' </summary>
    Private Sub frmEnterStudentScores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sPanel.Size = New Size(550, 190)
        ResizeForm()
        Me.lblTeacher.Text = subjTeacherName
        Me.Dock = DockStyle.Fill

        txtSubjCode.Text = subjCode_Value
        txtSubjName.Text = subjName_Value
        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer
        txtPassword.Focus()
        If f_manage_assess = "Yes" AndAlso f_manage_term = "Yes" Then
            cmdImportScores.Visible = True
        End If
        DetSubjectSBA(subjNo)
    End Sub

    ''' <summary>
    ''' Records the user's current activity in tbUserMonitor. Finally closes the connection even if
    ''' the update throws, but the exception still reaches the caller (UpdateStudentMarks catches
    ''' it).
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)

        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity = @fCurrentActivity WHERE fUserID = @fUserID"
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        AddTextParameter(v11DataAdapter.UpdateCommand, "@fCurrentActivity", activity)
        AddTextParameter(v11DataAdapter.UpdateCommand, "@fUserID", fappuserid)
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Saves the current student silently (bring_msg False) before moving forward through the
    ''' cached lookup results.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click

        navigator = True
        bring_msg = False
        cmdSave_Click(sender, e)

        locks = 0
        lock = False
        Try

            If f_view_assess <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If

            ' Wraps from the last cached record back to the first. Example with _recNo = 3: the
            ' index goes 0, 1, 2, then 0 again.
            If _n_checker = _recNo - 1 Then
                _n_checker = -1
            End If
            _n_checker = _n_checker + 1

            lblCur.Text = "Student [ Record :: " & (_n_checker + 1) & " of " & _recNo & " ] - Searched for :: [" & _studTitle & "]"
            ' Setting the text to a listed student number selects that item, which lets the
            ' combo's selection handler load the student.
            cmbStudent.Text = _studCache(_n_checker)
            navigator = False
        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")

        End Try

    End Sub

    ''' <summary>
    ''' Mirror of cmdNext_Click: saves silently, then steps backward through the cached lookup
    ''' results.
    ''' </summary>
    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        navigator = True

        bring_msg = False
        cmdSave_Click(sender, e)
        locks = 0
        lock = False
        Try

            If f_view_assess <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If

            ' Wraps from the first record to the last. Example with _recNo = 3: from 0, _n_checker
            ' becomes 3 and then 2.
            If _n_checker < 1 Then
                _n_checker = _recNo
            End If
            _n_checker = _n_checker - 1

            lblCur.Text = "Student [ Record :: " & (_n_checker + 1) & " of " & _recNo & " ] - Searched for :: [" & _studTitle & "]"
            cmbStudent.Text = _studCache(_n_checker)
            navigator = False
        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
            cmdVerify.Focus()
        End Try

    End Sub

    ''' <summary>
    ''' Compares the typed password with the decrypted stored one. On success it unlocks the score
    ''' panel, loads the term's students, writes an optional log row and then refreshes SBA totals.
    ''' The order matters because GetSBAScores walks the student list FETCH_TERM_STUDENTS builds.
    ''' </summary>
    Private Sub cmdVerify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerify.Click
        Try

            ' An empty box only hides the score panel; no message is shown.
            If txtPassword.Text = "" Then
                panelScores.Visible = False
                txtPassword.Focus()
                Exit Sub
            End If
            Dim xx As String
            xx = Decode_Password(subjTeacherRawPassword)
            ' Only the typed value is trimmed; the decrypted password is compared exactly.
            If xx <> Trim(txtPassword.Text) Then
                MsgBox("The password you provided is not valid." & vbNewLine & vbNewLine & _
                       "Enter your password if you have been assigned to teach this subject in the specified class. Contact the administrator for any assistance.", MsgBoxStyle.Exclamation, "Verification")
                cmdv.Image = My.Resources.not_ok
                lblResult.Text = "Not verified"
                panelScores.Visible = False
                cmdImportScores.Visible = False
                txtPassword.Focus()
                sPanel.Size = New Size(550, 190)

                Exit Sub
            End If
            ' Replaces the typed password with fixed text and locks the box, so the real password
            ' no longer sits in the control after verification.
            txtPassword.Text = "12345678910"
            txtPassword.ReadOnly = True
            cmdVerify.Visible = False
            sPanel.Size = New System.Drawing.Size(550, 325)
            cmdv.Image = My.Resources.ok
            lblResult.Text = "Verified"
            panelScores.Visible = True
            cmdImportScores.Visible = (f_manage_assess = "Yes" AndAlso f_manage_term = "Yes")
            cmbScoreType.Focus()


            ResizeForm()
            FETCH_TERM_STUDENTS()
            ' The log row's record id is the term code and subject code joined by a space.
            If floggingstatus = "Yes" Then
                Dim myvalue1 As String
                myvalue1 = subjTeacherLoginID & "Subject teacher student assessment"
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@fuserid, @frecordid, @factivity, @ftime, @fdate)"
                v11DataAdapter.InsertCommand.Parameters.Clear()
                AddTextParameter(v11DataAdapter.InsertCommand, "@fuserid", fappuserid)
                AddTextParameter(v11DataAdapter.InsertCommand, "@frecordid", subjTermCode & " " & subjCode)
                AddTextParameter(v11DataAdapter.InsertCommand, "@factivity", myvalue1)
                AddTextParameter(v11DataAdapter.InsertCommand, "@ftime", CStr(GetCurrentServerDateTime()))
                AddTextParameter(v11DataAdapter.InsertCommand, "@fdate", CStr(GetCurrentServerDateTime()))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()

                v11Connection.Close()
            End If

            ' Needs noEStudents and cmbStudent.Items from FETCH_TERM_STUDENTS above. Exceptions
            ' from here reach the Catch below.
            GetSBAScores()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Verify Subject Teacher")

        End Try
    End Sub

    ''' <summary>
    ''' Loads the enrolled students of the term into cmbStudent and myStudID, and sets noEStudents.
    ''' The combo holds student numbers (column 0), not names.
    ''' </summary>
    Private Sub FETCH_TERM_STUDENTS()
        Try
            cmbStudent.Items.Clear()
            ' v11DataSet is shared by several queries. Resetting it makes Tables(0) hold only this
            ' query's result.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo, fStudentName FROM tbEnrolledStudent WHERE fTermCode=@fTermCode"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            AddTextParameter(v11DataAdapter.SelectCommand, "@fTermCode", subjTermCode)
            v11DataAdapter.Fill(v11DataSet)

            Dim eTermStudTable As DataTable = (v11DataSet.Tables(0))
            noEStudents = eTermStudTable.Rows.Count
            n = noEStudents
            ' With zero rows this is ReDim myStudID(-1), which in VB gives an empty array rather
            ' than an error.
            ReDim myStudID(n - 1)
            If noEStudents > 0 Then
                For i As Integer = 0 To noEStudents - 1
                    cmbStudent.Items.Add((Convert.ToString(eTermStudTable.Rows(i).Item(0))))
                    myStudID(i) = (Convert.ToString(eTermStudTable.Rows(i).Item(0)))

                Next
                Exit Sub
            End If


        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fetch Term Students")

        End Try
    End Sub

    ''' <summary>
    ''' Enter in the password box runs verification as if the button were clicked.
    ''' </summary>
    Private Sub txtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Return Then
            cmdVerify_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Opens the student lookup dialog for the current term. The dialog's inputs are passed through
    ''' the shared lov_ variables and its result comes back in lov_ID.
    ''' </summary>
    Private Sub cmdLookupStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupStudent.Click
        If cmbScoreType.Text = "Class Score" Then
            If chkIsSBA.Checked Then

                MsgBox("This Subject uses SBA Assessment System.", MsgBoxStyle.Exclamation, "SBA System")
                Exit Sub
            End If
        End If

        If cmbScoreType.Text = "" Then
            MsgBox("Select Score Type to continue.", MsgBoxStyle.Exclamation, "Score type")
            Exit Sub
        End If
        cmdBack.Visible = False
        cmdNext.Visible = False

        ' _recNo is zeroed before the dialog so that a positive value afterwards can only come
        ' from the lookup. A positive value shows the Next and Back buttons over the cached
        ' results.
        _recNo = 0
        _n_checker = 0

        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If


        lov_add = False
        lov_type = "Enrolled Student for selected Term"
        lov_Table = "tbEnrolledStudent"
        lov_TermCode = subjTermCode
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        If _recNo > 0 Then
            cmdNext.Visible = True
            cmdBack.Visible = True
            cmbStudent.Text = lov_ID
        Else
            cmdNext.Visible = False
            cmdBack.Visible = False
            cmbStudent.Text = lov_ID
        End If
    End Sub

    ''' <summary>
    ''' Choosing a student reloads their name, picture and stored marks, then derives the raw score
    ''' from the stored real score. The score-type, SBA and privilege guards stop it first.
    ''' </summary>
    Private Sub cmbStudent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStudent.SelectedIndexChanged
        txtRawScore.Clear()
        If cmbScoreType.Text = "Select Score Type" Then

            MsgBox("Select Score Type to continue.", MsgBoxStyle.Exclamation, "Score type")
            Exit Sub
        End If
        If cmbScoreType.Text = "Class Score" Then
            If chkIsSBA.Checked Then
                MsgBox("This Subject uses SBA Assessment System. Contact the administrator for any help needed.", MsgBoxStyle.Exclamation, "SBA System")
                Exit Sub
            End If
        End If
        If cmbScoreType.Text = "" Then
            MsgBox("Select Score Type to continue.", MsgBoxStyle.Exclamation, "Score type")

            Exit Sub
        End If
        locks = 0
        lock = False
        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        PerformStudentSearch()
        cmdGetRaw_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Shows the student's stored picture, or the placeholder resource when there is no row, the
    ''' column is null or any error occurs.
    ''' </summary>
    Private Sub FindStudentPicture(ByVal stud_id As String)
        Dim conn As New OleDbConnection
        Try
            conn.ConnectionString = appServer
            conn.Open()
            Dim imgByteArray() As Byte
            Dim OleSqlCommand As OleDbDataAdapter
            Dim ds As DataTable
            Dim strmStore As MemoryStream = New MemoryStream()
            OleSqlCommand = New OleDbDataAdapter("SELECT fpicturepath FROM tbstudent  WHERE fstudentno=@fstudentno", conn)
            AddTextParameter(OleSqlCommand.SelectCommand, "@fstudentno", stud_id)
            ds = New DataTable
            OleSqlCommand.Fill(ds)
            If ds.Rows.Count > 0 Then
                ' The placeholder is set first, so a row with a null picture column still shows
                ' it.
                picStudent.Image = My.Resources.passpoint
                If IsDBNull(ds.Rows(0).Item("fpicturepath")) = False Then

                    ' The column is read as a Byte array and copied into the memory stream byte by
                    ' byte.
                    imgByteArray = ds.Rows(0).Item("fpicturepath")

                    For Each b As Byte In imgByteArray
                        strmStore.WriteByte(b)
                    Next

                    ' Image.FromStream needs its stream to stay open for the image's lifetime.
                    ' strmStore is left undisposed here.
                    picStudent.Image = System.Drawing.Image.FromStream(strmStore)
                End If
            Else
                picStudent.Image = My.Resources.passpoint
            End If
            conn.Close()
        Catch ex As Exception
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
            picStudent.Image = My.Resources.passpoint
            MsgBox(ex.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Name and picture are loaded first, then the marks; focus then moves to the raw score box.
    ''' </summary>
    Private Sub PerformStudentSearch()
        Try
            DISPLAY_STUDENT_DETAILS(Me.cmbStudent.Text)
            GET_STUDENTMARKS()

            txtRawScore.Focus()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Perform Student Search")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the chosen score column and the subject total for the current student and term. It
    ''' fills the real, second and total boxes. It uses myDataAdapter and its own DataSet, not the
    ''' shared v11DataSet.
    ''' </summary>
    Private Sub GET_STUDENTMARKS()
        If cmbScoreType.Text = "Class Score" Then
            If chkIsSBA.Checked Then

                MsgBox("This Subject uses SBA Assessment System.", MsgBoxStyle.Exclamation, "SBA System")
                Exit Sub
            End If
        End If

        Try
            Dim myStudResults As New DataSet

            myDataAdapter.SelectCommand.CommandText = "SELECT " & scoreField & ", " & subjTotalField & " FROM tbTermResults WHERE fStudentNo=@fStudentNo AND fTermCode =@fTermCode"
            myDataAdapter.SelectCommand.Parameters.Clear()
            AddTextParameter(myDataAdapter.SelectCommand, "@fStudentNo", cmbStudent.Text)
            AddTextParameter(myDataAdapter.SelectCommand, "@fTermCode", subjTermCode)

            myDataAdapter.Fill(myStudResults)

            Dim mySubjectResults As DataTable = (myStudResults.Tables(0))
            Dim noSubj As Integer = mySubjectResults.Rows.Count
            ' Exactly one result row is expected; zero or several rows clear all three boxes and
            ' set subjTotal to 0.
            If noSubj = 1 Then
                txtRealScore.Text = (Convert.ToDouble(mySubjectResults.Rows(0).Item(0)))
                subjTotal = Convert.ToDouble(mySubjectResults.Rows(0).Item(1))
                txtTotal.Text = subjTotal
                ' The other component is total minus this score. Example: total 60 and real score
                ' 18 give a second score of 42.
                txt2ndScore.Text = subjTotal - Val(txtRealScore.Text)
            Else
                txtRealScore.Text = ""
                txt2ndScore.Text = ""
                subjTotal = 0
                txtTotal.Text = ""
            End If


        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Student Marks")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the student's full name and the lookup position, then loads the picture. It returns
    ''' "Good" whether or not an error occurred.
    ''' </summary>
    Public Function DISPLAY_STUDENT_DETAILS(ByVal s As String) As String
        Try

            Dim studTable As DataTable
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fFullName FROM tbStudent WHERE fStudentNo= @fStudentNo"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            AddTextParameter(v11DataAdapter.SelectCommand, "@fStudentNo", s)
            v11DataAdapter.Fill(v11DataSet)
            studTable = (v11DataSet.Tables(0))
            ' The name label changes only when exactly one student matches; otherwise the previous
            ' name stays.
            If studTable.Rows.Count = 1 Then
                Me.lblStudentName.Text = (Convert.ToString(studTable.Rows(0).Item(0)))
                If _recNo <> 0 Then
                    lblCur.Text = "Searched for : [" & _studTitle & "] [ " & (_n_checker + 1) & " of " & _recNo & " ]"
                Else
                    lblCur.Text = ""
                End If
            End If
            ' The picture is looked up by cmbStudent.Text rather than by s; PerformStudentSearch
            ' passes the same value.
            FindStudentPicture(cmbStudent.Text)

        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Display Student Details")
        End Try

        Return "Good"
    End Function

    ''' <summary>
    ''' Switches the column, weight and labels between class and exam scores, clears the score
    ''' boxes, and then reloads the current student.
    ''' </summary>
    Private Sub cmbScoreType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbScoreType.SelectedIndexChanged

        ' For SBA subjects, choosing Class Score returns before scoreField and scoreEx change, so
        ' they keep the previous type's values.
        If chkIsSBA.Checked Then
            If cmbScoreType.Text = "Class Score" Then
                MsgBox("Class Scores cannot be saved through this channel. Class Scores for this Subject uses SBA System.", MsgBoxStyle.Exclamation, "SBA System")
                Exit Sub
            End If

        End If
        If cmbScoreType.Text = "Class Score" Then
            scoreField = subjClassScoreField
            scoreEx = ex_ClassScore
            lblScoreType.Text = classScore_title
            ' Weights are shown as percentages. Example: ex_ClassScore 0.3 and ex_ExamsScore 0.7
            ' give "Real (30%)" and "2nd Score (70%)".
            lblRealScore.Text = "Real (" & (ex_ClassScore * 100) & "%)"
            lbl2nd.Text = "2nd Score (" & (ex_ExamsScore * 100) & "%)"
        ElseIf cmbScoreType.Text = "Select Score Type" Then
            lblScoreType.Text = "..."
            scoreField = ""
            scoreEx = 0
            lblRealScore.Text = "Real"
            lbl2nd.Text = "2nd Score"
        Else
            scoreField = subjExamsScoreField
            scoreEx = ex_ExamsScore
            lblScoreType.Text = examsScore_title
            lblRealScore.Text = "Real (" & (ex_ExamsScore * 100) & "%)"
            lbl2nd.Text = "2nd Score (" & (ex_ClassScore * 100) & "%)"
        End If
        txt2ndScore.Clear()
        txtTotal.Clear()
        txtRawScore.Clear()
        txtRealScore.Clear()
        txtRawScore.ReadOnly = False
        txtRawScore.Clear()

        If cmbScoreType.Text = "Select Score Type" Then
            Exit Sub
        End If
        locks = 0
        lock = False
        If f_view_assess <> "Yes" Then
            Exit Sub
        End If
        PerformStudentSearch()
        cmdGetRaw_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Converts the stored real score back to a raw score. Example: real 18 with scoreEx 0.3 gives
    ''' 60. Setting the text raises txtRawScore_TextChanged, which recomputes the real score from
    ''' it.
    ''' </summary>
    Private Sub cmdGetRaw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetRaw.Click
        txtRawScore.Text = Val(txtRealScore.Text) / scoreEx
        txtRawScore.SelectAll()
    End Sub

    ''' <summary>
    ''' Keeps the real score equal to raw * scoreEx whenever the raw score changes. Example: raw 60
    ''' with scoreEx 0.3 gives 18.
    ''' </summary>
    Private Sub txtRawScore_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRawScore.TextChanged
        If navigator Then
            txtRealScore.Text = "0"
        End If

        ' Raw values from -1 to 100 are kept; anything outside is cleared. Clearing raises this
        ' handler again with an empty box, which Val reads as 0.
        If Val(txtRawScore.Text) > 100 Then
            txtRawScore.Clear()
        End If
        If Val(txtRawScore.Text) < -1 Then

            txtRawScore.Clear()

        End If
        txtRealScore.Text = Val(txtRawScore.Text) * scoreEx

    End Sub

    ''' <summary>
    ''' Writes the current real score and the new total to the student's existing tbTermResults row,
    ''' then optionally logs it. The stored total is real plus second score. Example: 18 + 42 = 60.
    ''' </summary>
    Private Sub UpdateStudentMarks()
        Try

            LogUserActivityInMonitor("Updates Student Scores")

            v11DataAdapter.UpdateCommand.CommandText = "UPDATE  tbTermResults SET  " & scoreField & " ='" & Val(txtRealScore.Text) & "', " & subjTotalField & "='" & Val(txtRealScore.Text) + Val(txt2ndScore.Text) & "' WHERE fStudentNo= @fStudentNo AND fTermCode=@fTermCode"
            v11DataAdapter.UpdateCommand.Parameters.Clear()
            ' OleDb binds parameters by position, so these two must be added in the order their
            ' names appear in the SQL.
            AddTextParameter(v11DataAdapter.UpdateCommand, "@fStudentNo", cmbStudent.Text)
            AddTextParameter(v11DataAdapter.UpdateCommand, "@fTermCode", subjTermCode)
            v11Connection.Open()
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            v11Connection.Close()
            If bring_msg Then

                MsgBox("Student marks updated successfully.", MsgBoxStyle.Information, cmbScoreType.Text)
                txtTotal.Text = Val(txtRealScore.Text) + Val(txt2ndScore.Text)
            End If
            If floggingstatus = "Yes" Then
                Dim myvalue1 As String
                myvalue1 = (cmbScoreType.Text + " " + CStr(Val(txtRealScore.Text)) + " updated successfully")
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@fuserid, @frecordid, @factivity, @ftime, @fdate)"
                v11DataAdapter.InsertCommand.Parameters.Clear()
                AddTextParameter(v11DataAdapter.InsertCommand, "@fuserid", fappuserid)
                AddTextParameter(v11DataAdapter.InsertCommand, "@frecordid", subjTermCode)
                AddTextParameter(v11DataAdapter.InsertCommand, "@factivity", myvalue1)
                AddTextParameter(v11DataAdapter.InsertCommand, "@ftime", CStr(GetCurrentServerDateTime()))
                AddTextParameter(v11DataAdapter.InsertCommand, "@fdate", CStr(GetCurrentServerDateTime()))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If


        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save marks changes")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the current student's score, updating the term results row if one exists and inserting
    ''' one otherwise. SBA subjects return at once, and that includes the automatic save from Next
    ''' and Back.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        If chkIsSBA.Checked Then
            Exit Sub
        End If

        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo from tbTermResults WHERE fStudentNo =@fStudentNo and fTermCode=@fTermCode"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            AddTextParameter(v11DataAdapter.SelectCommand, "@fStudentNo", cmbStudent.Text)
            AddTextParameter(v11DataAdapter.SelectCommand, "@fTermCode", subjTermCode)
            v11DataAdapter.Fill(v11DataSet)
            Dim StudTable As DataTable = (v11DataSet.Tables(0))
            Dim strStudTable As Integer = StudTable.Rows.Count

            ' An existing row goes to UpdateStudentMarks, and bring_msg is then set back to True
            ' for later saves.
            If strStudTable > 0 Then
                UpdateStudentMarks()
                bring_msg = True
                Exit Sub
            End If

            ' A new row gets the student, the chosen score column, the total (real plus second
            ' score) and the term code.
            v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbTermResults(fStudentNo, " & scoreField & ", " & subjTotalField & " ,fTermCode) VALUES(@fStudentNo , '" & Val(txtRealScore.Text) & "', '" & Val(txtRealScore.Text) + Val(txt2ndScore.Text) & "',@fTermCode)"
            v11DataAdapter.InsertCommand.Parameters.Clear()
            AddTextParameter(v11DataAdapter.InsertCommand, "@fStudentNo", cmbStudent.Text)
            AddTextParameter(v11DataAdapter.InsertCommand, "@fTermCode", subjTermCode)
            v11Connection.Open()
            v11DataAdapter.InsertCommand.ExecuteNonQuery()
            v11Connection.Close()
            If bring_msg Then
                MsgBox("Student marks saved successfully.", MsgBoxStyle.Information, cmbScoreType.Text)
                txtTotal.Text = Val(txtRealScore.Text) + Val(txt2ndScore.Text)
            End If

            If floggingstatus = "Yes" Then
                Dim myvalue1 As String
                myvalue1 = (cmbScoreType.Text + " " + CStr(Val(txtRealScore.Text)) + " saved successfully")
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@fuserid, @frecordid, @factivity, @ftime, @fdate)"
                v11DataAdapter.InsertCommand.Parameters.Clear()
                AddTextParameter(v11DataAdapter.InsertCommand, "@fuserid", fappuserid)
                AddTextParameter(v11DataAdapter.InsertCommand, "@frecordid", subjTermCode)
                AddTextParameter(v11DataAdapter.InsertCommand, "@factivity", myvalue1)
                AddTextParameter(v11DataAdapter.InsertCommand, "@ftime", CStr(GetCurrentServerDateTime()))
                AddTextParameter(v11DataAdapter.InsertCommand, "@fdate", CStr(GetCurrentServerDateTime()))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If
            bring_msg = True

        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save score")
        End Try
    End Sub

    ''' <summary>
    ''' Passes the term and subject code to the import dialog through the shared xtermcode and
    ''' xsubjcode variables, then shows it modally.
    ''' </summary>
    Private Sub cmdImportScores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportScores.Click
        xtermcode = subjTermCode
        xsubjcode = Me.txtSubjCode.Text
        Dim objImport As New frmImportScores
        objImport.ShowDialog()

    End Sub

    Private Sub lblScoreType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScoreType.Click


    End Sub

    Private Sub lblTeacher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTeacher.Click

        If lblTeacher.Text = "Jane Sample" Then
            txtPassword.Text = "YOUR_PASSWORD"
        End If
    End Sub


    Private Sub txtRealScore_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRealScore.TextChanged

    End Sub

    Private Sub sPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles sPanel.Paint

    End Sub

    ''' <summary>
    ''' Shell.ToggleDesktop shows or hides the whole desktop, so every window is minimised or
    ''' restored, not only this form.
    ''' </summary>
    Private Sub picMinimizeForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMinimizeForm.Click
        Dim objShellApp As New Shell32.Shell

        objShellApp.ToggleDesktop()
        objShellApp = Nothing
        Exit Sub

    End Sub

    ''' <summary>
    ''' Decides whether the subject uses SBA from its per-subject column in tbterm. Example:
    ''' parSubjNo 3 reads fSubject_3_SBA. "Yes" and "No" set the checkbox directly and "SYS" defers
    ''' to the school-wide setting. Any other value, or a row count other than one, leaves the
    ''' checkbox unchanged. With no Try here, errors reach the Load handler.
    ''' </summary>
    Private Sub DetSubjectSBA(ByVal parSubjNo As Integer)
        Dim myCurrentSettings As New DataSet
        v11DataAdapter.SelectCommand.CommandText = "SELECT fSubject_" & parSubjNo & "_SBA  FROM tbterm WHERE ftermcode= @ftermcode"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        AddTextParameter(v11DataAdapter.SelectCommand, "@ftermcode", subjTermCode)

        v11DataAdapter.Fill(myCurrentSettings)


        Dim boo As DataTable = (myCurrentSettings.Tables(0))

        Dim SBA As String = ""

        If boo.Rows.Count = 1 Then

            SBA = Convert.ToString(boo.Rows(0).Item(0))

            If SBA = "Yes" Then
                chkIsSBA.Checked = True

                Exit Sub
            End If

            If SBA = "No" Then
                chkIsSBA.Checked = False


                Exit Sub
            End If

            If SBA = "SYS" Then
                CheckSchoolSBASettings()
            End If


        End If
    End Sub

    ''' <summary>
    ''' Reads the single school-wide SBA switch from tbSBA. Any value other than "Yes" counts as
    ''' off, and a row count other than one only shows a warning.
    ''' </summary>
    Private Sub CheckSchoolSBASettings()
        Try

            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fEnableSBA FROM tbSBA"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.Fill(v11DataSet)
            Dim booleanTable As DataTable = (v11DataSet.Tables(0))
            Dim SBA As String = ""
            If booleanTable.Rows.Count = 1 Then
                SBA = Convert.ToString(booleanTable.Rows(0).Item(0))
                If SBA = "Yes" Then
                    chkIsSBA.Checked = True
                    Exit Sub
                Else
                    chkIsSBA.Checked = False

                    Exit Sub
                End If

            Else
                MsgBox("There is problem with SBA settings. Contact the administrator for help.", MsgBoxStyle.Exclamation, "SBA Settings")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Check School SBA Settings")

        End Try

    End Sub

    ''' <summary>
    ''' For SBA subjects, copies each enrolled student's SBA total into the subject's Part1 column
    ''' and writes Part1 + Part2 into its Total column. Columns are named from subjNo; for example,
    ''' subjNo 3 gives fS3_Part1, fS3_Part2 and fS3_Total. Example: SBA total 25 and Part2 45 store
    ''' 70.
    ''' </summary>
    Private Sub GetSBAScores()

        If chkIsSBA.Checked = True Then   ' get the scores from SBA module table

            Dim sbaTotal As Double = 0
            Dim sbaPart2 As Double = 0


            ' One open connection serves every query in the loop, and Finally closes it.
            ' Exceptions, such as a column that GetDouble cannot read as a Double, propagate to
            ' cmdVerify_Click.
            v11Connection.Open()
            Try

            For i As Integer = 0 To noEStudents - 1

                Dim myREAD As String = "SELECT  fSBA_Total FROM tbSBAScore WHERE fTermCode = @fTermCode  and fStudentNo = @fStudentNo and fSubjNo = @fSubjNo "
                v11Command = New OleDbCommand(myREAD, v11Connection)
                v11Command.Parameters.AddWithValue("@fTermCode", subjTermCode)
                v11Command.Parameters.AddWithValue("@fStudentNo", cmbStudent.Items(i))
                v11Command.Parameters.AddWithValue("@fSubjNo", subjNo)

                Dim StudSBA As OleDbDataReader = v11Command.ExecuteReader()
                If StudSBA.HasRows = True Then
                    While StudSBA.Read()
                        ' If several rows match, the last one read wins; no row gives 0.
                        sbaTotal = StudSBA.GetDouble(0)
                    End While

                Else
                    sbaTotal = 0
                End If
                StudSBA.Close()



                Dim myREAD1 As String = "SELECT   fS" & subjNo & "_Part2 FROM tbTermResults WHERE fTermCode = @fTermCode  and fStudentNo = @fStudentNo "
                v11Command = New OleDbCommand(myREAD1, v11Connection)
                v11Command.Parameters.AddWithValue("@fTermCode", subjTermCode)
                v11Command.Parameters.AddWithValue("@fStudentNo", cmbStudent.Items(i))

                Dim StudSBA1 As OleDbDataReader = v11Command.ExecuteReader()
                If StudSBA1.HasRows = True Then
                    While StudSBA1.Read()
                        sbaPart2 = StudSBA1.GetDouble(0)
                    End While

                Else
                    sbaPart2 = 0
                End If
                StudSBA1.Close()


                's1_part1 , s1_total
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  tbTermResults SET fS" & subjNo & "_Part1  ='" & sbaTotal & "' ,fS" & subjNo & "_Total  ='" & sbaTotal + sbaPart2 & "'  " _
                & "WHERE fStudentNo= @fStudentNo AND fTermCode=@fTermCode"
                v11DataAdapter.UpdateCommand.Parameters.Clear()
                AddTextParameter(v11DataAdapter.UpdateCommand, "@fStudentNo", cmbStudent.Items(i))
                AddTextParameter(v11DataAdapter.UpdateCommand, "@fTermCode", subjTermCode)
                ' Parameters are bound by position, so the student number must be added before the
                ' term code, matching the SQL.
                v11DataAdapter.UpdateCommand.ExecuteNonQuery()


            Next
            Finally
                v11Connection.Close()
            End Try

        End If

    End Sub

    Private Sub txtPassword_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPassword.TextChanged

    End Sub

    ''' <summary>
    ''' Adds a parameter and substitutes an empty string when the value is Nothing, so every
    ''' parameter has a value. OleDb ignores the names, so callers must add parameters in the order
    ''' they appear in the SQL.
    ''' </summary>
    Private Sub AddTextParameter(ByVal cmd As OleDbCommand, ByVal name As String, ByVal value As Object)
        cmd.Parameters.AddWithValue(name, If(value, ""))
    End Sub
End Class
