''' <summary>
''' One form serves three settings screens, chosen by the shared value isStudentEmployeeSBA: 0 is
''' student attendance, 1 is SBA and 2 is the employee check-in time. On load it records the opened
''' screen in tbUserMonitor, shows the matching panel and fills its controls from a settings table
''' that is expected to hold exactly one row. On save it reloads the current user's group privileges
''' into shared fields and calls the matching save routine. That routine checks one privilege flag,
''' writes the setting, optionally adds a tbLog row, and then the form closes. Every query goes
''' through the same connection, adapter and dataset, which live outside this class, so each use
''' first resets the dataset or clears the command's parameters.
''' </summary>
Public Class frmTimeCheckIn

    ''' <summary>
    ''' This handles the form's own Load event. The connection string is assigned first because
    ''' LogUserFormInMonitor opens the connection straight away. Any mode value other than 0, 1 or 2
    ''' only shows a warning, and every panel stays hidden.
    ''' </summary>
    Private Sub frmManageUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        v11Connection.ConnectionString = appServer

        LogUserFormInMonitor()

        If isStudentEmployeeSBA = 0 Then
            lblTitle.Text = "Student Attendance Settings"
            panel_Student.Visible = True
            ' The status list is filled before the stored settings are read, so the combo already
            ' holds its items when GetSetStudentAttendance writes the saved status into its text.
            GET_ATTENDANCE_STATUS()
            GetSetStudentAttendance()
        ElseIf isStudentEmployeeSBA = 1 Then
            lblTitle.Text = "SBA Settings"
            panel_SBA.Visible = True
            GetSetSBA()
        ElseIf isStudentEmployeeSBA = 2 Then
            lblTitle.Text = "Employee Check-In Time Settings"
            panel_Employee.Visible = True
            GetSetTimeNumbers()
        Else
            MsgBox("Back door is not acceptable.", MsgBoxStyle.Exclamation, "Intruder Detected")
        End If

    End Sub

    Private Sub GetSetSBA()
        ' Reset drops the tables left by the previous query, so Tables(0) below always refers to
        ' this query's result.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fEnableSBA FROM tbSBA"
        v11DataAdapter.Fill(v11DataSet)
        Dim v11DataTable As DataTable = v11DataSet.Tables(0)

        ' Exactly one row is accepted. With zero rows or several rows, the checkbox keeps its
        ' designer state and only a message is shown.
        If v11DataTable.Rows.Count = 1 Then
            ' The flag is stored as text, and only an exact "Yes" checks the box. A null value
            ' converts to an empty string and unchecks it.
            If Convert.ToString(v11DataTable.Rows(0)(0)) = "Yes" Then
                chkEnableSBA.Checked = True
            Else
                chkEnableSBA.Checked = False
            End If
        Else
            MsgBox("There is problem with SBA settings. Contact the administrator for help.", MsgBoxStyle.Exclamation, "SBA Settings")
        End If
    End Sub

    Private Sub GET_ATTENDANCE_STATUS()
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbStudentAttendanceStatus"
            v11DataAdapter.Fill(v11DataSet)

            Dim v11DataTable As DataTable = v11DataSet.Tables(0)
            Dim numberOfRows As Integer

            numberOfRows = v11DataTable.Rows.Count
            ' The list is cleared first, so reopening or reloading does not duplicate the
            ' statuses.
            cmbAttendance.Items.Clear()

            For X = 0 To numberOfRows - 1
                cmbAttendance.Items.Add(Convert.ToString(v11DataTable.Rows(X)(0)))
            Next
            ' The trailing empty item lets the user clear the status. SaveStudentSetting rejects
            ' an empty status only while auto attendance is checked.
            cmbAttendance.Items.Add("")

        Catch ex As Exception
            ' Any failure shows only the exception text, and the combo may be left partly filled.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LogUserFormInMonitor()
        ' Parameters from an earlier update are cleared, so only the user ID is bound to the
        ' single ? placeholder.
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        If isStudentEmployeeSBA = 0 Then
            v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fOpenedForms ='Student Attendance Settings' WHERE fUserID = ?"
            ' If(fappuserid, "") substitutes an empty string when no user ID is set, so the update
            ' then matches only a row whose fUserID is empty.
            v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fUserID", If(fappuserid, ""))
        ElseIf isStudentEmployeeSBA = 2 Then
            v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fOpenedForms ='Employee Set Check In Time' WHERE fUserID = ?"
            v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fUserID", If(fappuserid, ""))
        ElseIf isStudentEmployeeSBA = 1 Then
            v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fOpenedForms ='SBA Settings' WHERE fUserID = ?"
            v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fUserID", If(fappuserid, ""))
        Else
            MsgBox("Back door is not acceptable.", MsgBoxStyle.Exclamation, "Intruder detected")
        End If

        ' The Finally block closes the shared connection even when the update throws, so a later
        ' Open on it does not fail because it is already open.
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
    End Sub

    Private Sub GetSetStudentAttendance()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fEnableAutoAttendance, fAttendanceStatus FROM tbStudentAttendanceSettings"
        v11DataAdapter.Fill(v11DataSet)
        Dim v11DataTable As DataTable = v11DataSet.Tables(0)

        ' The same one-row rule as the SBA settings applies here. On success, both the checkbox
        ' and the stored status text are restored.
        If v11DataTable.Rows.Count = 1 Then
            If Convert.ToString(v11DataTable.Rows(0)(0)) = "Yes" Then
                chkAttendanceOption.Checked = True
            Else
                chkAttendanceOption.Checked = False
            End If

            ' The text is assigned directly, so a stored status that is missing from
            ' tbStudentAttendanceStatus still appears in the combo.
            cmbAttendance.Text = Convert.ToString(v11DataTable.Rows(0)(1))
        Else
            MsgBox("There is problem with student attendance settings. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Student Attendance Settings")
        End If
    End Sub

    Private Sub GetSetTimeNumbers()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fHour, fMinute FROM tbTimeCheckIn"
        v11DataAdapter.Fill(v11DataSet)
        Dim v11DataTable As DataTable = v11DataSet.Tables(0)

        If v11DataTable.Rows.Count = 1 Then
            ' Convert.ToInt16 normalises the stored number before it is shown. For example, a
            ' stored 07 becomes 7, which is displayed as "7".
            cmbHour.Text = Convert.ToInt16(v11DataTable.Rows(0)(0))
            cmbMinute.Text = Convert.ToInt16(v11DataTable.Rows(0)(1))
        Else
            MsgBox("There is problem with employee set check in time. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Set Check In Time")
        End If
    End Sub

    ''' <summary>
    ''' Privileges are resolved in two steps: user ID to group name, then group name to that group's
    ''' row. The values land in shared fields that the save routines test.
    ''' </summary>
    Public Sub GetUserPriv()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappusergroup FROM tbApplicationUsers WHERE fappuserid = ?"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fappuserid", If(fappuserid, ""))
        v11DataAdapter.Fill(v11DataSet)
        Dim v11DataTable As DataTable = v11DataSet.Tables(0)

        ' If the user is not found, fusergroup keeps whatever value it held before, and the second
        ' query uses that value.
        If v11DataTable.Rows.Count = 1 Then
            fusergroup = Convert.ToString(v11DataTable.Rows(0)(0))
        End If

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        ' Columns are read by ordinal position, so the column order of tbApplicationUserGroups
        ' must match these indexes. Column 0 and columns 22 to 24 are not read.
        v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbApplicationUserGroups WHERE fusergroup = ?"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fusergroup", If(fusergroup, ""))
        v11DataAdapter.Fill(v11DataSet)
        Dim v11DataTable1 As DataTable = v11DataSet.Tables(0)

        ' If no single group row matches, every privilege field keeps its previous value.
        If v11DataTable1.Rows.Count = 1 Then
            f_desc = Convert.ToString(v11DataTable1.Rows(0)(1))
            f_view_stud_info = Convert.ToString(v11DataTable1.Rows(0)(2))
            f_manage_stud_info = Convert.ToString(v11DataTable1.Rows(0)(3))
            f_view_stud_hist = Convert.ToString(v11DataTable1.Rows(0)(4))
            f_view_enroll = Convert.ToString(v11DataTable1.Rows(0)(5))
            f_enroll = Convert.ToString(v11DataTable1.Rows(0)(6))
            f_disenroll = Convert.ToString(v11DataTable1.Rows(0)(7))
            f_view_assess = Convert.ToString(v11DataTable1.Rows(0)(8))
            f_manage_assess = Convert.ToString(v11DataTable1.Rows(0)(9))
            f_cipher_assess = Convert.ToString(v11DataTable1.Rows(0)(10))
            f_report = Convert.ToString(v11DataTable1.Rows(0)(11))
            f_manage_school = Convert.ToString(v11DataTable1.Rows(0)(12))
            f_select_school = Convert.ToString(v11DataTable1.Rows(0)(13))
            f_manage_class = Convert.ToString(v11DataTable1.Rows(0)(14))
            f_manage_term = Convert.ToString(v11DataTable1.Rows(0)(15))
            f_gen_option = Convert.ToString(v11DataTable1.Rows(0)(16))
            f_aggregate = Convert.ToString(v11DataTable1.Rows(0)(17))
            f_grading = Convert.ToString(v11DataTable1.Rows(0)(18))
            f_subject = Convert.ToString(v11DataTable1.Rows(0)(19))
            f_users = Convert.ToString(v11DataTable1.Rows(0)(20))
            f_user_groups = Convert.ToString(v11DataTable1.Rows(0)(21))

            f_acct_view = Convert.ToString(v11DataTable1.Rows(0)(25))
            f_acct_manage = Convert.ToString(v11DataTable1.Rows(0)(26))
            f_acct_transactions = Convert.ToString(v11DataTable1.Rows(0)(27))
        End If

    End Sub

    ''' <summary>
    ''' The ? placeholders are positional, so parameters must be added in the same order as they
    ''' appear in the SQL. Here that order is activity first, then user ID.
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity = ? WHERE fUserID = ?"
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fCurrentActivity", If(activity, ""))
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fUserID", If(fappuserid, ""))
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click

        ' Privileges are reloaded on every save, so changes to the group settings take effect
        ' without reopening the form.
        GetUserPriv()

        If isStudentEmployeeSBA = 0 Then
            SaveStudentSetting()
        ElseIf isStudentEmployeeSBA = 2 Then
            SaveEmployeeSetting()
        ElseIf isStudentEmployeeSBA = 1 Then
            SaveSBA()
        Else
            MsgBox("Back door is not acceptable.", MsgBoxStyle.Exclamation, "Intruder detected")
        End If

        ' The form closes after any outcome. That includes a denied privilege or a failed
        ' validation, because those routines exit early and return here.
        Me.Close()

    End Sub

    Private Sub SaveSBA()
        ' The activity is recorded before the privilege check, so the monitor is updated even for
        ' attempts that are then refused.
        LogUserActivityInMonitor("Update SBA settings")

        locks = 0
        lock = False

        Try
            ' The SBA setting is gated by f_manage_term. The empty Then branch means only the
            ' exact value "Yes" lets execution continue.
            If f_manage_term = "Yes" Then
            Else
                MsgBox("You are not privileged to do this task. Contact the administrator for any assistance.", MsgBoxStyle.Exclamation, "Manage Term")
                Exit Sub
            End If


            Dim enableSBA As String = ""
            ' The checkbox is mapped back to the same "Yes"/"No" text that GetSetSBA reads.
            If chkEnableSBA.Checked = True Then
                enableSBA = "Yes"
            Else
                enableSBA = "No"
            End If

            v11DataAdapter.UpdateCommand.Parameters.Clear()
            ' The update has no WHERE clause, so every row in tbSBA receives the value, in line
            ' with the one-row expectation on load.
            v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbSBA SET fEnableSBA ='" + enableSBA + "'"

            v11Connection.Open()
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            v11Connection.Close()

            ' An audit row is written only when the shared flag floggingstatus is "Yes". ftime and
            ' fdate each come from a separate server time call and are stored as strings.
            If floggingstatus = "Yes" Then
                Dim txt As String = "SBA settings set to " + enableSBA
                v11DataAdapter.InsertCommand.Parameters.Clear()
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(? , ? , ? ,  ? ,  ? )"
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fuserid", If(fappuserid, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@frecordid", cmbHour.Text)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@factivity", txt)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@ftime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fdate", CStr(GetCurrentServerDateTime()))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If

        Catch ex As Exception
            ' After a failure, the connection is closed if it is still open, so the next Open on
            ' the shared connection succeeds.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub


    Private Sub SaveStudentSetting()
        LogUserActivityInMonitor("Updates student attendance settings")

        locks = 0
        lock = False

        Try
            ' Student attendance uses the same f_manage_term privilege as the SBA setting.
            If f_manage_term = "Yes" Then
            Else
                MsgBox("You are not privileged to do this task. Contact the administrator for any assistance.", MsgBoxStyle.Exclamation, "Manage Term")
                Exit Sub
            End If


            'check if attendance check box was checked
            If chkAttendanceOption.Checked = True AndAlso cmbAttendance.Text = "" Then
                ' Auto attendance needs a status. An unchecked box may be saved with an empty
                ' status.
                MsgBox("Please select the attendance status that will be used to calculate the total number of attendance days on students' terminal reports.", MsgBoxStyle.Exclamation, "Student Attendance")
                Exit Sub
            End If


            Dim enableAttendance As String = ""
            If chkAttendanceOption.Checked = True Then
                enableAttendance = "Yes"
            Else
                enableAttendance = "No"
            End If


            v11DataAdapter.UpdateCommand.Parameters.Clear()
            ' With no WHERE clause, every row in tbStudentAttendanceSettings is updated. The
            ' parameters below are added in the order of the placeholders, flag first and then
            ' status.
            v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbStudentAttendanceSettings SET fEnableAutoAttendance = ?, fAttendanceStatus= ?"
            v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fEnableAutoAttendance", enableAttendance)
            v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fAttendanceStatus", cmbAttendance.Text)
            v11Connection.Open()
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            v11Connection.Close()

            If floggingstatus = "Yes" Then
                ' For example, a checked box and a status S produce "Student Attendance settings
                ' set to Yes to S".
                Dim txt As String = "Student Attendance settings set to " + enableAttendance + " to " + cmbAttendance.Text
                v11DataAdapter.InsertCommand.Parameters.Clear()
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(? , ? , ? ,  ? ,  ? )"
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fuserid", If(fappuserid, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@frecordid", cmbHour.Text)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@factivity", txt)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@ftime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fdate", CStr(GetCurrentServerDateTime()))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If

        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub SaveEmployeeSetting()
        LogUserActivityInMonitor("Updates employee set check in time")

        locks = 0
        lock = False

        Try
            ' The employee check-in time is gated by f_users, not by f_manage_term.
            If f_users = "Yes" Then
            Else
                MsgBox("You are not privileged to do this task. Contact the administrator for any assistance.", MsgBoxStyle.Exclamation, "Update user profile")
                Exit Sub
            End If


            'check hour
            If cmbHour.Text = "" Then
                MsgBox("Please select hour of day.", MsgBoxStyle.Exclamation, "Hour")
                Exit Sub
            End If

            'check minute
            If cmbMinute.Text = "" Then
                MsgBox("Please select minute of hour of day.", MsgBoxStyle.Exclamation, "Minute")
                Exit Sub
            End If

            v11DataAdapter.UpdateCommand.Parameters.Clear()
            ' Val reads the leading number of the combo text. For example, "08" becomes 8 and is
            ' written as '8', and text with no leading digits becomes 0.
            v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbTimeCheckIn SET fHour ='" & Val(cmbHour.Text) & "', fMinute='" & Val(cmbMinute.Text) & "'"
            v11Connection.Open()
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            v11Connection.Close()

            If floggingstatus = "Yes" Then
                ' The log uses the raw combo text, not the Val result. For example, "08" and "30"
                ' produce "Employee check in time set 08:30".
                Dim txt As String = "Employee check in time set " + cmbHour.Text + ":" + cmbMinute.Text
                v11DataAdapter.InsertCommand.Parameters.Clear()
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(? , ? , ? ,  ? ,  ? )"
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fuserid", If(fappuserid, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@frecordid", cmbHour.Text)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@factivity", txt)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@ftime", CStr(GetCurrentServerDateTime()))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@fdate", CStr(GetCurrentServerDateTime()))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If

        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Closing here writes nothing, so unsaved changes on the form are discarded.
        Me.Close()
    End Sub
End Class
