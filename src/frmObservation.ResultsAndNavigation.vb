' Handles per-subject observation grading, the saving and updating of a student's term observation
' record, and stepping between cached students on the observation form. A grid click resolves the
' chosen observation item and looks up its grade, and cmdGrade then checks whether a grade row
' already exists and routes to the insert or the update routine. The term-record routines copy the
' form's controls into tbTermObs. All database work shares v11Connection, v11Command and
' v11DataAdapter's Select and Insert commands, with parameters cleared around each use and the
' connection opened only around each execute. When floggingstatus is "Yes", each successful write
' is followed by a tbLog row.
Imports System.Data.OleDb
Partial Public Class frmObservation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the shared lov_type, lov_Table and lov_add values before the dialog is built, so they
    ''' are in place when it runs. Only an OK result copies lov_Name into txtSpecial; a cancel
    ''' leaves the box unchanged.
    ''' </summary>
    Private Sub cmdSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpecial.Click
        lov_type = "Obs Behavior"
        lov_Table = "tbObsBehavior"
        lov_add = True
        Dim _lov As New me_LOV
        If _lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtSpecial.Text = lov_Name
    End Sub

    ''' <summary>
    ''' Same pattern as cmdSpecial_Click but points the list dialog at the prediction table, and on
    ''' OK copies lov_Name into txtPrediction.
    ''' </summary>
    Private Sub cmdPrediction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrediction.Click
        lov_type = "Obs Prediction"
        lov_Table = "tbObsPrediction"
        lov_add = True
        Dim _lov As New me_LOV
        If _lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtPrediction.Text = lov_Name
    End Sub
    ''' <summary>
    ''' Fills in and locks the next-class box from the promotion status. Promoted takes
    ''' txtPromotionClass, Demoted takes txtDemotionClass, Terminal and Repeated keep the current
    ''' txtClass, and Pending clears it. Any other text, including an empty selection, unlocks the
    ''' box for manual entry.
    ''' </summary>
    Private Sub cmbPromoted_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPromoted.SelectedIndexChanged
        Dim t_boxEditState As Boolean
        t_boxEditState = cmbNextClass.Enabled
        If cmbPromoted.Text = "Promoted" Then
            cmbNextClass.Text = txtPromotionClass.Text
            cmbNextClass.Enabled = False
        ElseIf cmbPromoted.Text = "Demoted" Then
            cmbNextClass.Text = txtDemotionClass.Text
            cmbNextClass.Enabled = False
        ElseIf cmbPromoted.Text = "Terminal" Then
            cmbNextClass.Text = txtClass.Text
            cmbNextClass.Enabled = False
        ElseIf cmbPromoted.Text = "Repeated" Then
            cmbNextClass.Text = txtClass.Text
            cmbNextClass.Enabled = False
        ElseIf cmbPromoted.Text = "Pending" Then
            cmbNextClass.Text = ""
            cmbNextClass.Enabled = False
        Else
            cmbNextClass.Enabled = True
        End If
    End Sub
#Region "Observation results"
    ''' <summary>
    ''' Resolves the clicked row to an observation item and shows its stored grade. Column 0 holds
    ''' the key passed to GetCurrentSubjectObs and column 1 the item text.
    ''' </summary>
    Private Sub dgviewer_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgviewer.CellContentClick
        Dim index As Integer = dgviewer.CurrentCell.RowIndex
        Dim _elements As String
        _elements = dgviewer.Item(0, index).Value
        txtObs.Text = dgviewer.Item(1, index).Value
        Try
            ' Overwrites txtObs with the tbTermSubjectObs text for the key, or with "" when no
            ' single row matches, so the grade lookup below uses that value rather than column 1.
            GetCurrentSubjectObs(_elements)
            ' Reset drops earlier tables so Tables(0) below is this query's result.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fGrade from tbTermObsResults WHERE fSubjectObsItem=@ObsItem" &
            " and fSubjectCode=@SubjectCode" & " and fStudentNo =@StudentNo" &
            " and fTermCode=@TermCode"
            ' Positional binding means these four values must follow the order of the placeholders
            ' in the WHERE clause.
            With v11DataAdapter.SelectCommand.Parameters
                .Clear()
                .AddWithValue("@ObsItem", txtObs.Text)
                .AddWithValue("@SubjectCode", lblSubjectCode.Text)
                .AddWithValue("@StudentNo", cmbStudent.Text)
                .AddWithValue("@TermCode", cmbTermCode.Text)
            End With
            Dim _n As Integer
            v11DataAdapter.Fill(v11DataSet)
            ' Clearing after Fill leaves the shared SelectCommand without stale parameters for its
            ' next user.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim InventoryDataTable As DataTable = v11DataSet.Tables(0)
            _n = InventoryDataTable.Rows.Count
            ' Only exactly one match counts as a grade; zero rows, or duplicates for the same
            ' item, subject, student and term, all show "--- Not Graded ---".
            If _n = 1 Then
                lblGrade.Text = Convert.ToString(InventoryDataTable.Rows(0).Item(0))
            Else
                lblGrade.Text = "--- Not Graded ---"
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, vbExclamation, "Data Cell Change")
        End Try
    End Sub
    ''' <summary>
    ''' Looks up the observation text for a tbTermSubjectObs key and writes it to txtObs. A fresh
    ''' local DataSet is filled, so v11DataSet is left alone. Errors are shown here and not
    ''' rethrown, so the caller carries on with whatever txtObs then holds.
    ''' </summary>
    Private Sub GetCurrentSubjectObs(ByVal id As String)
        Try
            Dim _DaM As New DataSet
            Dim _dt As DataTable
            Dim _n As Integer

            v11DataAdapter.SelectCommand.CommandText = "SELECT fObservation FROM tbTermSubjectObs WHERE fNo= @No"
            With v11DataAdapter.SelectCommand.Parameters
                .Clear()
                ' A Nothing id is sent as an empty string so the parameter always has a value.
                .AddWithValue("@No", If(id, ""))
            End With
            v11DataAdapter.Fill(_DaM)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            _dt = _DaM.Tables(0)
            _n = _dt.Rows.Count
            If _n = 1 Then
                txtObs.Text = Convert.ToString(_dt.Rows(0).Item(0))
            Else
                txtObs.Text = ""
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, vbExclamation, "Get Subject Obs Item")
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one tbTermObsResults grade row built from the form's current student, term, subject,
    ''' observation item and grade. cmdGrade calls it only when no row with the same key exists.
    ''' </summary>
    Private Sub SaveStudentObs()
        Dim _statement As String
        Dim _logStatement As String


        Try
            'Save/update fields
            _statement = "INSERT INTO tbTermObsResults(fStudentNo,fStudentEnrolledNo,fTermCode,fSubjectCode,fSubjectName, " &
            "fSubjectObsItem, fGrade ,fUserID ,fCreatedDate , fCreatedTime ) VALUES( @StudentNo , @EnrolledNo , @TermCode , " &
            "@SubjectCode , @SubjectName , @SubjObs , @Grade , @UserID , @CreatedDate , @CreatedTime )"
            'Labeling command
            v11Command = New OleDbCommand(_statement, v11Connection)
            v11Command.Parameters.AddWithValue("@StudentNo", cmbStudent.Text)
            v11Command.Parameters.AddWithValue("@EnrolledNo", txtEnrolledNo.Text)
            v11Command.Parameters.AddWithValue("@TermCode", cmbTermCode.Text)
            v11Command.Parameters.AddWithValue("@SubjectCode", lblSubjectCode.Text)
            v11Command.Parameters.AddWithValue("@SubjectName", cmbSelectSubj.Text)
            v11Command.Parameters.AddWithValue("@SubjObs", txtObs.Text)
            v11Command.Parameters.AddWithValue("@Grade", cmbGrade.Text)
            v11Command.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
            ' The created date and created time columns both receive the string form of a separate
            ' read of GetCurrentServerDateTime.
            v11Command.Parameters.AddWithValue("@CreatedDate", CStr(GetCurrentServerDateTime.Value))
            v11Command.Parameters.AddWithValue("@CreatedTime", CStr(GetCurrentServerDateTime.Value))
            ' The connection is opened only around the execute; if the execute throws, the Catch
            ' closes it.
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()

            ' The success box and the log entry are only reached after the insert succeeds, since
            ' any exception jumps to the Catch.
            MsgBox("Subject Observation graded successfully.", vbInformation, "Grading Observation")
            If floggingstatus = "Yes" Then   'Log action if flogging is on
                _logStatement = cmbStudent.Text & " graded an obs for " & cmbTermCode.Text

                ' The log insert borrows the adapter's InsertCommand, clearing its parameters
                ' before and after, so a later caller that sets its own text and parameters is not
                ' affected.
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@UserID , @RecordID , @Activity , @Time , @Date )"
                With v11DataAdapter.InsertCommand.Parameters
                    .Clear()
                    .AddWithValue("@UserID", If(fappuserid, ""))
                    .AddWithValue("@RecordID", Trim(cmbTermCode.Text))
                    .AddWithValue("@Activity", _logStatement)
                    .AddWithValue("@Time", CStr(GetCurrentServerDateTime.Value))
                    .AddWithValue("@Date", CStr(GetCurrentServerDateTime.Value))
                End With
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
                v11DataAdapter.InsertCommand.Parameters.Clear()
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, vbExclamation, "Save Student Obs")
        End Try
    End Sub
    ''' <summary>
    ''' Inserts the term observation record into tbTermObs from every assessment control on the
    ''' form. Absents are expected minus attended via Val: expected "60" with attended "52" gives 8,
    ''' and an empty attended box reads as 0, giving 60.
    ''' </summary>
    Private Sub SaveStudentObsResults()
        Dim _att As Integer
        Dim _logStatement As String
        Try
            _att = Val(txtExpectedAttendance.Text) - Val(cmbAttendance.Text)
            'Save/update fields
            v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbTermObs (fStudentNo,fStudentEnrolledNo,fStudentName,fTermCode,fAttendance,fExpectedAttendance,fNextTermStartDate,fNextClass, fNoAbsents, fAchievement ,fObsDate ,fObsTime , fObsLocation ,fObsSetting, fObsObserved,fObsSpecial ,fObsPrediction ,fConduct ,fAttitude ,fInterest ,fClassTeacherRemarks ,fHeadTeacherRemarks,fPromoted ,fUserID ,fCreatedDate , fCreatedTime ) VALUES( " &
            "@StudentNo , @EnrolledNo , @StudentName , @TermCode , @Attendance , @ExpectedAttendance , @NextTermStartDate , @NextClass , @NoAbsents , @Achievement , " &
            "@ObsDate , @ObsTime , @ObsLocation , @ObsSetting , @ObsObserved , @ObsSpecial , @ObsPrediction , @Conduct , @Attitude , @Interest , " &
            "@ClassTeacherRemarks , @HeadTeacherRemarks , @Promoted , @UserID , @CreatedDate , @CreatedTime )"
            With v11DataAdapter.InsertCommand.Parameters
                .Clear()
                .AddWithValue("@StudentNo", cmbStudent.Text)
                .AddWithValue("@EnrolledNo", txtEnrolledNo.Text)
                .AddWithValue("@StudentName", If(stu_name_cmd, ""))
                .AddWithValue("@TermCode", cmbTermCode.Text)
                ' Attendance is passed through Val and back to a string, so non-numeric text is
                ' stored as "0".
                .AddWithValue("@Attendance", CStr(Val(cmbAttendance.Text)))
                ' Expected attendance is stored from refreshed_term_days, while the absents count
                ' above is derived from txtExpectedAttendance, so the two agree only when that box
                ' shows the same number.
                .AddWithValue("@ExpectedAttendance", CStr(refreshed_term_days))
                .AddWithValue("@NextTermStartDate", CStr(dateNextTerm.Value))
                .AddWithValue("@NextClass", cmbNextClass.Text)
                .AddWithValue("@NoAbsents", CStr(_att))
                .AddWithValue("@Achievement", cmbAchievement.Text)
                .AddWithValue("@ObsDate", CStr(dateObs.Value))
                .AddWithValue("@ObsTime", CStr(timeObs.Value))
                .AddWithValue("@ObsLocation", txtLocation.Text)
                .AddWithValue("@ObsSetting", txtClassroomSetting.Text)
                .AddWithValue("@ObsObserved", Trim(txtObservation.Text))
                .AddWithValue("@ObsSpecial", Trim(txtSpecial.Text))
                .AddWithValue("@ObsPrediction", Trim(txtPrediction.Text))
                .AddWithValue("@Conduct", Trim(cmbConduct.Text))
                .AddWithValue("@Attitude", Trim(cmbAttitude.Text))
                .AddWithValue("@Interest", Trim(cmbInterest.Text))
                .AddWithValue("@ClassTeacherRemarks", Trim(txtTeacherRemarks.Text))
                .AddWithValue("@HeadTeacherRemarks", Trim(txtHeadmasterRemarks.Text))
                .AddWithValue("@Promoted", cmbPromoted.Text)
                .AddWithValue("@UserID", If(fappuserid, ""))
                .AddWithValue("@CreatedDate", CStr(GetCurrentServerDateTime.Value))
                .AddWithValue("@CreatedTime", CStr(GetCurrentServerDateTime.Value))
            End With

            v11Connection.Open()
            v11DataAdapter.InsertCommand.ExecuteNonQuery()
            v11Connection.Close()
            v11DataAdapter.InsertCommand.Parameters.Clear()
            ' _msg gates the success box; cmdGrade sets it to False before calling cmdSave_Click.
            If _msg = True Then MsgBox("Assessement saved successfully.", vbInformation, "Save Student Assessment")

            ' Logging runs after the record insert, reusing the same InsertCommand with new text
            ' and parameters.
            If floggingstatus = "Yes" Then   'Log action if flogging is on
                _logStatement = cmbStudent.Text & " - assessment obs for " & cmbTermCode.Text

                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@UserID , @RecordID , @Activity , @Time , @Date )"
                With v11DataAdapter.InsertCommand.Parameters
                    .Clear()
                    .AddWithValue("@UserID", If(fappuserid, ""))
                    .AddWithValue("@RecordID", Trim(cmbTermCode.Text))
                    .AddWithValue("@Activity", _logStatement)
                    .AddWithValue("@Time", CStr(GetCurrentServerDateTime.Value))
                    .AddWithValue("@Date", CStr(GetCurrentServerDateTime.Value))
                End With
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
                v11DataAdapter.InsertCommand.Parameters.Clear()
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, vbExclamation, "Save Student Assessment")
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites the existing tbTermObsResults row for this term, student, enrolment number,
    ''' observation item and subject with the form's current values, including fresh created date
    ''' and time.
    ''' </summary>
    Private Sub UpdateStudentObs()
        Dim _statement As String
        Dim _logStatement As String
        Try
            _statement = "UPDATE tbTermObsResults set fStudentNo = @StudentNo ,fStudentEnrolledNo = @EnrolledNo ,fTermCode = @TermCode ," &
            "fSubjectCode = @SubjectCode ,fSubjectName = @SubjectName , fSubjectObsItem = @SubjObs , fGrade = @Grade  ,fUserID = @UserID  ," &
            "fCreatedDate = @CreatedDate  , fCreatedTime = @CreatedTime  where ftermcode=@WhereTermCode and fstudentno = @WhereStudentNo " &
            "and fStudentEnrolledNo = @WhereEnrolledNo  and fSubjectObsItem=@WhereObsItem and fSubjectCode=@WhereSubjectCode"
            'end of update string
            'Labeling command
            v11Command = New OleDbCommand(_statement, v11Connection)
            ' OleDb binds by position, so the five @Where values come last because the WHERE
            ' clause follows the SET list. Reordering either side writes values into the wrong
            ' columns.
            v11Command.Parameters.AddWithValue("@StudentNo", cmbStudent.Text)
            v11Command.Parameters.AddWithValue("@EnrolledNo", txtEnrolledNo.Text)
            v11Command.Parameters.AddWithValue("@TermCode", cmbTermCode.Text)
            v11Command.Parameters.AddWithValue("@SubjectCode", lblSubjectCode.Text)
            v11Command.Parameters.AddWithValue("@SubjectName", cmbSelectSubj.Text)
            v11Command.Parameters.AddWithValue("@SubjObs", txtObs.Text)
            v11Command.Parameters.AddWithValue("@Grade", cmbGrade.Text)
            v11Command.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
            v11Command.Parameters.AddWithValue("@CreatedDate", CStr(GetCurrentServerDateTime.Value))
            v11Command.Parameters.AddWithValue("@CreatedTime", CStr(GetCurrentServerDateTime.Value))
            ' The Where values equal the SET values taken from the same controls, so the key
            ' columns are rewritten with what they already hold.
            v11Command.Parameters.AddWithValue("@WhereTermCode", cmbTermCode.Text)
            v11Command.Parameters.AddWithValue("@WhereStudentNo", cmbStudent.Text)
            v11Command.Parameters.AddWithValue("@WhereEnrolledNo", txtEnrolledNo.Text)
            v11Command.Parameters.AddWithValue("@WhereObsItem", txtObs.Text)
            v11Command.Parameters.AddWithValue("@WhereSubjectCode", lblSubjectCode.Text)
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()

            ' Reached only if ExecuteNonQuery did not throw; the row count is not checked, so a
            ' key that matches nothing still shows this message.
            MsgBox("Subject Observation grade updated successfully.", vbInformation, "Grading Observation")
            If floggingstatus = "Yes" Then   'Log action if flogging is on
                _logStatement = cmbStudent.Text & " updated grade of an obs for " & cmbTermCode.Text

                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@UserID , @RecordID , @Activity , @Time , @Date )"
                With v11DataAdapter.InsertCommand.Parameters
                    .Clear()
                    .AddWithValue("@UserID", If(fappuserid, ""))
                    .AddWithValue("@RecordID", Trim(cmbTermCode.Text))
                    .AddWithValue("@Activity", _logStatement)
                    .AddWithValue("@Time", CStr(GetCurrentServerDateTime.Value))
                    .AddWithValue("@Date", CStr(GetCurrentServerDateTime.Value))
                End With
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
                v11DataAdapter.InsertCommand.Parameters.Clear()
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, vbExclamation, "Update Student Obs")
        End Try
    End Sub
    ''' <summary>
    ''' Updates the single tbTermObs record keyed by term, student number and enrolment number from
    ''' every assessment control. The UPDATE text is placed in the adapter's InsertCommand, which
    ''' here serves as a general command holder.
    ''' </summary>
    Private Sub UpdateStudentObsResults()
        Dim _logStatement As String
        Try
            'Update  field
            v11DataAdapter.InsertCommand.CommandText = "UPDATE tbTermObs set fStudentName = @StudentName , fAttendance = @Attendance ,fExpectedAttendance = @ExpectedAttendance ," &
            "fNextTermStartDate = @NextTermStartDate ,fNextClass = @NextClass, fNoAbsents = @NoAbsents ,fAchievement = @Achievement ," &
            "fObsDate = @ObsDate ,fObsTime = @ObsTime , fObsLocation = @ObsLocation ,fObsSetting = @ObsSetting ,fObsObserved = @ObsObserved ," &
            "fObsSpecial = @ObsSpecial, fObsPrediction = @ObsPrediction ,fConduct = @Conduct ,fAttitude = @Attitude ,fInterest = @Interest, " &
            "fClassTeacherRemarks = @ClassTeacherRemarks ,fHeadTeacherRemarks = @HeadTeacherRemarks ,fPromoted = @Promoted  ,fUserID = @UserID," &
            "fCreatedDate = @CreatedDate  , fCreatedTime = @CreatedTime  where  ftermcode=@WhereTermCode and fstudentno = @WhereStudentNo " &
            "and fStudentEnrolledNo = @WhereEnrolledNo"
            ' As with the other positional statements, the three Where values are added after all
            ' SET values to match their place in the text.
            With v11DataAdapter.InsertCommand.Parameters
                .Clear()
                .AddWithValue("@StudentName", If(stu_name_cmd, ""))
                .AddWithValue("@Attendance", CStr(Val(cmbAttendance.Text)))
                .AddWithValue("@ExpectedAttendance", CStr(refreshed_term_days))
                .AddWithValue("@NextTermStartDate", CStr(dateNextTerm.Value))
                .AddWithValue("@NextClass", cmbNextClass.Text)
                ' Computed inline the same way as _att in SaveStudentObsResults: Val(expected)
                ' minus Val(attended), e.g. 60 - 52 = 8.
                .AddWithValue("@NoAbsents", CStr(Val(txtExpectedAttendance.Text) - Val(cmbAttendance.Text)))
                .AddWithValue("@Achievement", cmbAchievement.Text)
                .AddWithValue("@ObsDate", CStr(dateObs.Value))
                .AddWithValue("@ObsTime", CStr(timeObs.Value))
                .AddWithValue("@ObsLocation", txtLocation.Text)
                .AddWithValue("@ObsSetting", txtClassroomSetting.Text)
                ' Values here are written untrimmed, whereas SaveStudentObsResults trims these
                ' remarks and observation fields.
                .AddWithValue("@ObsObserved", txtObservation.Text)
                .AddWithValue("@ObsSpecial", txtSpecial.Text)
                .AddWithValue("@ObsPrediction", txtPrediction.Text)
                .AddWithValue("@Conduct", cmbConduct.Text)
                .AddWithValue("@Attitude", cmbAttitude.Text)
                .AddWithValue("@Interest", cmbInterest.Text)
                .AddWithValue("@ClassTeacherRemarks", txtTeacherRemarks.Text)
                .AddWithValue("@HeadTeacherRemarks", txtHeadmasterRemarks.Text)
                .AddWithValue("@Promoted", cmbPromoted.Text)
                .AddWithValue("@UserID", If(fappuserid, ""))
                .AddWithValue("@CreatedDate", CStr(GetCurrentServerDateTime.Value))
                .AddWithValue("@CreatedTime", CStr(GetCurrentServerDateTime.Value))
                .AddWithValue("@WhereTermCode", cmbTermCode.Text)
                .AddWithValue("@WhereStudentNo", cmbStudent.Text)
                .AddWithValue("@WhereEnrolledNo", txtEnrolledNo.Text)
            End With
            v11Connection.Open()
            v11DataAdapter.InsertCommand.ExecuteNonQuery()
            v11Connection.Close()
            v11DataAdapter.InsertCommand.Parameters.Clear()
            ' Shown only when _msg is True, the same gate the insert routine uses.
            If _msg = True Then MsgBox("Student's assessment updated successfully.", vbInformation, "Student Assessment")

            If floggingstatus = "Yes" Then   'Log action if flogging is on
                _logStatement = cmbStudent.Text & " - updated assessment " & cmbTermCode.Text

                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@UserID , @RecordID , @Activity , @Time , @Date )"
                With v11DataAdapter.InsertCommand.Parameters
                    .Clear()
                    .AddWithValue("@UserID", If(fappuserid, ""))
                    .AddWithValue("@RecordID", Trim(cmbTermCode.Text))
                    .AddWithValue("@Activity", _logStatement)
                    .AddWithValue("@Time", CStr(GetCurrentServerDateTime.Value))
                    .AddWithValue("@Date", CStr(GetCurrentServerDateTime.Value))
                End With
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
                v11DataAdapter.InsertCommand.Parameters.Clear()
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, vbExclamation, "Update Student Assessment")
        End Try
    End Sub
    ''' <summary>
    ''' Grades the selected observation item for the current student and term. The four checks stop
    ''' with a prompt on the first empty field. It then calls cmdSave_Click with _msg set False, and
    ''' finally inserts or updates the grade row depending on whether one already exists.
    ''' </summary>
    Private Sub cmdGrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGrade.Click
        Dim _dt As DataTable
        Dim _n As Integer
        ' Cleared before cmdSave_Click runs so the results routines skip their success boxes
        ' during grading.
        _msg = False
        If cmbTermCode.Text = "" Then
            MsgBox("Select the term to continue.", vbExclamation, "Term Code")
            Exit Sub
        End If
        If cmbStudent.Text = "" Then
            MsgBox("Select the student to continue.", vbExclamation, "Student")
            Exit Sub
        End If
        If cmbGrade.Text = "" Then
            MsgBox("Select a grade to apply.", vbExclamation, "Grade")
            Exit Sub
        End If
        If txtObs.Text = "" Then
            MsgBox("Select an observation from the table below.", vbExclamation, "Observation")
            Exit Sub
        End If
        ' Called before the existence check; its own error handling is its own, and grading
        ' continues after it returns.
        cmdSave_Click(sender, e)
        Try
            v11DataSet.Reset()
            ' A grade row is matched by term, student, enrolment number, observation item and
            ' subject code, the same key UpdateStudentObs uses in its WHERE clause.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo from tbTermObsResults WHERE fStudentNo =@StudentNo" & " and fTermCode=@TermCode" _
            & " and fStudentEnrolledNo = @EnrolledNo" & " and fSubjectObsItem=@ObsItem" & " and fSubjectCode=@SubjectCode"
            With v11DataAdapter.SelectCommand.Parameters
                .Clear()
                .AddWithValue("@StudentNo", cmbStudent.Text)
                .AddWithValue("@TermCode", cmbTermCode.Text)
                .AddWithValue("@EnrolledNo", txtEnrolledNo.Text)
                .AddWithValue("@ObsItem", txtObs.Text)
                .AddWithValue("@SubjectCode", lblSubjectCode.Text)
            End With
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            _dt = v11DataSet.Tables(0)
            _n = _dt.Rows.Count
            ' Any existing match, even a duplicate, sends the grade to UpdateStudentObs, which
            ' rewrites every row with that key; no match inserts a new row.
            If _n > 0 Then
                UpdateStudentObs()
            Else
                SaveStudentObs()
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()

            MsgBox(ex.Message, vbExclamation, "Grading")
        End Try
    End Sub
#End Region

#Region "Navigations"
    ''' <summary>
    ''' Moves to the previous student in _studCache and wraps from the first to the last. locks and
    ''' [lock] are reset before the privilege check, so they are reset even when access is refused.
    ''' </summary>
    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        locks = 0
        [lock] = False
        Try
            If f_view_assess <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", vbExclamation, "Not allowed")
                Exit Sub
            End If
            ' Wraps before stepping: with _recNo 5 and _n_checker 0, it becomes 5 and then 4, the
            ' last cache index. From 1 it simply steps to 0.
            If _n_checker < 1 Then
                _n_checker = _recNo
            End If
            _n_checker = _n_checker - 1
            ' Setting the combo's text is how the next student is selected; any out-of-range index
            ' falls into the Catch below.
            cmbStudent.Text = _studCache(_n_checker)
        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", vbExclamation, "Error")
            cmdLookupTerm.Focus()
        End Try
    End Sub
    ''' <summary>
    ''' Moves to the next student in _studCache and wraps from the last to the first, with the same
    ''' lock reset and privilege check as cmdBack_Click.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        locks = 0
        [lock] = False
        Try
            If f_view_assess <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", vbExclamation, "Not allowed")
                Exit Sub
            End If
            ' With _recNo 5, index 4 is the last, so it is set to -1 and the increment below lands
            ' on 0.
            If _n_checker = _recNo - 1 Then
                _n_checker = -1
            End If
            _n_checker = _n_checker + 1
            cmbStudent.Text = _studCache(_n_checker)
        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", vbExclamation, "Error")
            cmdLookupTerm.Focus()
        End Try
    End Sub
    ''' <summary>
    ''' Shows how many tbTermObs records exist for the selected term against the student total in
    ''' txtNoStudents, e.g. "12/40 Students' Assessments Completed".
    ''' </summary>
    Private Sub NumberOfStudentAssessed()

        Try
            ' Uses the separate LovDataAdapter and LovDataSet, so the v11 objects used by the
            ' grading code are untouched.
            LovDataSet.Reset()
            LovDataAdapter.SelectCommand.CommandText = "SELECT Count(*) FROM tbTermObs WHERE fTermCode =@TermCode"
            With LovDataAdapter.SelectCommand.Parameters
                .Clear()
                .AddWithValue("@TermCode", cmbTermCode.Text)
            End With
            LovDataAdapter.Fill(LovDataSet)
            LovDataAdapter.SelectCommand.Parameters.Clear()
            Dim _lovdt As DataTable = LovDataSet.Tables(0)
            Dim i As Integer
            i = _lovdt.Rows.Count

            ' COUNT(*) returns one row even when no records match, so Rows(0) exists and shows 0
            ' for an empty term.
            lblNoAssessment.Text = _lovdt.Rows(0).Item(0) & "/" & txtNoStudents.Text & " Students' Assessments Completed"
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Number of Student Assessed")
        End Try

    End Sub
#End Region
End Class
