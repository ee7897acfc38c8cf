Imports System.Data.OleDb
Imports System.IO

Public Class frmStudents

    ''' <summary>
    ''' First character of every generated student number. LoadSchool sets it again before each new
    ''' number is built, so this initial "I" matters only as the fallback.
    ''' </summary>
    Private mySchool_Prefix_for_student_ID As String = "I"

    ''' <summary>
    ''' Points the shared v11Connection at appServer and refreshes privileges. It then blanks the
    ''' form before any lookup, so a student requested through sponsorStud_ID is drawn over a clean
    ''' new-student state.
    ''' </summary>
    Private Sub frmStudents_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        v11Connection.ConnectionString = appServer
        GetUserPriv()
        ClearStudent()
        ' Another form names the student to show in sponsorStud_ID; it is used once.
        If sponsorStud_ID <> "" Then
            If f_view_stud_info <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Else
                FIND_STUDENT(sponsorStud_ID)
            End If
            sponsorStud_ID = ""
        End If
    End Sub

    ''' <summary>
    ''' Sets the year and term boxes from the first tbOFFICE row. With no rows the boxes keep their
    ''' text, and errors are only shown. Because ClearStudent calls this, a new student defaults to
    ''' the current academic year and term.
    ''' </summary>
    Private Sub GetCurrentAYnTerm()
        Try
            ' Reset drops the tables left by the previous query, so Tables(0) below holds only
            ' this fill. Every method in this form shares v11DataSet and v11DataAdapter this way,
            ' so each query must be read before the next one runs.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT f_current_AY,f_current_Term FROM tbOFFICE"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.Fill(v11DataSet)
            Dim dTb As DataTable = v11DataSet.Tables(0)
            If dTb.Rows.Count > 0 Then
                cmbAcademicYear.Text = Convert.ToString(dTb.Rows(0).Item(0))
                cmbTerm.Text = Convert.ToString(dTb.Rows(0).Item(1))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Academic Year")
        End Try
    End Sub

    ''' <summary>
    ''' The prefix becomes the first letter of the school name only when tbClientSchool has exactly
    ''' one row with a non-empty name; for example, "St Mary" gives "S". No rows, several rows or an
    ''' empty name give "I". This method has no handler of its own, so its errors reach the Try in
    ''' cmdSave_Click.
    ''' </summary>
    Private Sub LoadSchool()
        'get school name
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fSchoolName FROM tbClientSchool"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.Fill(v11DataSet)
        Dim dTb As DataTable = v11DataSet.Tables(0)
        If dTb.Rows.Count = 1 AndAlso Convert.ToString(dTb.Rows(0).Item(0)) <> "" Then
            mySchool_Prefix_for_student_ID = Convert.ToString(dTb.Rows(0).Item(0)).Substring(0, 1)
        Else
            mySchool_Prefix_for_student_ID = "I"
        End If
    End Sub

    ''' <summary>
    ''' Puts the form into the new-student state. Gender defaults to Male, status to Registered and
    ''' all three dates to now. The empty txtStudentNo it leaves is what makes cmdSave_Click insert
    ''' rather than update.
    ''' </summary>
    Private Sub ClearStudent()
        txtStudentNo.Clear()
        txtLastName.Clear()
        txtFirstName.Clear()
        txtMiddleName.Clear()
        txtFullName.Clear()
        cmbGender.Text = "Male"
        cmbStatus.Text = "Registered"
        cmbClassAdmittedInto.Text = ""
        cmbNationality.Text = ""
        dateDOB.Value = Now
        dateAdmission.Value = Now
        dateExit.Value = Now
        txtMotherID.Clear() : txtMaternal.Clear()
        txtFatherID.Clear() : txtPaternal.Clear()
        txtGuardianID.Clear() : txtGuardian.Clear()
        picStudent.Image = Nothing
        lblCur.Text = "New Student"
        GetCurrentAYnTerm()
    End Sub

    ''' <summary>
    ''' Unless exactly one tbStudent row matches, the method shows a message and leaves the form's
    ''' earlier contents untouched. Otherwise it copies the row into the controls and resolves the
    ''' three parent names.
    ''' </summary>
    Private Sub FIND_STUDENT(ByVal stud_id As String)
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo,fLastName,fFirstName,fMiddleName,fFullName,fGender,fDOB,fClassAdmittedInto," _
                & "fAcademicYearAdmitted,fAcademicYearTermAdmitted,fAdmissionDate,fStatus,fExitDate,fNationality,fMaternal,fPaternal,fGuardian,fpicturepath " _
                & "FROM tbStudent WHERE fStudentNo = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            ' The name is ignored by OLE DB; the value binds to the only ? in the query.
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fStudentNo", stud_id)
            v11DataAdapter.Fill(v11DataSet)
            ' Clears the parameters so the shared select command carries none into the next query.
            ' Callers also clear before adding their own.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim dt As DataTable = v11DataSet.Tables(0)
            If dt.Rows.Count <> 1 Then
                MsgBox("Student does not exist.", MsgBoxStyle.Exclamation, "Student")
                Exit Sub
            End If
            Dim r As DataRow = dt.Rows(0)
            txtStudentNo.Text = Convert.ToString(r("fStudentNo"))
            txtLastName.Text = Convert.ToString(r("fLastName"))
            txtFirstName.Text = Convert.ToString(r("fFirstName"))
            txtMiddleName.Text = Convert.ToString(r("fMiddleName"))
            txtFullName.Text = Convert.ToString(r("fFullName"))
            cmbGender.Text = Convert.ToString(r("fGender"))
            ' A null date is skipped, so the picker keeps whatever it held before, such as Now
            ' from ClearStudent or the previously shown student's date.
            If Not IsDBNull(r("fDOB")) Then dateDOB.Value = Convert.ToDateTime(r("fDOB"))
            cmbClassAdmittedInto.Text = Convert.ToString(r("fClassAdmittedInto"))
            cmbAcademicYear.Text = Convert.ToString(r("fAcademicYearAdmitted"))
            cmbTerm.Text = Convert.ToString(r("fAcademicYearTermAdmitted"))
            If Not IsDBNull(r("fAdmissionDate")) Then dateAdmission.Value = Convert.ToDateTime(r("fAdmissionDate"))
            cmbStatus.Text = Convert.ToString(r("fStatus"))
            If Not IsDBNull(r("fExitDate")) Then dateExit.Value = Convert.ToDateTime(r("fExitDate"))
            cmbNationality.Text = Convert.ToString(r("fNationality"))
            txtMotherID.Text = Convert.ToString(r("fMaternal"))
            txtFatherID.Text = Convert.ToString(r("fPaternal"))
            txtGuardianID.Text = Convert.ToString(r("fGuardian"))
            ' A null picture clears the box; otherwise the bytes decode back into an image,
            ' matching the PNG that SavePicture stores.
            If IsDBNull(r("fpicturepath")) Then
                picStudent.Image = Nothing
            Else
                ' The column holds the image bytes despite its name.
                picStudent.Image = Image.FromStream(New MemoryStream(CType(r("fpicturepath"), Byte())))
            End If
            ' These lookups come after every field of r has been read, because each GetParentName
            ' call resets v11DataSet, which holds the student row.
            txtMaternal.Text = GetParentName("tbMother", txtMotherID.Text)
            txtPaternal.Text = GetParentName("tbFather", txtFatherID.Text)
            txtGuardian.Text = GetParentName("tbGuardian", txtGuardianID.Text)
            ' This label is only for display; cmdSave_Click decides between insert and update by
            ' txtStudentNo alone.
            lblCur.Text = "Registered Student"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Student")
        End Try
    End Sub

    ''' <summary>
    ''' Returns fName for the given id from the named table, or "" when no row or more than one row
    ''' matches. The table name is concatenated into the SQL, and the only callers pass the fixed
    ''' names tbMother, tbFather and tbGuardian.
    ''' </summary>
    Private Function GetParentName(ByVal table As String, ByVal id As String) As String
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM " & table & " WHERE fNo = ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fNo", id)
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        If v11DataSet.Tables(0).Rows.Count = 1 Then Return Convert.ToString(v11DataSet.Tables(0).Rows(0).Item(0))
        Return ""
    End Function

    ''' <summary>
    ''' Uses the same privilege gate as loading. The activity is logged before the picker opens, so
    ''' a cancelled lookup is still recorded.
    ''' </summary>
    Private Sub cmdLookupStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupStudent.Click
        locks = 0
        [lock] = False
        GetUserPriv()
        If f_view_stud_info <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        LogUserActivityInMonitor("Querying student")
        lov_add = False
        lov_type = "Student"
        lov_Table = "tbStudent"
        Dim lov As New me_LOV
        ' When the user cancels, the form keeps the current student.
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        FIND_STUDENT(lov_ID)
    End Sub

    ''' <summary>
    ''' Fills the mother's id, which is what cmdSave_Click stores in fMaternal, and her display
    ''' name. Cancelling changes nothing, and lov_add False keeps the picker from adding entries.
    ''' </summary>
    Private Sub cmdLookupMaternal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupMaternal.Click
        lov_add = False
        lov_type = "Maternal"
        lov_Table = "tbMother"
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtMotherID.Text = lov_ID
        txtMaternal.Text = lov_Name
    End Sub

    ''' <summary>
    ''' Works the same way as the mother lookup, but for tbFather. The id goes to fPaternal on save.
    ''' </summary>
    Private Sub cmdLookupPaternal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupPaternal.Click
        lov_add = False
        lov_type = "Paternal"
        lov_Table = "tbFather"
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtFatherID.Text = lov_ID
        txtPaternal.Text = lov_Name
    End Sub

    ''' <summary>
    ''' Works the same way as the mother lookup, but for tbGuardian. The id goes to fGuardian on
    ''' save.
    ''' </summary>
    Private Sub cmdLookupGuardian_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupGuardian.Click
        lov_add = False
        lov_type = "Guardian"
        lov_Table = "tbGuardian"
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtGuardianID.Text = lov_ID
        txtGuardian.Text = lov_Name
    End Sub

    ''' <summary>
    ''' This picker may add entries, since lov_add is True. The chosen name is added to the combo
    ''' list once, then selected. The name itself, not an id, is what cmdSave_Click stores in
    ''' fNationality.
    ''' </summary>
    Private Sub cmdLookupNationality_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupNationality.Click
        lov_add = True
        lov_type = "Nationality"
        lov_Table = "tbNationality"
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        If Not cmbNationality.Items.Contains(lov_Name) Then cmbNationality.Items.Add(lov_Name)
        cmbNationality.Text = lov_Name
    End Sub

    ''' <summary>
    ''' Only changes the picture box. The image reaches the database through SavePicture after a
    ''' successful save.
    ''' </summary>
    Private Sub cmdPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPicture.Click
        OpenPictureDialog.FileName = ""
        OpenPictureDialog.Title = "Select student's picture"
        OpenPictureDialog.Filter = "Image file (*.jpg, *.bmp, *.png) | *.jpg; *.bmp; *.png| All files (*.*) | *.*"
        ' Any result other than Cancel is treated as a chosen file.
        If OpenPictureDialog.ShowDialog <> DialogResult.Cancel Then
            Dim oldImage As Image = picStudent.Image
            picStudent.Image = Image.FromFile(OpenPictureDialog.FileName)
            ' The old image is disposed only after the box holds the new one, so the box never
            ' shows a disposed image.
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Clears the student number along with everything else, so the next save inserts a new
    ''' student.
    ''' </summary>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ClearStudent()
        txtLastName.Focus()
    End Sub

    ''' <summary>
    ''' After the privilege and field checks, this inserts a new tbStudent row when no number is
    ''' shown or updates the row for the shown number. It then stores the picture, logs the activity
    ''' and, when logging is on, writes tbLog.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        locks = 0
        [lock] = False
        GetUserPriv()
        If f_manage_stud_info <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        If Trim(txtLastName.Text) = "" Or Trim(txtFirstName.Text) = "" Then
            MsgBox("Please, enter the student's last and first names.", MsgBoxStyle.Exclamation, "Student's Name")
            txtLastName.Focus()
            Exit Sub
        End If
        If Trim(cmbAcademicYear.Text) = "" Then
            MsgBox("Please, enter the academic year.", MsgBoxStyle.Exclamation, "Academic Year")
            cmbAcademicYear.Focus()
            Exit Sub
        End If
        ' Rebuilds the full name on every save as last, first and middle name. For example, "Doe",
        ' "Jane" and an empty middle name give "Doe Jane", because the outer Trim drops the
        ' trailing space.
        txtFullName.Text = Trim(Trim(txtLastName.Text) + " " + Trim(txtFirstName.Text) + " " + Trim(txtMiddleName.Text))

        Dim studNo As String = Trim(txtStudentNo.Text)
        Dim activity As String
        Try
            If studNo = "" Then
                'make new id, as the students import does, with a running counter while the id is taken
                LoadSchool()
                Dim id_cnt As Integer = 0
                Do
                    ' For example, prefix "S", year "2023/2024" (gives "23"), gender "Female"
                    ' ("F"), second 7 and last name "Doe" give "S23F7D". If that is taken, the
                    ' next tries are "S23F71D", then "S23F72D". The year needs at least four
                    ' characters and the gender at least one, or Substring throws and the catch
                    ' shows the error.
                    studNo = mySchool_Prefix_for_student_ID & cmbAcademicYear.Text.Substring(2, 2) & cmbGender.Text.Substring(0, 1) & Now.Second & If(id_cnt = 0, "", CStr(id_cnt)) & Trim(txtLastName.Text).Substring(0, 1)
                    ' The counter increments after the number is built, so the first attempt has
                    ' no counter digits and the second uses 1.
                    id_cnt += 1
                Loop While StudentNoTaken(studNo)
                ' InsertCommand is used here only as a command object run with ExecuteNonQuery;
                ' the update branch below puts an UPDATE into it as well.
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbStudent(fLastName,fFirstName,fMiddleName,fFullName,fGender,fDOB,fClassAdmittedInto," _
                    & "fAcademicYearAdmitted,fAcademicYearTermAdmitted,fAdmissionDate,fStatus,fExitDate,fNationality,fMaternal,fPaternal,fGuardian," _
                    & "fUserID,fCreatedDate,fCreatedTime,fStudentNo) VALUES(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
                activity = "Registers Student"
            Else
                ' An update also overwrites fUserID, fCreatedDate and fCreatedTime with the
                ' current user and server time on every save.
                v11DataAdapter.InsertCommand.CommandText = "UPDATE tbStudent SET fLastName=?, fFirstName=?, fMiddleName=?, fFullName=?, fGender=?, fDOB=?, fClassAdmittedInto=?, " _
                    & "fAcademicYearAdmitted=?, fAcademicYearTermAdmitted=?, fAdmissionDate=?, fStatus=?, fExitDate=?, fNationality=?, fMaternal=?, fPaternal=?, fGuardian=?, " _
                    & "fUserID=?, fCreatedDate=?, fCreatedTime=? WHERE fStudentNo=?"
                activity = "Updates Student"
            End If
            ' The values follow the ? marks in order; the student number comes last in both.
            With v11DataAdapter.InsertCommand.Parameters
                .Clear()
                .AddWithValue("@fLastName", Trim(txtLastName.Text))
                .AddWithValue("@fFirstName", Trim(txtFirstName.Text))
                .AddWithValue("@fMiddleName", Trim(txtMiddleName.Text))
                .AddWithValue("@fFullName", txtFullName.Text)
                .AddWithValue("@fGender", cmbGender.Text)
                ' .Date drops the time of day, so only the calendar date is stored for each of the
                ' three dates.
                .AddWithValue("@fDOB", dateDOB.Value.Date)
                .AddWithValue("@fClassAdmittedInto", Trim(cmbClassAdmittedInto.Text))
                .AddWithValue("@fAcademicYearAdmitted", Trim(cmbAcademicYear.Text))
                .AddWithValue("@fAcademicYearTermAdmitted", Trim(cmbTerm.Text))
                .AddWithValue("@fAdmissionDate", dateAdmission.Value.Date)
                .AddWithValue("@fStatus", cmbStatus.Text)
                .AddWithValue("@fExitDate", dateExit.Value.Date)
                .AddWithValue("@fNationality", Trim(cmbNationality.Text))
                .AddWithValue("@fMaternal", txtMotherID.Text)
                .AddWithValue("@fPaternal", txtFatherID.Text)
                .AddWithValue("@fGuardian", txtGuardianID.Text)
                .AddWithValue("@fUserID", fappuserid)
                ' The server clock is read twice: the date part goes to fCreatedDate and the full
                ' value to fCreatedTime.
                .AddWithValue("@fCreatedDate", GetCurrentServerDateTime().Value.Date)
                .AddWithValue("@fCreatedTime", GetCurrentServerDateTime().Value)
                .AddWithValue("@fStudentNo", studNo)
            End With
            v11Connection.Open()
            v11DataAdapter.InsertCommand.ExecuteNonQuery()
            v11Connection.Close()
            ' The number is shown before SavePicture runs, because SavePicture finds the row
            ' through txtStudentNo. For a new student, this makes the picture land on the row just
            ' inserted.
            txtStudentNo.Text = studNo
            SavePicture()
            LogUserActivityInMonitor(activity)

            ' tbLog is written only when logging is switched on. The same InsertCommand is reused
            ' with new text and parameters, and the parameters are cleared first so none from the
            ' student statement remain.
            If floggingstatus = "Yes" Then
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate) VALUES(? , ? , ? , ? , ?)"
                With v11DataAdapter.InsertCommand.Parameters
                    .Clear()
                    .AddWithValue("@fuserid", fappuserid)
                    .AddWithValue("@frecordid", studNo)
                    .AddWithValue("@factivity", activity)
                    ' Both ftime and fdate receive the same full server date-time, converted to
                    ' text.
                    .AddWithValue("@ftime", CStr(GetCurrentServerDateTime()))
                    .AddWithValue("@fdate", CStr(GetCurrentServerDateTime()))
                End With
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If
            lblCur.Text = "Registered Student"
            MsgBox("Student " & txtFullName.Text & " (" & studNo & ") has been saved successfully.", MsgBoxStyle.Information, "Student")
        Catch ex As Exception
            ' Closes the shared connection if the failure happened while it was open, since
            ' opening an already open OleDbConnection throws on the next save.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Student")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when at least one tbStudent row already has this number. It opens its own
    ''' connection from appServer, leaving v11Connection untouched while the save loop calls it.
    ''' </summary>
    Private Function StudentNoTaken(ByVal studNo As String) As Boolean
        Dim cmd As New OleDbCommand("SELECT COUNT(*) FROM tbStudent WHERE fStudentNo = ?", New OleDbConnection(appServer))
        cmd.Parameters.AddWithValue("@fStudentNo", studNo)
        cmd.Connection.Open()
        StudentNoTaken = CInt(cmd.ExecuteScalar()) > 0
        cmd.Connection.Close()
    End Function

    ''' <summary>
    ''' Stores the box's image as PNG bytes in fpicturepath, or NULL when the box is empty. With no
    ''' image the command has a single ? for the number; with an image the picture binds first and
    ''' the number second, matching the order of the ? marks.
    ''' </summary>
    Private Sub SavePicture()
        'Save picture to database
        Dim cmd As New OleDbCommand("UPDATE tbStudent SET fpicturepath = NULL WHERE fStudentNo = ?", New OleDbConnection(appServer))
        If picStudent.Image IsNot Nothing Then
            Dim mstream As New MemoryStream
            ' Re-encodes the picture as PNG whatever format the file had, such as jpg or bmp.
            ' FIND_STUDENT decodes the stored bytes with Image.FromStream.
            picStudent.Image.Save(mstream, Imaging.ImageFormat.Png)
            cmd.CommandText = "UPDATE tbStudent SET fpicturepath = ? WHERE fStudentNo = ?"
            cmd.Parameters.AddWithValue("@fpicturepath", mstream.ToArray())
        End If
        cmd.Parameters.AddWithValue("@fStudentNo", Trim(txtStudentNo.Text))
        cmd.Connection.Open()
        cmd.ExecuteNonQuery()
        cmd.Connection.Close()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

End Class
