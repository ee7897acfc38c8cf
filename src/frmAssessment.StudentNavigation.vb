Imports System.Data.OleDb
Imports System.IO

Partial Public Class frmAssessment
    Inherits System.Windows.Forms.Form

    Private Sub frmAssessment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both connections point at appServer as the form loads, before any lookup or query uses
        ' them.
        v11Connection.ConnectionString = appServer
        LovConnection.ConnectionString = appServer
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click
        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        ' The lov_ globals are set before the dialog is shown, and lov_ID is read only after it
        ' closes with OK.
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Adding the code first lets setting Text match it as a list item, which raises
        ' SelectedIndexChanged, so the term loads through cmbTermCode_SelectedIndexChanged.
        ' Choosing the term already selected changes no index and does not reload it.
        If Not cmbTermCode.Items.Contains(lov_ID) Then cmbTermCode.Items.Add(lov_ID)
        cmbTermCode.Text = lov_ID
    End Sub

    ''' <summary>
    ''' Loads one term in order: its details and subjects, its enrolled students, then its class and
    ''' academic year. The class query uses the class code set from the term, so it must come last.
    ''' </summary>
    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged
        locks = 0
        [lock] = False
        ' Search state from the previous term is dropped. _n_checker starts at -1 so the first
        ' Next moves to index 0.
        sponsorStud_ID = ""
        cmdBack.Visible = False
        cmdNext.Visible = False
        _recNo = 0
        _n_checker = -1

        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        Try
            ' The term's details and its twelve subject codes and names, read by column name.
            Dim fields As String = "fClassCode,fNoDays,fPromotionClass,fDemotionClass,fNextTermDate,fTerm,fNoSubjects,fArchive"
            ' Twelve pairs added to the eight fixed names give 32 columns:
            ' "...,fArchive,fSubject_1,fSubject_1_Name,...,fSubject_12,fSubject_12_Name".
            For i As Integer = 1 To 12
                fields &= ",fSubject_" & i & ",fSubject_" & i & "_Name"
            Next
            ' Reset empties the shared data set, so Tables(0) below holds this query's result and
            ' not an earlier one.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT " & fields & " FROM tbTerm WHERE fTermCode=?"
            ' The adapter is shared by every query in the form, so parameters are cleared before
            ' and after each fill. OleDb binds by position and ignores the "@fTermCode" name.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim termFields_dt As DataTable = v11DataSet.Tables(0)
            ' No row, or several rows with the same code, clears the term and class fields and
            ' stops. The subject boxes keep their text.
            If termFields_dt.Rows.Count <> 1 Then
                cmbClassCode.Text = ""
                txtExpectedAttendance.Text = ""
                txtPromotionClass.Text = ""
                txtDemotionClass.Text = ""
                txtClass.Clear()
                txtTerm.Clear()
                Exit Sub
            End If
            Dim t As DataRow = termFields_dt.Rows(0)
            ' Only "Open" or an empty value keeps a term open for saving and deleting.
            Dim archive As String = Convert.ToString(t("fArchive"))
            ' A value such as "Closed" disables Save and Delete and stops before any field is
            ' filled. The buttons stay disabled until an open term is loaded.
            If archive <> "Open" And archive <> "" Then
                MsgBox("This Class Term has been closed for operations. Contact the administrator for any help.", MsgBoxStyle.Exclamation, "Term closed")
                cmdSave.Enabled = False
                cmdDelete.Enabled = False
                Exit Sub
            End If
            cmdSave.Enabled = True
            cmdDelete.Enabled = True

            If Not cmbClassCode.Items.Contains(Convert.ToString(t("fClassCode"))) Then cmbClassCode.Items.Add(Convert.ToString(t("fClassCode")))
            cmbClassCode.Text = Convert.ToString(t("fClassCode"))
            ' Val turns an empty or non-numeric day count into 0.
            txtExpectedAttendance.Text = Val(Convert.ToString(t("fNoDays")))
            txtPromotionClass.Text = Convert.ToString(t("fPromotionClass"))
            txtDemotionClass.Text = Convert.ToString(t("fDemotionClass"))
            If Not IsDBNull(t("fNextTermDate")) Then dateNextTerm.Value = Convert.ToDateTime(t("fNextTermDate"))
            txtTerm.Text = Convert.ToString(t("fTerm"))
            txtNoSubjects.Text = Convert.ToString(t("fNoSubjects"))
            ' Only the first noSubj subjects are shown: with fNoSubjects "7", boxes 1 to 7 get
            ' codes and names and 8 to 12 are blanked. A missing count gives 0 and blanks all
            ' twelve.
            Dim noSubj As Integer = Val(txtNoSubjects.Text)
            For i As Integer = 1 To 12
                ' Find searches nested containers. If a box with that name is missing, indexing
                ' (0) throws and the Catch shows the message.
                Controls.Find("txtS" & i & "_Code", True)(0).Text = If(i <= noSubj, Convert.ToString(t("fSubject_" & i)), "")
                Controls.Find("txtS" & i & "_Name", True)(0).Text = If(i <= noSubj, Convert.ToString(t("fSubject_" & i & "_Name")), "")
            Next
            Prepare_SubjectFields(noSubj)

            stu_name_cmd = ""
            ' The caption is reset before the student list is refilled, so no earlier student's
            ' name stays in it.
            cmdStudentName.Text = "Subject Marks Details"
            FETCH_TERM_STUDENTS()

            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClass,fAcademicYear FROM tbClass WHERE fClassCode=?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fClassCode", cmbClassCode.Text)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim classFields_dt As DataTable = v11DataSet.Tables(0)
            If classFields_dt.Rows.Count = 1 Then
                txtClass.Text = Convert.ToString(classFields_dt.Rows(0).Item(0))
                ' The year is kept in ex_AcademicYear as well as shown in cmbAY.
                ex_AcademicYear = Convert.ToString(classFields_dt.Rows(0).Item(1))
                cmbAY.Text = ex_AcademicYear
            End If

            picStudent.Image = My.Resources.passpoint
            GetUserPriv()
        Catch ex As Exception
            ' The connection is closed here if a failure left it open.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Invalid Term Code")
        End Try
    End Sub

    ''' <summary>
    ''' Fills cmbStudent and myStudID with the term's enrolled students in the same order, and sets
    ''' noEStudents, n, xstud and txtNoStudents to their count.
    ''' </summary>
    Private Sub FETCH_TERM_STUDENTS()
        Try
            cmbStudent.Items.Clear()
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo, fStudentName, fTermCode FROM tbEnrolledStudent WHERE fTermCode=?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim x_dt As DataTable = v11DataSet.Tables(0)
            noEStudents = x_dt.Rows.Count
            n = noEStudents
            txtNoStudents.Text = noEStudents
            xstud = n
            ' With 30 students the array holds indices 0 to 29. With none, ReDim to -1 gives an
            ' empty array and the loop does not run.
            ReDim myStudID(n - 1)
            For i As Integer = 0 To noEStudents - 1
                cmbStudent.Items.Add(Convert.ToString(x_dt.Rows(i).Item(0)))
                myStudID(i) = Convert.ToString(x_dt.Rows(i).Item(0))
            Next
        Catch ex As Exception
            ' Errors end here, so the term load goes on to read the class.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fetch Term Students")
        End Try
    End Sub

    Private Sub cmbStudent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStudent.SelectedIndexChanged
        locks = 0
        [lock] = False
        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        PerformStudentSearch()
    End Sub

    ''' <summary>Shows the chosen student's name, photo and enrolment number.</summary>
    Private Sub PerformStudentSearch()
        Try
            ' The lookups use cmbStudent.Text and cmbTermCode.Text, so both must be set before
            ' this runs.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fFullName, fpicturepath FROM tbStudent WHERE fStudentNo = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fStudentNo", cmbStudent.Text)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim st_dt As DataTable = v11DataSet.Tables(0)
            ' The default picture goes in before the lookup, so a student without a photo does not
            ' keep the previous one.
            picStudent.Image = My.Resources.passpoint
            If st_dt.Rows.Count = 1 Then
                stu_name_cmd = Convert.ToString(st_dt.Rows(0).Item(0))
                ' _recNo above zero means results from the student lookup are being browsed, so
                ' the caption shows the position: _n_checker 2 with _recNo 5 reads "[ 3 of 5 ]".
                If _recNo <> 0 Then
                    cmdStudentName.Text = stu_name_cmd & " :: Searched for : [" & _studTitle & "] [ " & _n_checker + 1 & " of " & _recNo & " ]"
                Else
                    cmdStudentName.Text = "Subject Marks Details :: " & stu_name_cmd
                End If
                If Not IsDBNull(st_dt.Rows(0).Item(1)) Then
                    ' fpicturepath holds the image bytes themselves, which are read from memory.
                    picStudent.Image = Image.FromStream(New MemoryStream(CType(st_dt.Rows(0).Item(1), Byte())))
                End If
            Else
                MsgBox("Student does not exist.", MsgBoxStyle.Exclamation, "Student Name")
            End If

            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentEnrolledNo FROM tbEnrolledStudent WHERE fStudentNo = ? AND fTermCode = ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fStudentNo", cmbStudent.Text)
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            ' The enrolment number is shown only when exactly one enrolment matches this student
            ' and term.
            If v11DataSet.Tables(0).Rows.Count = 1 Then
                txtEnrolledNo.Text = Convert.ToString(v11DataSet.Tables(0).Rows(0).Item(0))
            End If
        Catch ex As Exception
            MsgBox("Exception - PerformStudentSearch: " + ex.Message, MsgBoxStyle.Exclamation, "Perform Student Search")
        End Try
    End Sub

    Private Sub cmdLookupStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupStudent.Click
        cmdBack.Visible = False
        cmdNext.Visible = False
        _recNo = 0
        ' Unlike a term change, _n_checker starts at 0 here, matching the first cached result.
        _n_checker = 0

        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        lov_add = False
        lov_type = "Enrolled Student for selected Term"
        lov_Table = "tbEnrolledStudent"
        lov_TermCode = cmbTermCode.Text
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub

        ' _recNo is read again after the dialog. Above zero, Back and Next browse the results in
        ' _studCache.
        cmdNext.Visible = _recNo > 0
        cmdBack.Visible = _recNo > 0
        cmbStudent.Text = lov_ID
        ' Choosing the student already shown changes no selection, so its caption is refreshed here.
        If _recNo > 0 Then PerformStudentSearch()
    End Sub

    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        locks = 0
        [lock] = False
        Try
            If f_view_assess <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If
            ' Moves forward and wraps: with _recNo 5, index 4 becomes -1 and then 0, the first
            ' result.
            If _n_checker = (_recNo - 1) Then
                _n_checker = -1
            End If
            _n_checker = _n_checker + 1
            ' When the ID matches a list item, setting Text selects it, which raises
            ' SelectedIndexChanged and shows that student.
            cmbStudent.Text = _studCache(_n_checker)
        Catch ex As Exception
            ' An index outside _studCache, such as when no search has filled it, ends here.
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
            cmdLookupTerm.Focus()
        End Try
    End Sub

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        locks = 0
        [lock] = False
        Try
            If f_view_assess <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
                Exit Sub
            End If
            ' Wraps to the end: with _recNo 5, index 0, or -1 after a term change, becomes 5 and
            ' then 4, the last result.
            If _n_checker < 1 Then
                _n_checker = _recNo
            End If
            _n_checker = _n_checker - 1
            cmbStudent.Text = _studCache(_n_checker)
        Catch ex As Exception
            MsgBox("There was an unsuspecting error.", MsgBoxStyle.Exclamation, "Error")
            cmdLookupTerm.Focus()
        End Try
    End Sub

    Private Sub cmdLookupConduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupConduct.Click
        lov_type = "Student Conduct"
        lov_Table = "tbStudentConduct"
        ' Conduct, attitude and interest lookups set lov_add to True, and the chosen lov_Name, not
        ' lov_ID, goes into the box.
        lov_add = True
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Adding the name first lets setting Text select it as a list item.
        If Not cmbConduct.Items.Contains(lov_Name) Then cmbConduct.Items.Add(lov_Name)
        cmbConduct.Text = lov_Name
    End Sub

    Private Sub cmdLookupAttitude_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupAttitude.Click
        lov_type = "Student Attitude"
        lov_Table = "tbStudentAttitude"
        lov_add = True
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        If Not cmbAttitude.Items.Contains(lov_Name) Then cmbAttitude.Items.Add(lov_Name)
        cmbAttitude.Text = lov_Name
    End Sub

    Private Sub cmdLookupSubjectInterest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupSubjectInterest.Click
        lov_type = "Subject Interest"
        lov_Table = "tbSubjectInterest"
        lov_add = True
        Dim lov As New me_LOV
        If lov.ShowDialog() <> DialogResult.OK Then Exit Sub
        If Not cmbInterest.Items.Contains(lov_Name) Then cmbInterest.Items.Add(lov_Name)
        cmbInterest.Text = lov_Name
    End Sub

    Private Sub cmdOpenTeacherRemark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenTeacherRemark.Click
        ' remarkMessage carries the current text into frmRemarks and the edited text back. It is
        ' read however the dialog was closed.
        remarkMessage = txtTeacherRemarks.Text
        remarkTitle = "Class Teacher's Remarks"
        Dim smtRemarks As New frmRemarks
        smtRemarks.ShowDialog()
        ' Each new remark is kept in the box's list, so it can be chosen again while the form is
        ' open.
        If Not txtTeacherRemarks.Items.Contains(remarkMessage) Then txtTeacherRemarks.Items.Add(remarkMessage)
        txtTeacherRemarks.Text = remarkMessage
    End Sub

    Private Sub cmdOpenHeadMasterRemark_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpenHeadMasterRemark.Click
        remarkMessage = txtHeadmasterRemarks.Text
        remarkTitle = "Headteacher's Remarks"
        Dim smtRemarks As New frmRemarks
        smtRemarks.ShowDialog()
        If Not txtHeadmasterRemarks.Items.Contains(remarkMessage) Then txtHeadmasterRemarks.Items.Add(remarkMessage)
        txtHeadmasterRemarks.Text = remarkMessage
    End Sub

    ''' <summary>Clears the marks and remarks of the sheet; the term and student stay.</summary>
    Private Sub cmdNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNew.Click
        ' Twelve subjects times eight parts clears 96 boxes named "txtS{i}_{part}", such as
        ' txtS3_Marks.
        For i As Integer = 1 To 12
            For Each part As String In New String() {"RawScoreA", "RawScoreB", "ScoreA", "ScoreB", "Marks", "Grade", "Position", "Remark"}
                Controls.Find("txtS" & i & "_" & part, True)(0).Text = ""
            Next
        Next
        txtAggregate.Clear()
        txtPosition.Clear()
        ' All eight are ComboBoxes, including txtAttendance and the two remark boxes. Setting
        ' SelectedIndex to -1 leaves their item lists in place.
        For Each box As ComboBox In New ComboBox() {cmbAttitude, cmbConduct, cmbInterest, cmbPromoted, cmbNextClass, txtAttendance, txtTeacherRemarks, txtHeadmasterRemarks}
            box.SelectedIndex = -1
        Next
    End Sub

    ' The "[ + ]" button lies over cmdNew, in the same place and size, and starts a new sheet too.
    Private Sub cmdStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStatus.Click
        ' The same sender and e are passed on, so any change to cmdNew_Click applies to both
        ' buttons.
        cmdNew_Click(sender, e)
    End Sub

End Class
