' Runs a form's observation save and delete, its list-of-values pickers and an automatic
' attendance count, all against an OLE DB database through the shared v11DataAdapter, v11DataSet
' and v11Connection. Each handler rewrites the CommandText and parameters of the adapter's Select,
' Insert, Update or Delete command before using it, so nothing carries over from one call to the
' next. Handlers open the connection only around ExecuteNonQuery calls and close it again in their
' Catch blocks if a failure left it open. Pickers set lov_type and lov_Table before showing a
' me_LOV dialog, then read lov_ID once it returns OK.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports Shell32

Partial Public Class frmObservation
    Inherits System.Windows.Forms.Form

#Region "records save/update state"
    ''' <summary>
    ''' Both the term and the student must be chosen. The existence check then decides between the
    ''' update routine and the first-save routine, so saving the same student and term again goes
    ''' down the update path.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try

            If cmbTermCode.Text = "" Or cmbStudent.Text = "" Then
                MsgBox("Select the term or student to continue.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Term Code")
                Exit Sub
            End If

            'save student's scores once before else if student scores present, use the UPDATE command instead
            v11DataSet.Reset()
            ' The existence check keys on fStudentNo plus fTermCode. Any count of one or more
            ' matching rows, duplicates included, selects the update path.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo from tbTermObs WHERE fStudentNo = ? and fTermCode = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fStudentNo", Me.cmbStudent.Text)
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", Me.cmbTermCode.Text)
            v11DataAdapter.Fill(v11DataSet)

            ' Tables(0) is this query's result only because the Reset just before Fill emptied the
            ' DataSet.
            Dim v11myTable As DataTable = v11DataSet.Tables(0)

            Dim lCount As Integer
            lCount = v11myTable.Rows.Count

            If lCount > 0 Then
                UpdateStudentObsResults()       'run the student record update function
                _msg = True
            Else
                SaveStudentObsResults()         'else run the first save function
                _msg = True
            End If

            ' The assessed count is refreshed after either save path. It is skipped when the
            ' lookup or a save routine throws, because control jumps straight to the Catch.
            NumberOfStudentAssessed()

        Catch ex As Exception
            ' Any exception from the lookup or from either save routine ends here, and only a
            ' generic message is shown; ex is not displayed.
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error - Saving")
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Chooses an achievement key through the me_LOV dialog. Cancelling leaves cmbAchievement
    ''' unchanged.
    ''' </summary>
    Private Sub cmdAchievement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAchievement.Click

        lov_type = "Achievement Key"
        lov_Table = "tbAchievementKey"

        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' The Contains test keeps the list free of duplicates. Picking the same key twice adds one
        ' item the first time and only reselects it the second time.
        If cmbAchievement.Items.Contains(lov_ID) Then
        Else
            cmbAchievement.Items.Add(lov_ID)
        End If
        cmbAchievement.Text = lov_ID

    End Sub

    ''' <summary>
    ''' Overwrites fCurrentActivity on the tbUserMonitor row for fappuserid. Errors are shown in a
    ''' message box and not rethrown, so a failed log never stops the caller's flow.
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)
        Try
            ' The adapter's UpdateCommand serves here as a plain command. ExecuteNonQuery needs an
            ' open connection, which is why it is wrapped in Open and Close.
            v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity = ? WHERE fUserID = ?"
            v11DataAdapter.UpdateCommand.Parameters.Clear()
            v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fCurrentActivity", activity)
            v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fUserID", fappuserid)
            v11Connection.Open()
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            v11Connection.Close()
        Catch ex As Exception
            ' The close happens only if the failure came after Open and left the connection open.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Log User Activities")
        End Try
    End Sub


    ''' <summary>
    ''' Checks run in a fixed order: teacher identity first, which logs the blocked attempt, then
    ''' the lock reset and activity log, then the privilege check. A user who fails only the
    ''' privilege check still has the deletion activity logged.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' The comparison below reads subjTeacherLoginID after this call, which receives the
        ' selected term code.
        Call GetSubjectTeacherID(Me.cmbTermCode.Text)

        If subjTeacherLoginID <> fappuserid Then
            MsgBox("Only Class Teachers can delete an assessment. Contact the administrator for any help.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Delete Assessment")
            LogUserActivityInMonitor("Unauthorised deletion of student scores blocked")
            Exit Sub
        End If

        ' Clears the same two shared lock fields that cmdAutorize_Click clears before running
        ' automatic attendance.
        locks = 0
        [lock] = False
        LogUserActivityInMonitor("Deletion of Pupil's Observation")
        ' The check is exact: only the string "Yes" passes, and any other value, including an
        ' empty one, blocks the delete.
        If f_manage_assess = "Yes" Then
            'Do Nothing 
        Else
            MsgBox("You have no 'manage assess' privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Not allowed")
            Exit Sub
        End If

        Try
            v11DataSet.Reset()
            ' The lookup uses the enrolled number and the selected term. The DELETE below removes
            ' only the rows with that number in that term.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentEnrolledNo from tbTermObs WHERE fStudentEnrolledNo = ? and fTermCode = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fStudentEnrolledNo", Me.txtEnrolledNo.Text)
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", Me.cmbTermCode.Text)
            v11DataAdapter.Fill(v11DataSet)

            Dim v11myTable As DataTable = v11DataSet.Tables(0)

            Dim lCount As Integer
            lCount = v11myTable.Rows.Count

            ' Confirmation is asked only when at least one row exists. With no rows the handler
            ' goes straight to refreshing the assessed count, showing nothing.
            If lCount > 0 Then
                If MsgBox("Do you really want to delete this observation entry? This cannot be undone automatically.", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then
                    'delete record
                    v11DataAdapter.DeleteCommand.CommandText = "DELETE FROM tbTermObs WHERE fStudentEnrolledNo = ? and fTermCode = ?"
                    v11DataAdapter.DeleteCommand.Parameters.Clear()
                    v11DataAdapter.DeleteCommand.Parameters.AddWithValue("@fStudentEnrolledNo", Trim(txtEnrolledNo.Text))
                    v11DataAdapter.DeleteCommand.Parameters.AddWithValue("@fTermCode", Me.cmbTermCode.Text)
                    v11Connection.Open()
                    v11DataAdapter.DeleteCommand.ExecuteNonQuery()
                    v11Connection.Close()

                    ' Calls the student selection handler directly with this click's sender and e,
                    ' so whatever it loads runs again once the rows are gone.
                    Call cmbStudent_SelectedIndexChanged(sender, e)

                    MsgBox("Observation has been deleted successfully.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Deleted")
                    ' A log row is written only when floggingstatus is exactly "Yes". frecordid
                    ' takes the student text and factivity takes the term code plus fixed text.
                    ' ftime and fdate each come from a separate GetCurrentServerDateTime call
                    ' converted by CStr.
                    If floggingstatus = "Yes" Then
                        Dim factString As String = Me.cmbTermCode.Text & " pupil's observations deleted successfully"

                        v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(? , ? , ? , ? , ?)"
                        v11DataAdapter.InsertCommand.Parameters.Clear()
                        v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fuserid", fappuserid)
                        v11DataAdapter.InsertCommand.Parameters.AddWithValue("@frecordid", Me.cmbStudent.Text)
                        v11DataAdapter.InsertCommand.Parameters.AddWithValue("@factivity", factString)
                        v11DataAdapter.InsertCommand.Parameters.AddWithValue("@ftime", CStr(GetCurrentServerDateTime()))
                        v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fdate", CStr(GetCurrentServerDateTime()))
                        v11Connection.Open()
                        v11DataAdapter.InsertCommand.ExecuteNonQuery()
                        v11Connection.Close()
                    End If
                End If

            End If

            NumberOfStudentAssessed()

        Catch ex As Exception
            ' Covers failures in the delete or in the log insert, either of which can leave the
            ' connection open.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Delete Pupil's Observations")

        End Try

    End Sub

    ''' <summary>
    ''' Stores the term code, enrolled number and subject code in obsTC, obsEN and obsSC before
    ''' showing the dialog. The dialog's result is not used after it closes.
    ''' </summary>
    Private Sub lblGrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGrade.Click

        lov_type = "Pupil Subject's Observations"
        lov_Table = "tbTermObsResults"
        obsTC = Me.cmbTermCode.Text
        obsEN = Me.txtEnrolledNo.Text
        obsSC = Me.lblSubjectCode.Text

        Dim lov2 As New me_LOV
        If lov2.ShowDialog() <> DialogResult.OK Then Exit Sub

    End Sub

    Private Sub dateObs_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dateObs.ValueChanged
    End Sub

    ''' <summary>
    ''' Follows the same pick-and-add-once pattern as the achievement picker, but for cmbGrade.
    ''' </summary>
    Private Sub cmdSelectGrade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSelectGrade.Click

        lov_type = "Grading System Key"
        lov_Table = "tbGradingSystemKey"

        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub

        If cmbGrade.Items.Contains(lov_ID) Then
        Else
            cmbGrade.Items.Add(lov_ID)
        End If
        cmbGrade.Text = lov_ID

    End Sub

#Region "automated student attendance"

    ''' <summary>
    ''' Shows the full txtTerm text in a message box.
    ''' </summary>
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        MsgBox(txtTerm.Text, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Term")
    End Sub
#End Region

#Region "Minimize form feature"
    ''' <summary>
    ''' Shell.ToggleDesktop shows or hides the desktop for all windows, not just this form. The COM
    ''' Shell object is created fresh on each click.
    ''' </summary>
    Private Sub picMinimizeForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picMinimizeForm.Click
        Dim minimize As New Shell32.Shell
        minimize.ToggleDesktop()
        minimize = Nothing
    End Sub
#End Region

    ''' <summary>
    ''' Clears the shared lock fields before starting the attendance run, the same reset that
    ''' cmdDelete_Click performs.
    ''' </summary>
    Private Sub cmdAutorize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAutorize.Click
        'authorize running the  
        locks = 0
        [lock] = False
        Call Record_Student_Attendance_Automatically()
    End Sub

    ''' <summary>
    ''' Makes two passes over the first N items of cmbStudent, where N = Val(txtNoStudents.Text):
    ''' one counts attendance, the other writes the counts. cmbStudent must hold at least N items,
    ''' or Items(i) throws and the Catch reports it.
    ''' </summary>
    Private Sub Record_Student_Attendance_Automatically()
        ''''''''''''''''show progress bar
        myProgressBar.Value = 0
        myProgressBar.Visible = True
        ' The bar steps once per student in each pass, so its maximum is 2N. With N = 25 the
        ' maximum is 50: 25 steps while counting and 25 while updating. A non-numeric value makes
        ' Val return 0.
        myProgressBar.Maximum = Val(txtNoStudents.Text) * 2
        myProgressBar.Minimum = 0
        myProgressBar.Step = 1

        Try
            'exit if number of pupils is zero
            If Val(txtNoStudents.Text) = 0 Then
                myProgressBar.Visible = False
                Exit Sub
            End If

            '********** declaration: start
            Dim atCount((Val(txtNoStudents.Text) - 1)) As Integer
            '********** declaration: end

            '****************************************************************************
            'enable tbstudentAttendanceSettings;fECHECK if attendance system is automated or manual
            v11DataSet.Reset()
            ' The term must match exactly one row. Zero rows and duplicate rows both produce the
            ' "no such term" message.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fEnableAutoAttendance FROM tbTerm where ftermcode = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@ftermcode", Me.cmbTermCode.Text)
            v11DataAdapter.Fill(v11DataSet)

            Dim v11myTable_TermSettings As DataTable = v11DataSet.Tables(0)

            Dim st1 As String = ""

            '*********return the first value found
            If v11myTable_TermSettings.Rows.Count = 1 Then
                ' Assigning the item to a String throws if the column is DBNull, and the Catch
                ' then reports it.
                st1 = v11myTable_TermSettings.Rows(0).Item(0)
            Else
                MsgBox("There is no such term.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Invalid Term")
                myProgressBar.Visible = False
                Exit Sub
            End If

            If st1 = "Yes" Then
                'Do nothing
            ElseIf st1 = "No" Then
                ' "No" stops the run and "Yes" goes straight to counting. Any other value falls
                ' through to the global tbStudentAttendanceSettings table.
                MsgBox("Student attendance system settings has been overwritten to Manual.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Student Attendance")
                myProgressBar.Visible = False
                Exit Sub
            Else
                '***** Get attendance registration criteria
                v11DataSet.Reset()
                ' The settings table is read as a single row. If it has any other row count,
                ' autoAttendanceSystem and forPresent keep the values they held before this call.
                v11DataAdapter.SelectCommand.CommandText = "SELECT fEnableAutoAttendance, fAttendanceStatus FROM tbStudentAttendanceSettings"
                v11DataAdapter.Fill(v11DataSet)
                Dim v11myTable_AttendanceSettings As DataTable = v11DataSet.Tables(0)
                '*********return the first value found
                If v11myTable_AttendanceSettings.Rows.Count = 1 Then
                    autoAttendanceSystem = v11myTable_AttendanceSettings.Rows(0).Item(0)
                    forPresent = v11myTable_AttendanceSettings.Rows(0).Item(1)
                End If

                ' Only "No" stops the run; any other value lets counting proceed.
                If autoAttendanceSystem = "No" Then
                    MsgBox("Student attendance system has been set to Manual. See the administrator for any help you may need.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Attendance system")
                    myProgressBar.Visible = False
                    Exit Sub
                End If

            End If
            '***** Get attendance registration criteria
            '****************************************************************************

            '############ For loop:postions in text based arrays: Start
            For i As Integer = 0 To (Val(txtNoStudents.Text) - 1) Step 1

                'Cont. from get attendance criteria
                Dim svMyData2 As New DataSet
                '.....empty the dataset previusly containing scores of a different subect [ reset seems not to work]

                v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbDailyRegister WHERE fStudentID = ? and fTermCode = ? and fStatus = ?"
                ' A new DataSet on each pass keeps Tables(0) limited to this student's rows. The
                ' count of tbDailyRegister rows matching student, term and status becomes that
                ' student's attendance; three matching rows give atCount(i) = 3.
                v11DataAdapter.SelectCommand.Parameters.Clear()
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fStudentID", CStr(Me.cmbStudent.Items(i)))
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", Me.cmbTermCode.Text)
                ' On the "Yes" path the status filter uses whatever forPresent already held,
                ' because that path does not load it here.
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fStatus", CStr(forPresent))
                v11DataAdapter.Fill(svMyData2)

                Dim v11mytable2 As DataTable = svMyData2.Tables(0)
                Dim intMyvalue2 As Integer = 0

                intMyvalue2 = v11mytable2.Rows.Count
                ' atCount was sized to N (indices 0 to N-1), the same bounds as both loops.
                atCount(i) = intMyvalue2
                myProgressBar.PerformStep()

            Next
            '############ For loop:postions in text based arrays: End

            '############ For loop: save pupils attendance: Start
            v11Connection.Open()
            ' All updates share one connection opened once. If one update fails, the Catch closes
            ' the connection, and the updates already executed stay applied.
            For i As Integer = 0 To (Val(txtNoStudents.Text) - 1) Step 1

                '*****************
                v11DataAdapter.UpdateCommand.CommandText = "UPDATE  tbTermResults SET fAttendance = ? WHERE fStudentNo = ? AND fTermCode = ?"
                v11DataAdapter.UpdateCommand.Parameters.Clear()
                ' The count is stored as text. The UPDATE changes only existing tbTermResults
                ' rows, so a student with no row for the term is left unaffected.
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fAttendance", CStr(atCount(i)))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fStudentNo", CStr(Me.cmbStudent.Items(i)))
                v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fTermCode", Me.cmbTermCode.Text)
                v11DataAdapter.UpdateCommand.ExecuteNonQuery()
                myProgressBar.PerformStep()

            Next
            v11Connection.Close()
            '############ For loop: save pupils attendance: End

            If floggingstatus = "Yes" Then
                ' Here frecordid is the trimmed term code, whereas the delete log stores the
                ' student text.
                Dim strMessage As String = Me.cmbTermCode.Text & " students auto attend"
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(? , ? , ? , ? , ?)"
                v11DataAdapter.InsertCommand.Parameters.Clear()
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fuserid", fappuserid)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@frecordid", Trim(Me.cmbTermCode.Text))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@factivity", strMessage)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@ftime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fdate", CStr(GetCurrentServerDateTime()))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If

            ' The bar is reset and hidden only on this success path.
            myProgressBar.Value = 0
            myProgressBar.Visible = False
            MsgBox("Auto student attendance records completed successfully.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Auto attendance")
            '****************************************************************************

        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Record Attendance Automatically")
        End Try
        '****************************************************************************
    End Sub

    Private Sub cmbClassCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbClassCode.SelectedIndexChanged

    End Sub

End Class
