' Loads, edits and saves employee rows in tbemployee, including the photo, and steps through a
' cached list of found employee IDs. Most button handlers first call GetUserPriv to refresh the
' privilege flags and LogUserActivityInMonitor to record what the user is doing, then check a flag
' before acting. Every query reuses the shared v11DataSet, v11DataAdapter and v11Connection, so
' each one resets the dataset and rewrites the command text and parameters right before it runs.
' An update re-selects the row to confirm it exists, writes all fields, stores the photo through
' SavePicture, and can then add a log row.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class frmEmployee
    Inherits System.Windows.Forms.Form

    Private Sub SetCommandParameters(ByVal cmd As OleDbCommand, ByVal ParamArray values() As Object)
        cmd.Parameters.Clear()
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), ""))
        Next
    End Sub

    ''' <summary>
    ''' Runs its checks in a fixed order: email format, then the f_users privilege, then the ID,
    ''' then whether the row exists, then gender. Only after all of them pass does it build the
    ''' update, so any failed check leaves the database untouched.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        GetUserPriv()
        LogUserActivityInMonitor("Updates Employee")
        locks = 0
        lock = False
        ' An empty email is allowed; only a non-empty one has to pass isEmailField.
        If Trim(txtEmail.Text) <> "" Then
            If isEmailField(Trim(txtEmail.Text)) = False Then
                MsgBox("Please enter a correct email address.", MsgBoxStyle.Exclamation, "Email address")
                txtEmail.Focus()
                Exit Sub
            End If
        End If

        ' check user priviledge
        If f_users <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        Try

            If Trim(txtEmpID.Text) = "" Then
                MsgBox("There is no employee to update.", MsgBoxStyle.Critical, "Update")
                Exit Sub
            End If
            'Delete previous selection
            v11DataSet.Reset()
            'Requery
            v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbemployee WHERE fEmpID =?"
            ' This select reuses the shared adapter, which LogUserActivityInMonitor and
            ' GetUserPriv also rewrote just before, so it has to set its own text and parameters
            ' here.
            SetCommandParameters(v11DataAdapter.SelectCommand, Trim(txtEmpID.Text))
            v11DataAdapter.Fill(v11DataSet)

            Dim v11DataTable As DataTable = v11DataSet.Tables(0)
            ' The count has to be exactly one, so both a missing ID and a duplicated ID stop the
            ' update.
            If v11DataTable.Rows.Count <> 1 Then
                MsgBox("There is no employee with ID Number: " & Trim(txtEmpID.Text) & ".", MsgBoxStyle.Exclamation, "Request ignored")
                Exit Sub
            End If

            If cmbGender.Text = "" Then
                MsgBox("Please, Gender information is required on employee's profile.", MsgBoxStyle.Critical, "Gender")
                cmbGender.Focus()
                Exit Sub
            End If

            ' fLocked is stored as the text "Yes" or "No". FIND_EMPLOYEE ticks the box only for an
            ' exact "Yes".
            Dim vlocked As String = ""
            If chkLocked.Checked Then
                vlocked = "Yes"
            Else
                vlocked = "No"
            End If
            ' The statement has 37 placeholders, and the ID in the WHERE clause is the last. The
            ' value list below must keep exactly this order, because a swap writes one field's
            ' value into another column without raising an error.
            v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbemployee SET fName=?, fLocked=?, " _
                                                       & "fBasicSalary=?, fTotalDeductions=?, fTotalAllowances=?, " _
                                                       & "fNetSalary=?, fSSNIT=?," _
                                                       & " fGender=?, fSuburb=?," _
                                                       & " fHouseNo=?, fMaritalStatus=?,  fDOB=?, fContact=?," _
                                                       & " fEmail=?, fReligion=?, fDateEmployed=?, fDateLeft=?," _
                                                       & " fEduLevel=?, fQualificationSch=?," _
                                                       & " fUserID=?, fSubjectArea=?," _
                                                       & " fHealthStatus=?, fBloodGroup=?," _
                                                       & " fSickler=?, fAllergies=?, fSpecialDiet=?," _
                                                       & " fResidentialAddress=?, fPermanentAddress=?, fRemarks=?, fMother=?," _
                                                       & " fNationality=?, fRegion=?, fDistrict=?," _
                                                       & " fFather=?, fCityTown=?, fEmpType=? WHERE fEmpID= ?"
            ' Money fields pass through Val and then CStr. Val reads only a leading number and
            ' gives 0 when there is none, so "1500abc" is saved as "1500" and an empty box as "0".
            ' Dates are sent as text in the current culture's format. fUserID receives fappuserid,
            ' the signed-in user, and not the value shown in lblByUser.
            SetCommandParameters(v11DataAdapter.UpdateCommand,
                                 Trim(txtEmpName.Text), vlocked,
                                 CStr(Val(txtBasicSalary.Text)), CStr(Val(txtTotalDeductions.Text)), CStr(Val(txtTotalAllowances.Text)),
                                 CStr(Val(txtNetSalary.Text)), Trim(txtSsnitNo.Text),
                                 Trim(cmbGender.Text), Trim(cmbSuburb.Text),
                                 Trim(txtHouseNo.Text), Trim(cmbMaritalStatus.Text), CStr(dateDOB.Value), Trim(txtContact.Text),
                                 Trim(txtEmail.Text), Trim(cmbReligion.Text), CStr(dateEmp.Value), CStr(dateLeave.Value),
                                 Trim(cmbEduLevel.Text), Trim(cmbQInstitution.Text),
                                 fappuserid, Trim(cmbInterest.Text),
                                 Trim(cmbHealthStatus.Text), Trim(cmbBloodGroup.Text),
                                 Trim(cmbSickler.Text), Trim(cmbAllergies.Text), Trim(cmbSpecialDiet.Text),
                                 Trim(txtResidentialAddress.Text), Trim(txtPermanentAddress.Text), Trim(txtRemarks.Text), Trim(txtMotherID.Text),
                                 Trim(cmbNationality.Text), Trim(cmbRegion.Text), Trim(cmbDistrict.Text),
                                 Trim(txtFatherID.Text), Trim(cmbCityTown.Text), Trim(cmbEmpType.Text), Trim(txtEmpID.Text))

            ' The connection stays open only around the execute. If the execute throws, the Catch
            ' below closes it.
            v11Connection.Open()
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            v11Connection.Close()

            ' SavePicture uses its own connection, checks f_users again and shows its own errors
            ' without rethrowing. The success message below therefore still appears when only the
            ' photo fails.
            SavePicture()

            MsgBox("Employee has been updated successfully.", MsgBoxStyle.Information, "Updated")

            ' A log row is written only when floggingstatus is "Yes". The time and the date both
            ' come from separate calls to GetCurrentServerDateTime.
            If floggingstatus = "Yes" Then
                Dim activity As String = "Employee updated successfully"
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)" _
                                                                    & "VALUES(? , ? , ? , ? , ?)"
                SetCommandParameters(v11DataAdapter.InsertCommand, fappuserid, Trim(txtEmpID.Text), activity,
                                     CStr(GetCurrentServerDateTime()), CStr(GetCurrentServerDateTime()))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If
        Catch ex As Exception
            ' The connection is closed only if it is still open, because the failure may have come
            ' before Open or after Close.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Update Employee Information")
        End Try
    End Sub

    ''' <summary>
    ''' Writes the given activity text into the signed-in user's tbUserMonitor row. It overwrites
    ''' the shared UpdateCommand, so callers must build their own update after calling it, as
    ''' cmdUpdate_Click does. Open sits outside the Try, so a failed Open goes straight to the
    ''' caller. In cmdUpdate_Click that call comes before that method's own Try.
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity =? WHERE fUserID = ?"
        SetCommandParameters(v11DataAdapter.UpdateCommand, activity, fappuserid)
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick an image file, shows it in picEmployee, then stores whatever image the
    ''' box holds. SavePicture still runs after the dialog is cancelled, so it rewrites the current
    ''' image, or NULL when the box is empty.
    ''' </summary>
    Private Sub SaveEmployeePicture()
        GetUserPriv()
        LogUserActivityInMonitor("Uploads Employee Photo")
        locks = 0
        lock = False

        If Trim(txtEmpID.Text) = "" Then
            MsgBox("There is no employee to choose picture for.", MsgBoxStyle.Exclamation, "Student's Picture")
            Exit Sub
        End If

        OpenPictureDialog.FileName = ""
        OpenPictureDialog.Title = "Select employee's picture"
        OpenPictureDialog.Filter = "Image file (*.jpg, *.bmp, *.png) | *.jpg; *.bmp; *.png| All files (*.*) | *.*"

        If OpenPictureDialog.ShowDialog <> DialogResult.Cancel Then
            ' The old image is disposed only after the box holds the new one, so the box never
            ' shows an image that has already been disposed.
            Dim oldImage As Image = picEmployee.Image
            picEmployee.Image = Image.FromFile(OpenPictureDialog.FileName)
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If

        SavePicture()
    End Sub

    ''' <summary>
    ''' Writes picEmployee's image to fPicture for the employee ID in txtEmpID, using a fresh
    ''' connection built from appServer instead of v11Connection. The image is saved in its own
    ''' RawFormat. With no image, the SQL puts the literal NULL in place of the placeholder. For
    ''' example, with an image the text is "update tbemployee set fPicture =? where fEmpID=?" with
    ''' two parameters; without one it has only the ID parameter.
    ''' </summary>
    Private Sub SavePicture()
        'Save picture to database
        ' check user priviledge
        If f_users <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        Try
            Dim Bytes() As Byte
            Dim conn As New OleDb.OleDbConnection
            conn.ConnectionString = appServer
            Dim mstream As New System.IO.MemoryStream
            Dim vPictureACC As String
            Dim cmd As OleDb.OleDbCommand

            If Not IsNothing(picEmployee.Image) Then
                picEmployee.Image.Save(mstream, picEmployee.Image.RawFormat)
                Bytes = mstream.ToArray()
                vPictureACC = "?"
            Else
                Bytes = Nothing
                vPictureACC = "NULL"
            End If
            cmd = New OleDb.OleDbCommand
            cmd.Connection = conn
            cmd.CommandText = "update tbemployee set fPicture =" & vPictureACC & " where fEmpID=?"
            ' The binary parameter is added before the ID because OleDb fills the placeholders in
            ' the order the parameters were added.
            If vPictureACC = "?" Then cmd.Parameters.Add(vPictureACC, OleDbType.Binary).Value = Bytes
            cmd.Parameters.AddWithValue("@fEmpID", Trim(txtEmpID.Text))
            Try
                conn.Open()
                cmd.ExecuteNonQuery()
            Finally
                ' Close and Dispose sit in the Finally block, so the connection is released even
                ' when the execute fails. The outer Catch then shows the message.
                conn.Close()
                conn.Dispose()
            End Try
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the privilege flags in two lookups: the signed-in user's group from
    ''' tbApplicationUsers, then that group's row in tbApplicationUserGroups. Each step changes the
    ''' fields only when exactly one row comes back, so on a miss fusergroup or the flags keep their
    ''' earlier values. The flags are read by column position, not by name: indexes 1 to 21 and 25
    ''' to 27, with 22 to 24 skipped. Reordering the table's columns therefore changes which flag
    ''' gets which value. Because it resets the shared dataset, callers must run their own queries
    ''' after it.
    ''' </summary>
    Sub GetUserPriv()
        'GET USER GROUP
        v11DataSet.Reset()
        'Requery
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappusergroup FROM tbApplicationUsers WHERE fappuserid = ?"
        SetCommandParameters(v11DataAdapter.SelectCommand, fappuserid)
        v11DataAdapter.Fill(v11DataSet)

        Dim v11DataTable As DataTable = v11DataSet.Tables(0)
        If v11DataTable.Rows.Count = 1 Then
            fusergroup = Convert.ToString(v11DataTable.Rows(0)(0))
        End If
        'GET USER GROUP PRIV

        v11DataSet.Reset()
        'Requery
        v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbApplicationUserGroups WHERE fusergroup = ?"
        SetCommandParameters(v11DataAdapter.SelectCommand, fusergroup)
        v11DataAdapter.Fill(v11DataSet)

        Dim v11DataTable2 As DataTable = v11DataSet.Tables(0)
        If v11DataTable2.Rows.Count = 1 Then
            f_desc = Convert.ToString(v11DataTable2.Rows(0)(1))
            f_view_stud_info = Convert.ToString(v11DataTable2.Rows(0)(2))
            f_manage_stud_info = Convert.ToString(v11DataTable2.Rows(0)(3))
            f_view_stud_hist = Convert.ToString(v11DataTable2.Rows(0)(4))
            f_view_enroll = Convert.ToString(v11DataTable2.Rows(0)(5))
            f_enroll = Convert.ToString(v11DataTable2.Rows(0)(6))
            f_disenroll = Convert.ToString(v11DataTable2.Rows(0)(7))
            f_view_assess = Convert.ToString(v11DataTable2.Rows(0)(8))
            f_manage_assess = Convert.ToString(v11DataTable2.Rows(0)(9))
            f_cipher_assess = Convert.ToString(v11DataTable2.Rows(0)(10))
            f_report = Convert.ToString(v11DataTable2.Rows(0)(11))
            f_manage_school = Convert.ToString(v11DataTable2.Rows(0)(12))
            f_select_school = Convert.ToString(v11DataTable2.Rows(0)(13))
            f_manage_class = Convert.ToString(v11DataTable2.Rows(0)(14))
            f_manage_term = Convert.ToString(v11DataTable2.Rows(0)(15))
            f_gen_option = Convert.ToString(v11DataTable2.Rows(0)(16))
            f_aggregate = Convert.ToString(v11DataTable2.Rows(0)(17))
            f_grading = Convert.ToString(v11DataTable2.Rows(0)(18))
            f_subject = Convert.ToString(v11DataTable2.Rows(0)(19))
            f_users = Convert.ToString(v11DataTable2.Rows(0)(20))
            f_user_groups = Convert.ToString(v11DataTable2.Rows(0)(21))
            f_acct_view = Convert.ToString(v11DataTable2.Rows(0)(25))
            f_acct_manage = Convert.ToString(v11DataTable2.Rows(0)(26))
            f_acct_transactions = Convert.ToString(v11DataTable2.Rows(0)(27))
        End If
    End Sub

    ''' <summary>
    ''' Opens the list dialog set up through the shared lov_ fields and, on OK, reads lov_ID and
    ''' lov_Name back from it. The chosen ID is looked up as an employee ID. lov_Name is written
    ''' after FIND_EMPLOYEE, so it replaces any name that was loaded.
    ''' </summary>
    Private Sub cmdLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLogin.Click
        GetUserPriv()
        LogUserActivityInMonitor("Querying application users on employee form")
        lov_add = False
        lov_type = "Application Users"
        lov_Table = "tbApplicationUsers"
        Dim lov_screen As New me_LOV
        If lov_screen.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtLogin.Text = lov_ID
        FIND_EMPLOYEE(lov_ID)
        txtEmpName.Text = lov_Name
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        Try
            ' This navigation is gated by f_acct_manage, not f_users.
            If f_acct_manage <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If
            ' Wraps around from the last cached record to the first. With _recNo = 3 and
            ' _n_checker = 2, the value becomes -1 and then 0, and the label shows "Record :: 1 of
            ' 3". If the index falls outside _studCache, the Catch shows the generic message.
            If _n_checker = _recNo - 1 Then
                _n_checker = -1
            End If
            _n_checker = _n_checker + 1
            lblCur.Text = "Employee [ Record :: " & _n_checker + 1 & " of " & _recNo & " ] - Searched for :: [" & _studTitle & "]"
            txtEmpID.Text = _studCache(_n_checker)
            FIND_EMPLOYEE(txtEmpID.Text)
        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
            txtEmpID.Focus()
        End Try
    End Sub

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        Try
            If f_acct_manage <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If
            ' Wraps around from the first record to the last. With _recNo = 3 and _n_checker = 0,
            ' the value becomes 3 and then 2, and the label shows "Record :: 3 of 3".
            If _n_checker < 1 Then
                _n_checker = _recNo
            End If
            _n_checker = _n_checker - 1
            lblCur.Text = "Employee [ Record :: " & _n_checker + 1 & " of " & _recNo & " ] - Searched for :: [" & _studTitle & "]"
            txtEmpID.Text = _studCache(_n_checker)
            FIND_EMPLOYEE(txtEmpID.Text)
        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
            txtEmpID.Focus()
        End Try
    End Sub

    ''' <summary>
    ''' Empties the salary-item entry fields so that a newly chosen employee does not show the
    ''' previous item.
    ''' </summary>
    Private Sub ClearSalItem()
        txt_Amount.Clear()
        txt_Name.Clear()
        txt_PrincipalValue.Clear()
        txt_Value.Clear()
        cmb_Effect.Text = ""
        cmb_Type.Text = ""
        cmb_Principal.Text = ""
    End Sub

    ''' <summary>
    ''' Clears the salary state and the record navigation before the picker opens, so cancelling
    ''' leaves the navigation hidden and reset. After FIND_EMPLOYEE, the Next and Back buttons show
    ''' only when _recNo is above zero. Either way the chosen ID is written back to txtEmpID.
    ''' </summary>
    Private Sub cmdEmpID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEmpID.Click
        ClearSalItem()

        myBasicSalary = 0
        myRemainingBasicSalary = 0
        cmdBack.Visible = False
        cmdNext.Visible = False
        lblCur.Text = ""
        _recNo = 0
        _n_checker = 0
        GetUserPriv()
        LogUserActivityInMonitor("Querying employee")

        lov_add = False
        lov_type = "Employees"
        lov_Table = "tbEmployee"
        Dim lov_screen As New me_LOV
        If lov_screen.ShowDialog() <> DialogResult.OK Then Exit Sub

        txtEmpID.Text = lov_ID
        txtMaternal.Clear()
        txtPaternal.Clear()
        FIND_EMPLOYEE(lov_ID)
        If _recNo > 0 Then
            cmdNext.Visible = True
            cmdBack.Visible = True
            txtEmpID.Text = lov_ID
        Else
            cmdNext.Visible = False
            cmdBack.Visible = False
            txtEmpID.Text = lov_ID
        End If
    End Sub

    Private Sub frmEmployee_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three connections get the same appServer string here. They are used only after the
        ' form has loaded, so every query in this class depends on this handler having run first.
        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer
        _Connection.ConnectionString = appServer
        lblCur.Text = ""
        lblByUser.Text = ""
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clicking the photo box starts the choose-and-save flow for the current employee.
    ''' </summary>
    Private Sub picEmployee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picEmployee.Click
        SaveEmployeePicture()
    End Sub

    ''' <summary>
    ''' Shows the tbemployee row with this employee ID, photo included. With no such row the
    ''' fields keep what they show.
    ''' </summary>
    Private Sub FIND_EMPLOYEE(ByVal empID As String)
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbemployee WHERE fEmpID =?"
            SetCommandParameters(v11DataAdapter.SelectCommand, Trim(empID))
            v11DataAdapter.Fill(v11DataSet)
            Dim v11DataTable As DataTable = v11DataSet.Tables(0)
            If v11DataTable.Rows.Count = 0 Then Exit Sub
            ' When several rows share the ID, only the first is shown.
            Dim row As DataRow = v11DataTable.Rows(0)

            txtEmpID.Text = Convert.ToString(row("fEmpID"))
            txtEmpName.Text = Convert.ToString(row("fName"))
            txtLogin.Text = Convert.ToString(row("fLoginID"))
            ' Only the exact text "Yes" ticks the box. Null, "No" or anything else leaves it
            ' unticked.
            chkLocked.Checked = (Convert.ToString(row("fLocked")) = "Yes")
            txtBasicSalary.Text = Convert.ToString(row("fBasicSalary"))
            txtTotalDeductions.Text = Convert.ToString(row("fTotalDeductions"))
            txtTotalAllowances.Text = Convert.ToString(row("fTotalAllowances"))
            txtNetSalary.Text = Convert.ToString(row("fNetSalary"))
            txtSsnitNo.Text = Convert.ToString(row("fSSNIT"))
            txtHouseNo.Text = Convert.ToString(row("fHouseNo"))
            txtContact.Text = Convert.ToString(row("fContact"))
            txtEmail.Text = Convert.ToString(row("fEmail"))
            txtResidentialAddress.Text = Convert.ToString(row("fResidentialAddress"))
            txtPermanentAddress.Text = Convert.ToString(row("fPermanentAddress"))
            txtRemarks.Text = Convert.ToString(row("fRemarks"))
            txtMotherID.Text = Convert.ToString(row("fMother"))
            txtFatherID.Text = Convert.ToString(row("fFather"))
            lblByUser.Text = Convert.ToString(row("fUserID"))
            ShowItem(cmbGender, row("fGender"))
            ShowItem(cmbSuburb, row("fSuburb"))
            ShowItem(cmbMaritalStatus, row("fMaritalStatus"))
            ShowItem(cmbReligion, row("fReligion"))
            ShowItem(cmbEduLevel, row("fEduLevel"))
            ShowItem(cmbQInstitution, row("fQualificationSch"))
            ShowItem(cmbInterest, row("fSubjectArea"))
            ShowItem(cmbHealthStatus, row("fHealthStatus"))
            ShowItem(cmbBloodGroup, row("fBloodGroup"))
            ShowItem(cmbSickler, row("fSickler"))
            ShowItem(cmbAllergies, row("fAllergies"))
            ShowItem(cmbSpecialDiet, row("fSpecialDiet"))
            ShowItem(cmbNationality, row("fNationality"))
            ShowItem(cmbRegion, row("fRegion"))
            ShowItem(cmbDistrict, row("fDistrict"))
            ShowItem(cmbCityTown, row("fCityTown"))
            ShowItem(cmbEmpType, row("fEmpType"))
            ' A date not given shows today, as the form starts, not the last employee's date.
            dateDOB.Value = If(IsDBNull(row("fDOB")), Now, CDate(row("fDOB")))
            dateEmp.Value = If(IsDBNull(row("fDateEmployed")), Now, CDate(row("fDateEmployed")))
            dateLeave.Value = If(IsDBNull(row("fDateLeft")), Now, CDate(row("fDateLeft")))

            ' No photo clears the box, so an update never saves the last employee's photo here.
            picEmployee.Image = Nothing
            If Not IsDBNull(row("fPicture")) Then
                ' The MemoryStream is left open because an image built with Image.FromStream needs
                ' its stream for as long as the image is in use.
                picEmployee.Image = Image.FromStream(New MemoryStream(CType(row("fPicture"), Byte())))
            End If
        Catch ex As Exception
            ' A failure part-way, for example unreadable picture bytes or a missing column, leaves
            ' the fields set before it with the new employee's values and the rest with the old
            ' ones.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find Employee")
        End Try
    End Sub

End Class
