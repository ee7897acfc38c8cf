Imports System.Data.OleDb
Imports System.IO

Public Class frmEmployeeSchoolTime

    ''' <summary>
    ''' Decrypts a stored password with Simple3DES. Any exception from construction or decryption is
    ''' caught, so a value that cannot be decrypted comes back as an empty string instead of an
    ''' error.
    ''' </summary>
    Private Function Decode_Password(ByVal myPass_cipher As String) As String
        Dim strResult As String
        strResult = myPass_cipher ' Input
        ' The key given here must be the one the stored cipher text was encrypted with. Otherwise
        ' DecryptData fails and the caller receives "".
        Dim DES As New Simple3DES("PLACEHOLDER_KEY")
        Try
            Dim result As String = DES.DecryptData(strResult)
            Return (result)
        Catch ex As Exception
            Return ("")
        End Try
    End Function

    ''' <summary>
    ''' Maps a month number to the three-letter English name used to build "day-Mon-year time"
    ''' strings, which are then converted to Date values for the pickers. Because the month is
    ''' spelled out, day and month cannot be swapped by the parse. For example, 3 gives "Mar", so
    ''' day 7 of month 3 becomes "7-Mar-" followed by the year and the time.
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
            ' Any value outside 1 to 12 falls back to "Jan". Every caller in this form passes a
            ' DateTime.Month, which is always within 1 to 12.
            Case Else
                Return "Jan"
        End Select
    End Function

    ''' <summary>
    ''' Starts the form collapsed to the verification strip and sets the day window to the server's
    ''' current date. It then loads the employee picture and the check-in threshold.
    ''' GetSetTimeNumbers must succeed before any save or check-in, because the On time/Late rule
    ''' reads mHour and mMinute.
    ''' </summary>
    Private Sub frmEmployeeSchoolTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A height of 125 shows only the password row. Successful verification expands the panel
        ' to 250 so panelDetails fits.
        sPanel.Size = New Size(595, 125)
        ' Centering uses the form's size at this moment, before Dock is changed to Fill.
        ResizeForm()
        Me.Dock = DockStyle.Fill

        ' The window runs from 12:00 AM to 11:59 PM of one day, and later queries filter fDate
        ' between the two values. For example, day 7 of month 3 gives "7-Mar-" plus the year plus
        ' " 12:00 AM".
        dateFrom.Value = GetCurrentServerDateTime.Value.Day & "-" & GetMonth(GetCurrentServerDateTime.Value.Month) & "-" & GetCurrentServerDateTime.Value.Year & " 12:00 AM"
        dateTo.Value = GetCurrentServerDateTime.Value.Day & "-" & GetMonth(GetCurrentServerDateTime.Value.Month) & "-" & GetCurrentServerDateTime.Value.Year & " 11:59 PM"

        ' The check-in and check-out pickers take the local clock, while the day window above
        ' comes from GetCurrentServerDateTime.
        dateTimeIn.Value = Now
        dateTimeOut.Value = Now

        ' Both connection objects use the same appServer connection string. Queries on
        ' v11Connection open and close it around each command.
        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer
        lblTeacher.Text = checkin_name
        txtPassword.Focus()
        FindEmployeePicture()
        GetSetTimeNumbers()
    End Sub

    ''' <summary>
    ''' Places sPanel in the middle of the form. With a 1000 x 600 form and a 595 x 125 panel, the
    ''' division gives 202.5 and 237.5. CInt rounds halves to even, so the location is (202, 238).
    ''' This must run again after sPanel.Size changes, or the panel stays off-centre.
    ''' </summary>
    Private Sub ResizeForm()
        ' calculate loc
        Dim absScreenWidth As Integer = CInt((Me.Width - sPanel.Width) / 2)
        Dim absScreenHeight As Integer = CInt((Me.Height - sPanel.Height) / 2)
        sPanel.Location = New Point(absScreenWidth, absScreenHeight)
    End Sub

    ''' <summary>
    ''' Admin save path. It looks for an existing row for checkin_id on the selected day and then
    ''' updates it or inserts a new one. Afterwards it locks the editing controls and closes the
    ''' form, whether or not the database step succeeded.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' This code will save the teachers time table record. 
        ' close the form
        dateTo.Value = dateFrom.Value.Day & "-" & GetMonth(dateFrom.Value.Month) & "-" & dateFrom.Value.Year & " 11:59 PM"

        ' Choosing "Good" stops here, before any database access. Every other choice is replaced
        ' anyway, because UpdateEmpTime and SaveEmpTime always overwrite cmbEntryStatus with a
        ' computed On time or Late.
        If cmbEntryStatus.Text = "Good" Then
            MsgBox("You are not allowed to select Good. No changes were made.", MsgBoxStyle.Exclamation, "Entry status")
            Exit Sub
        End If
        Try

            ' Normalizes the range to the whole day chosen in dateFrom, from 12:00:00 AM through
            ' 11:59:00 PM inclusive. This has to happen before the parameters are read, because
            ' the admin may have picked a date with any time part.
            dateFrom.Value = dateFrom.Value.Day & "-" & GetMonth(dateFrom.Value.Month) & "-" & dateFrom.Value.Year & " 12:00 AM"
            dateTo.Value = dateFrom.Value.Day & "-" & GetMonth(dateFrom.Value.Month) & "-" & dateFrom.Value.Year & " 11:59 PM"

            ' The three placeholders are bound by position under OleDb, so the AddWithValue calls
            ' below must keep the order UserID, FromDate, ToDate.
            Dim SQLQuery As String = "SELECT fNo FROM tbEmployeeSchoolTime WHERE fLoginID = @UserID  and fDate>= @FromDate and fDate <= @ToDate "
            v11Command = New OleDbCommand(SQLQuery, v11Connection)
            v11Command.Parameters.AddWithValue("@UserID", checkin_id)
            v11Command.Parameters.AddWithValue("@FromDate", dateFrom.Value)
            v11Command.Parameters.AddWithValue("@ToDate", dateTo.Value)
            v11Connection.Open()
            Dim myReader As OleDbDataReader
            myReader = v11Command.ExecuteReader()
            Dim xno As Integer
            ' When several rows exist for that day, xno ends as the fNo of the last row read, and
            ' only that row is updated.
            If myReader.HasRows Then
                xno = 0
                Do While myReader.Read()
                    xno = myReader.GetValue(0)
                Loop
                ' The shared connection is closed before the update or insert runs because both of
                ' those open v11Connection themselves. Opening an already open OleDbConnection
                ' throws.
                v11Connection.Close()
                UpdateEmpTime(xno)
            Else
                v11Connection.Close()
                SaveEmpTime()
            End If
            ' Employee entry table will be checked for that day and employee
            ' if not present, program will insert
            ' if present, it will update
            myReader.Close()
            ' Resets the caption so that cmdCheck_Click asks for verification again instead of
            ' performing a check in or out.
            cmdCheck.Text = "&Verify"

        Catch ex As Exception
            ' Closes the shared connection after a failure so that the next Open on it does not
            ' throw.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Employee Time")
        End Try
        ' These controls are locked and the form closes even when the save failed; the only sign
        ' of failure is the message above.
        cmbEntryStatus.Enabled = False
        cmbCheckedIn.Enabled = False
        cmbCheckedOut.Enabled = False
        dateTimeIn.Enabled = False
        dateTimeOut.Enabled = False
        dateFrom.Enabled = False
        cmdSave.Visible = False
        cmdDelete.Visible = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Overwrites the row whose fNo is eid with the form's values. Hours are filled only when
    ''' checked out is "Yes": the minutes between the two pickers are divided by 60 and shown with
    ''' two decimals. For example, 8:15 AM to 4:45 PM is 510 minutes, which gives 8.50. Otherwise
    ''' the box is blank and Val stores 0.
    ''' </summary>
    Private Sub UpdateEmpTime(ByVal eid As Integer)
        Dim strSQL As String
        Dim Log As String
        Try
            ' This runs first inside the Try, so if the monitor update fails, the message is shown
            ' and the time row is not written.
            LogUserActivityInMonitor("Updates Employee Time")
            If cmbCheckedOut.Text = "Yes" Then
                txtHoursWorked.Text = FormatNumber((Val(DateDiff(DateInterval.Minute, dateTimeIn.Value, dateTimeOut.Value))) / 60, 2)
            Else
                txtHoursWorked.Text = ""
            End If
            ' OleDb binds parameters by position, not by name. The additions below therefore
            ' follow the placeholder order exactly, with Status added after the status is computed
            ' but still before No.
            strSQL = "update tbEmployeeSchoolTime set fCheckIn=@CheckIn , fCheckInTime=@CheckInTime , fCheckOut=@CheckOut,fCheckOutTime=@CheckOutTime ,fDurationHour=@Duration ,fStatus=@Status where fNo= @No"
            v11Command = New OleDbCommand(strSQL, v11Connection)
            v11Command.Parameters.AddWithValue("@CheckIn", cmbCheckedIn.Text)
            v11Command.Parameters.AddWithValue("@CheckInTime", dateTimeIn.Value)
            v11Command.Parameters.AddWithValue("@CheckOut", cmbCheckedOut.Text)
            v11Command.Parameters.AddWithValue("@CheckOutTime", dateTimeOut.Value)
            ' Val reads the leading number of the text, and an empty box becomes 0.
            v11Command.Parameters.AddWithValue("@Duration", Val(txtHoursWorked.Text))

            ' Compares the check-in picker with the threshold loaded into mHour and mMinute;
            ' seconds are ignored. With a threshold of 8:30, a check-in at 7:59 or 8:30 is On time
            ' and one at 8:31 or 9:00 is Late. Every hour and minute combination lands in one
            ' branch, so the status the user chose is always replaced.
            If mHour > dateTimeIn.Value.Hour Then
                cmbEntryStatus.Text = "On time"
            ElseIf mHour = dateTimeIn.Value.Hour Then
                If (mMinute >= dateTimeIn.Value.Minute) Then
                    cmbEntryStatus.Text = "On time"
                ElseIf mMinute < dateTimeIn.Value.Minute Then
                    cmbEntryStatus.Text = "Late"
                End If
            ElseIf mHour < dateTimeIn.Value.Hour Then
                ' late
                cmbEntryStatus.Text = "Late"
            End If

            ' Status comes after the duration and before No in the SQL, which is why it is added
            ' at this point.
            v11Command.Parameters.AddWithValue("@Status", cmbEntryStatus.Text)
            v11Command.Parameters.AddWithValue("@No", eid)
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()
            MsgBox("Employee check time updated successfully.", MsgBoxStyle.Information, "Employee School Time")
            ' A tbLog row is written only when floggingstatus is exactly "Yes". Time and Date both
            ' receive the full server date-time as text.
            If floggingstatus = "Yes" Then

                Log = "Employee Time Check"
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@UserID , @RecordID , @Activity ,  @Time ,  @Date )"
                ' InsertCommand on the shared adapter is reused by several methods. Clearing its
                ' parameters first stops values left from an earlier use from shifting the
                ' positional binding.
                v11DataAdapter.InsertCommand.Parameters.Clear()
                ' If() replaces a Nothing user id with an empty string so that the parameter
                ' always has a value.
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@RecordID", If(checkin_id, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Activity", Log)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Time", CStr(GetCurrentServerDateTime.Value))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Date", CStr(GetCurrentServerDateTime.Value))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Update Employee Time")
        End Try
    End Sub

    ''' <summary>
    ''' Records the current activity text against the checked-in user in tbUserMonitor. Open sits
    ''' outside the Try, so a failure to open goes straight to the caller. Once the connection is
    ''' open, Finally closes it even if the update throws.
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity = @Activity WHERE fUserID = @UserID"
        ' Activity is added before UserID because that is the order of the placeholders in the
        ' UPDATE.
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@Activity", If(activity, ""))
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@UserID", If(checkin_id, ""))
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Inserts a new row for the checked-in user on the day held in dateFrom, which cmdSave_Click
    ''' has already set to midnight. Hours and status follow the same rules as UpdateEmpTime.
    ''' </summary>
    Private Sub SaveEmpTime()
        Dim strSQL As String
        Dim Log As String
        Try
            LogUserActivityInMonitor("Save Employee Time")
            If cmbCheckedOut.Text = "Yes" Then
                txtHoursWorked.Text = FormatNumber((Val(DateDiff(DateInterval.Minute, dateTimeIn.Value, dateTimeOut.Value))) / 60, 2)
            Else
                txtHoursWorked.Text = ""
            End If
            ' There are nine placeholders, and the parameters below are added in this order, with
            ' Status added last once it has been computed.
            strSQL = "INSERT INTO tbEmployeeSchoolTime(fLoginID, fEmpName ,fDate,fCheckIn ,fCheckInTime , fCheckOut,fCheckOutTime ,fDurationHour ,fStatus) " & _
            " VALUES(@LoginID, @EmpName, @DayDate, @CheckIn, @InDateNow , @CheckOut, @OutDateNow, @HoursWorked, @Status)"
            v11Command = New OleDbCommand(strSQL, v11Connection)
            v11Command.Parameters.AddWithValue("@LoginID", checkin_id)
            v11Command.Parameters.AddWithValue("@EmpName", checkin_name)
            v11Command.Parameters.AddWithValue("@DayDate", dateFrom.Value)
            v11Command.Parameters.AddWithValue("@CheckIn", cmbCheckedIn.Text)
            v11Command.Parameters.AddWithValue("@InDateNow", dateTimeIn.Value)
            v11Command.Parameters.AddWithValue("@CheckOut", cmbCheckedOut.Text)
            v11Command.Parameters.AddWithValue("@OutDateNow", dateTimeOut.Value)
            v11Command.Parameters.AddWithValue("@HoursWorked", Val(txtHoursWorked.Text))

            ' Same threshold rule as in UpdateEmpTime, based on the check-in picker's hour and
            ' minute.
            If mHour > dateTimeIn.Value.Hour Then
                cmbEntryStatus.Text = "On time"
            ElseIf mHour = dateTimeIn.Value.Hour Then
                If (mMinute >= dateTimeIn.Value.Minute) Then
                    cmbEntryStatus.Text = "On time"
                ElseIf mMinute < dateTimeIn.Value.Minute Then
                    cmbEntryStatus.Text = "Late"
                End If
            ElseIf mHour < dateTimeIn.Value.Hour Then
                ' late
                cmbEntryStatus.Text = "Late"
            End If

            v11Command.Parameters.AddWithValue("@Status", cmbEntryStatus.Text)
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()
            MsgBox("Employee check time saved successfully.", MsgBoxStyle.Information, "Employee School Time")
            ' Logging is optional in the same way as in UpdateEmpTime. It runs after the success
            ' message, so a logging failure still reports an error even though the time row was
            ' saved.
            If floggingstatus = "Yes" Then

                Log = "Employee Time Check"
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@UserID , @RecordID , @Activity ,  @Time ,  @Date )"
                v11DataAdapter.InsertCommand.Parameters.Clear()
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@RecordID", If(checkin_id, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Activity", Log)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Time", CStr(GetCurrentServerDateTime.Value))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Date", CStr(GetCurrentServerDateTime.Value))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Employee Time")
        End Try
    End Sub
    ''' <summary>
    ''' The check-in threshold stays 0 until GetSetTimeNumbers loads it. If it is never loaded, only
    ''' a check-in at exactly 00:00 counts as On time and every later minute is Late.
    ''' </summary>
    Private mHour As Integer = 0
    Private mMinute As Integer = 0
    ''' <summary>
    ''' Loads the single threshold row from tbTimeCheckIn. The dataset is reset first so that
    ''' Tables(0) holds this query's result and not a table from an earlier fill. If the table has
    ''' zero rows or more than one, the previous values are kept and a message is shown.
    ''' </summary>
    Private Sub GetSetTimeNumbers()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fHour, fMinute FROM tbTimeCheckIn"
        v11DataAdapter.Fill(v11DataSet)
        Dim dt As DataTable = v11DataSet.Tables(0)
        If dt.Rows.Count = 1 Then
            mHour = Convert.ToInt16(dt.Rows(0).Item(0))
            mMinute = Convert.ToInt16(dt.Rows(0).Item(1))
        Else
            MsgBox("There is problem with employee set check in time. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Could not get time")
        End If
    End Sub

    ''' <summary>
    ''' Employee check-in. It inserts today's row with CheckIn "Yes" and CheckOut "No", and uses the
    ''' local clock for both times. The status is decided by comparing the current local time with
    ''' the threshold. The form closes only after a successful insert; after a failure it stays open
    ''' with the error text.
    ''' </summary>
    Private Sub CheckMeIn()
        'Action log will also be done for this route
        ' This code will save teacher/employee/periods entry for this day
        Try
            Dim strSQL As String
            Dim Log As String
            Try
                LogUserActivityInMonitor("Employee checking in")
                ' The pickers were set to Now by GetCurEmployeeCheckTime when no row existed, so
                ' this difference is normally close to zero.
                txtHoursWorked.Text = FormatNumber((Val(DateDiff(DateInterval.Minute, dateTimeIn.Value, dateTimeOut.Value))) / 60, 2)


                strSQL = "INSERT INTO tbEmployeeSchoolTime(fLoginID, fEmpName ,fDate,fCheckIn ,fCheckInTime , fCheckOut,fCheckOutTime ,fDurationHour ,fStatus) " & _
                " VALUES(@LoginID, @EmpName, @DayDate, @CheckIn, @InDateNow , @CheckOut, @OutDateNow, @HoursWorked, @Status)"
                v11Command = New OleDbCommand(strSQL, v11Connection)

                v11Command.Parameters.AddWithValue("@LoginID", checkin_id)
                v11Command.Parameters.AddWithValue("@EmpName", checkin_name)
                ' GetCurEmployeeCheckTime has already normalized dateFrom to midnight of the day
                ' being recorded.
                v11Command.Parameters.AddWithValue("@DayDate", dateFrom.Value)
                v11Command.Parameters.AddWithValue("@CheckIn", "Yes")
                ' Both times are passed as text in the machine's current culture format, not as
                ' Date values.
                v11Command.Parameters.AddWithValue("@InDateNow", System.DateTime.Now.ToString)
                v11Command.Parameters.AddWithValue("@CheckOut", "No")
                v11Command.Parameters.AddWithValue("@OutDateNow", System.DateTime.Now.ToString)
                v11Command.Parameters.AddWithValue("@HoursWorked", Val(txtHoursWorked.Text))

                ' Same threshold rule as the admin paths, but measured against the current time
                ' instead of the check-in picker.
                If mHour > Now.Hour Then
                    cmbEntryStatus.Text = "On time"
                ElseIf mHour = Now.Hour Then
                    If (mMinute >= Now.Minute) Then
                        cmbEntryStatus.Text = "On time"
                    ElseIf mMinute < Now.Minute Then
                        cmbEntryStatus.Text = "Late"
                    End If
                ElseIf mHour < Now.Hour Then
                    ' late
                    cmbEntryStatus.Text = "Late"
                End If

                v11Command.Parameters.AddWithValue("@Status", cmbEntryStatus.Text)
                v11Connection.Open()
                v11Command.ExecuteNonQuery()
                v11Connection.Close()
                MsgBox("Check in successful.", MsgBoxStyle.Information, "Check in")
                ' "Checked" matches none of the captions that cmdCheck_Click acts on, so a second
                ' click only shows the already-checked message.
                cmdCheck.Text = "Checked"
                If floggingstatus = "Yes" Then

                    Log = "Employee Check in time"
                    v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@UserID , @RecordID , @Activity ,  @Time ,  @Date )"
                    v11DataAdapter.InsertCommand.Parameters.Clear()
                    v11DataAdapter.InsertCommand.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
                    v11DataAdapter.InsertCommand.Parameters.AddWithValue("@RecordID", If(checkin_id, ""))
                    v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Activity", Log)
                    v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Time", CStr(GetCurrentServerDateTime.Value))
                    v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Date", CStr(GetCurrentServerDateTime.Value))
                    v11Connection.Open()
                    v11DataAdapter.InsertCommand.ExecuteNonQuery()
                    v11Connection.Close()
                End If
                Me.Close()
            Catch ex As Exception
                If v11Connection.State = ConnectionState.Open Then
                    v11Connection.Close()
                End If
                MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Save Employee Time")
            End Try
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Check Me In")
        End Try
    End Sub

    ''' <summary>
    ''' Employee check-out. It marks the day's row as checked out at the current local time and
    ''' stores the hours from the stored check-in time to now. For example, a check-in at 8:00 AM
    ''' and a check-out at 5:20 PM give 560 minutes, which is 9.33. The status set at check-in is
    ''' left unchanged.
    ''' </summary>
    Private Sub CheckMeOut()
        'Action log will also be done for this route
        ' This code will save teacher/employee/periods entry for this day
        Dim strSQL As String
        Dim Log As String
        Try
            LogUserActivityInMonitor("Updates Employee Check out Time")
            ' dateTimeIn holds the stored check-in time, loaded by GetCurEmployeeCheckTime during
            ' verification.
            txtHoursWorked.Text = FormatNumber((Val(DateDiff(DateInterval.Minute, dateTimeIn.Value, System.DateTime.Now))) / 60, 2)

            ' The row is selected by user and day range rather than by fNo, so every row the user
            ' has on that day receives the same check-out values.
            strSQL = "update tbEmployeeSchoolTime set  fCheckOut= @CheckOut , fCheckOutTime= @CheckOutTime ,fDurationHour= @Duration where fLoginID= @LoginID  and fDate>= @FromDate and fDate <= @ToDate "
            v11Command = New OleDbCommand(strSQL, v11Connection)
            v11Command.Parameters.AddWithValue("@CheckOut", "Yes")
            v11Command.Parameters.AddWithValue("@CheckOutTime", System.DateTime.Now.ToString)
            v11Command.Parameters.AddWithValue("@Duration", Val(txtHoursWorked.Text))
            v11Command.Parameters.AddWithValue("@LoginID", checkin_id)
            v11Command.Parameters.AddWithValue("@FromDate", dateFrom.Value)
            ' dateTo was set to 11:59 PM of dateFrom's day by cmdCheck_Click just before this
            ' call.
            v11Command.Parameters.AddWithValue("@ToDate", dateTo.Value)
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()
            MsgBox("Check out successful.", MsgBoxStyle.Information, "Check out")
            cmdCheck.Text = "Checked"
            If floggingstatus = "Yes" Then

                Log = "Employee Check out time"
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@UserID , @RecordID , @Activity ,  @Time ,  @Date )"
                v11DataAdapter.InsertCommand.Parameters.Clear()
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@RecordID", If(checkin_id, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Activity", Log)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Time", CStr(GetCurrentServerDateTime.Value))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Date", CStr(GetCurrentServerDateTime.Value))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If
            Me.Close()
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Check Me Out")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the action named by the button caption. GetCurEmployeeCheckTime sets that caption after
    ''' verification, and admin login or save set it to "&amp;Verify". The comparisons include the
    ''' ampersand mnemonic, so a caption change must be made here and where the caption is set.
    ''' </summary>
    Private Sub cmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheck.Click
        Try

            ' Recomputed from dateFrom because CheckMeOut filters on this end-of-day value.
            dateTo.Value = dateFrom.Value.Day & "-" & GetMonth(dateFrom.Value.Month) & "-" & dateFrom.Value.Year & " 11:59 PM"
            ' Check cmdCheck.Text
            If txtPassword.Text = "" Then
                MsgBox("Verify yourself before proceeding to check in or out.", MsgBoxStyle.Exclamation, "Verification")
                Me.Close()
                Exit Sub
            End If
            If cmdCheck.Text = "Check &In" Then
                CheckMeIn()
            ElseIf cmdCheck.Text = "Check &Out" Then
                CheckMeOut()
            ElseIf cmdCheck.Text = "&Verify" Then
                MsgBox("Click on the button next to the password field for verification to continue.", MsgBoxStyle.Exclamation, "Verification")
            Else
                ' Reached for "Checked" and "&Checked", both set after the day's check-in and
                ' check-out are complete.
                MsgBox("System has already checked you. Don't forget to do same tomorrow.", MsgBoxStyle.Information, "Employee Time Check")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Check-in/out Error")
        End Try

    End Sub

    ''' <summary>
    ''' Pressing Enter in the password box runs the same verification as clicking cmdVerify; the key
    ''' event arguments are passed on as plain EventArgs.
    ''' </summary>
    Private Sub txtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        If e.KeyCode = Keys.Enter Then
            cmdVerify_Click(sender, e)
        End If
    End Sub

    Private Sub txtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged

    End Sub

    ''' <summary>
    ''' Loads the employee's stored photo through its own connection, separate from the shared
    ''' v11Connection. If the employee has no row, the default resource image is shown. If the row
    ''' exists but fPicture is null, the current image is left as it is. Any error shows the default
    ''' image and a message.
    ''' </summary>
    Private Sub FindEmployeePicture()
        'Tries to find a picture in the database for this employee
        Dim Connection As OleDbConnection = Nothing
        Try
            Dim DataAdapter As OleDbDataAdapter
            Dim dt As DataTable

            ' Create Connection
            Connection = New OleDbConnection
            Connection.ConnectionString = appServer
            Connection.Open()

            Dim myBytes As Byte()

            Dim myBinaryWriter As System.IO.MemoryStream = New System.IO.MemoryStream

            'Grab Pictures
            DataAdapter = New OleDbDataAdapter("SELECT fPicture FROM tbemployee  WHERE fLoginID= @LoginID", Connection)
            DataAdapter.SelectCommand.Parameters.AddWithValue("@LoginID", If(checkin_id, ""))

            ' Fill DataTable With Records
            dt = New DataTable()
            DataAdapter.Fill(dt)

            ' Only the first matching row is used, even if more than one employee row has this
            ' login id.
            If dt.Rows.Count > 0 Then
                If Not IsDBNull(dt.Rows(0)("fPicture")) Then
                    'Copy Image to Memory Stream
                    myBytes = CType(dt.Rows(0)("fPicture"), Byte())
                    ' Copies the stored bytes into the memory stream that Image.FromStream then
                    ' decodes.
                    For Each myByte As Byte In myBytes
                        myBinaryWriter.WriteByte(myByte)
                    Next
                    Me.picEmployee.Image = Image.FromStream(myBinaryWriter)
                End If
            Else
                ' There is no picture for this member. Use my standard pic
                Me.picEmployee.Image = My.Resources.passpoint
            End If
            Connection.Close()
        Catch ex As Exception
            If Connection IsNot Nothing AndAlso Connection.State = ConnectionState.Open Then
                Connection.Close()
            End If
            Me.picEmployee.Image = My.Resources.passpoint
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find Employee Picture")
        End Try
    End Sub

    ''' <summary>
    ''' Compares the decrypted stored password of the checked-in user with the typed text; the typed
    ''' text is trimmed and the decrypted value is not. A mismatch clears the box and collapses the
    ''' panel. A match expands the panel, hides the admin-only buttons, loads today's entry and
    ''' recentres the panel.
    ''' </summary>
    Private Sub cmdVerify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVerify.Click
        If Decode_Password(checkin_pass) <> Trim(txtPassword.Text) Then
            MsgBox("The password you provided is not valid." + vbCrLf + vbCrLf + "Enter your password if you are the one who logged in to the software. Contact the administrator for any assistance.", MsgBoxStyle.Exclamation, "Verification")
            cmdv.Image = My.Resources.not_ok
            lblResult.Text = "Not verified"
            panelDetails.Visible = False
            txtPassword.Focus()
            txtPassword.Text = ""
            sPanel.Size = New Size(595, 125)
        Else
            cmdv.Image = My.Resources.ok

            ' A height of 250 reveals panelDetails. ResizeForm below recentres for the new height;
            ' on a 600-pixel-high form, the top becomes 175.
            sPanel.Size = New Size(595, 250)
            cmdv.Image = My.Resources.ok
            lblResult.Text = "Verified"
            panelDetails.Visible = True
            cmdSave.Visible = False

            cmdCheck.Enabled = True
            cmdDelete.Visible = False
            ' This must run before the user presses cmdCheck, because it sets the caption that
            ' decides between check in and check out.
            GetCurEmployeeCheckTime()
            ResizeForm()
        End If
    End Sub

    ''' <summary>
    ''' Fills the detail controls from the user's row for dateFrom's day and then sets the check
    ''' button caption from the stored flags. When several rows exist, the last row read wins.
    ''' </summary>
    Private Sub GetCurEmployeeCheckTime()
        'Get teachers current entries
        Try
            Dim strCheckIn As String = "No"
            Dim strCheckOut As String = "No"
            ' Normalizes to a full-day window before querying, in the same way as the save and
            ' delete paths.
            dateFrom.Value = dateFrom.Value.Day & "-" & GetMonth(dateFrom.Value.Month) & "-" & dateFrom.Value.Year & " 12:00 AM"
            dateTo.Value = dateFrom.Value.Day & "-" & GetMonth(dateFrom.Value.Month) & "-" & dateFrom.Value.Year & " 11:59 PM"

            Dim SQLQuery As String = "SELECT fDate,fCheckIn,fCheckInTime,fCheckOut,fCheckOutTime,fDurationHour,fStatus FROM tbEmployeeSchoolTime WHERE fLoginID = @UserID  and fDate>= @FromDate and fDate <= @ToDate "
            v11Command = New OleDbCommand(SQLQuery, v11Connection)


            v11Command.Parameters.AddWithValue("@UserID", checkin_id)
            v11Command.Parameters.AddWithValue("@FromDate", dateFrom.Value)
            v11Command.Parameters.AddWithValue("@ToDate", dateTo.Value)
            v11Connection.Open()
            Dim myReader As OleDbDataReader
            myReader = v11Command.ExecuteReader()
            If myReader.HasRows Then

                Do While myReader.Read()
                    ' The columns are read by position in the SELECT list: 1 is fCheckIn, 2 is
                    ' fCheckInTime, 3 is fCheckOut, 4 is fCheckOutTime, 5 is fDurationHour and 6
                    ' is fStatus.
                    strCheckIn = myReader.GetString(1)
                    cmbCheckedIn.Text = strCheckIn
                    strCheckOut = myReader.GetString(3)
                    cmbCheckedOut.Text = strCheckOut
                    dateTimeIn.Value = myReader.GetDateTime(2)
                    dateTimeOut.Value = myReader.GetDateTime(4)
                    ' The stored duration value is converted to text implicitly when assigned to
                    ' the box.
                    txtHoursWorked.Text = myReader.GetValue(5)
                    cmbEntryStatus.Text = myReader.GetString(6)
                Loop

            Else
                ' No records found
                cmbCheckedIn.Text = "No"
                cmbCheckedOut.Text = "No"
                txtHoursWorked.Text = ""
                cmbEntryStatus.Text = ""
                dateTimeIn.Value = Now
                dateTimeOut.Value = Now
            End If
            myReader.Close()
            v11Connection.Close()
            ' Checks the flags in order. A check-in of "No" gives Check In; "Yes" with a check-out
            ' of "No" gives Check Out; any other pair gives Checked. For example, the row ("Yes",
            ' "No") leads to "Check &Out".
            If strCheckIn = "No" Then
                cmdCheck.Text = "Check &In"
            ElseIf strCheckOut = "No" Then
                cmdCheck.Text = "Check &Out"
            Else
                cmdCheck.Text = "&Checked"
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Current Employee")
        End Try
    End Sub

    ''' <summary>
    ''' Unlocks manual editing of the day's entry when the Admin password from tbApplicationUsers is
    ''' entered. The stored value is used only when exactly one Admin row exists; otherwise it is
    ''' "". An empty entry is rejected explicitly, so it cannot match an empty decrypted result.
    ''' </summary>
    Private Sub cmdAdminLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdminLogin.Click

        Try
            Dim dt As DataTable
            Dim rpassword As String
            ' The dataset is reset so that Tables(0) is the result of this query.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fappuserpass FROM tbApplicationUsers WHERE fappuserid = 'Admin'"
            v11DataAdapter.Fill(v11DataSet)
            dt = v11DataSet.Tables(0)

            If dt.Rows.Count = 1 Then

                rpassword = Convert.ToString(dt.Rows(0).Item(0))
            Else
                rpassword = ""
            End If
            If Trim(txtPassword.Text) = "" OrElse Decode_Password(rpassword) <> Trim(txtPassword.Text) Then
                MsgBox("The password you provided is not valid." + vbCrLf + vbCrLf + "Enter Admin password to continue. Contact the administrator for any assistance.", MsgBoxStyle.Exclamation, "Verification")
                cmdv.Image = My.Resources.not_ok
                lblResult.Text = "Admin not verified"
                panelDetails.Visible = False
                txtPassword.Focus()
                sPanel.Size = New Size(595, 125)

            Else
                cmdv.Image = My.Resources.ok
                panelDetails.Visible = True
                txtPassword.Text = ""
                lblResult.Text = "Admin verified"
                sPanel.Size = New Size(595, 250)

                ' Admin mode enables the editors and the save and delete buttons, and disables
                ' cmdCheck so that the employee check in or out cannot run at the same time.
                cmbEntryStatus.Enabled = True
                cmbCheckedIn.Enabled = True
                cmbCheckedOut.Enabled = True
                dateTimeIn.Enabled = True
                dateTimeOut.Enabled = True
                dateFrom.Enabled = True
                cmdSave.Visible = True
                cmdDelete.Visible = True
                cmdCheck.Enabled = False
            End If
            ' Set on both outcomes, so the check button needs a fresh verification before it acts
            ' again.
            cmdCheck.Text = "&Verify"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Admin login")
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        'Close the form
        Me.Close()
    End Sub

    ''' <summary>
    ''' After a Yes confirmation, deletes every row the checked-in user has on the day chosen in
    ''' dateFrom. The form closes whether the request was confirmed or cancelled, but it stays open
    ''' if an exception occurs.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        Try
            dateTo.Value = dateFrom.Value.Day & "-" & GetMonth(dateFrom.Value.Month) & "-" & dateFrom.Value.Year & " 11:59 PM"
            Dim response As MsgBoxResult
            response = MsgBox("Do you really want to delete this entry?", MsgBoxStyle.YesNo, "Delete time entry")
            If response = MsgBoxResult.Yes Then
                Dim SQLQuery As String = "Delete from tbEmployeeSchoolTime where fLoginID = @UserID  and fDate>= @FromDate and fDate <= @ToDate "
                v11Command = New OleDbCommand(SQLQuery, v11Connection)
                ' The window is normalized after the command is built but before its parameters
                ' are added, so the delete covers the whole day from 12:00 AM to 11:59 PM.
                dateFrom.Value = dateFrom.Value.Day & "-" & GetMonth(dateFrom.Value.Month) & "-" & dateFrom.Value.Year & " 12:00 AM"
                dateTo.Value = dateFrom.Value.Day & "-" & GetMonth(dateFrom.Value.Month) & "-" & dateFrom.Value.Year & " 11:59 PM"
                v11Command.Parameters.AddWithValue("@UserID", checkin_id)
                v11Command.Parameters.AddWithValue("@FromDate", dateFrom.Value)
                v11Command.Parameters.AddWithValue("@ToDate", dateTo.Value)
                v11Connection.Open()
                v11Command.ExecuteNonQuery()
                v11Connection.Close()

            Else
                MsgBox("Request was cancelled. No changes has been made.", MsgBoxStyle.Information, "Cancelled")
            End If
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Delete Employee entry time")
        End Try
    End Sub

    Private Sub sPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles sPanel.Paint

    End Sub

    Private Sub lblNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
