' Loads the current academic year and term, fills the term and class code lists, and, once a term
' code is chosen, fills the form with that term's class details, enrolled students, subjects and
' subject count. Almost every query reuses one shared adapter and data set (v11DataAdapter,
' v11DataSet). Each method resets the data set, sets new command text and parameters, fills, then
' reads table zero, so these methods must run one after another and not overlap. The Load handler
' must run GetCurrentAYnTerm before LOAD_TERMCODE, because the term list is filtered on curAY and
' curTerm. Student pictures are read through a separate connection so they leave the shared
' adapter's state alone.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System
Imports System.IO.IsolatedStorage
Imports System.IO
Imports Microsoft.Office.Interop
Imports System.Drawing.Printing
Imports CrystalDecisions.Windows.Forms

Partial Public Class frmAssesssmentSBA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the first tbOFFICE row into curAY and curTerm. There is no Try, so an empty table
    ''' makes Rows(0) throw into the Load handler before the term and class lists are filled.
    ''' </summary>
    Private Sub GetCurrentAYnTerm()

        ' Reset drops the tables and schema of the previous query on the shared data set, so
        ' Tables(0) below holds only this query's result.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT f_current_AY,f_current_Term FROM tbOFFICE"
        v11DataAdapter.Fill(v11DataSet)
        Dim x1_dt As DataTable
        x1_dt = v11DataSet.Tables(0)
        curAY = Convert.ToString(x1_dt.Rows(0).Item(0))
        curTerm = Convert.ToString(x1_dt.Rows(0).Item(1))

    End Sub

    ''' <summary>
    ''' Lists the term codes for the current term whose name ends in the current academic year,
    ''' followed by a blank entry.
    ''' </summary>
    Private Sub LOAD_TERMCODE()
        Try
            v11DataSet.Reset()
            ' OleDb placeholders are positional, so the two AddWithValue calls must stay in the
            ' same order as the ? marks; the parameter names are not used for matching.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbTerm where fTerm=? and fTermName like ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTerm", curTerm)
            ' The wildcard is only in front, so fTermName must end with curAY. For example, curAY
            ' "A1" matches "Term A1" but not "A1 Term".
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermName", "%" & curAY)
            v11DataAdapter.Fill(v11DataSet)
            ' Clearing the parameters after the fill means later queries without placeholders,
            ' such as those in GetCurrentAYnTerm and LOAD_CLASSCODE, do not run with leftover
            ' values.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim x_dt As DataTable
            x_dt = v11DataSet.Tables(0)
            Dim noRows As Integer
            noRows = x_dt.Rows.Count
            cmbTermCode.Items.Clear()
            For i = 0 To noRows - 1
                cmbTermCode.Items.Add(Convert.ToString(x_dt.Rows(i).Item(0)))
            Next
            ' A trailing empty item gives the user a blank choice. LOAD_CLASSCODE and
            ' GetTermSubjects use the same pattern.
            cmbTermCode.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when exactly one tbTerm row matches and its fArchive is neither "Open" nor
    ''' empty. Zero or duplicate matches set archive to "" and so return False. Any other text, such
    ''' as a closing status, returns True. The result is also left in the shared field archive, and
    ''' a Nothing code is searched as "".
    ''' </summary>
    Public Function isArchive(ByVal tcv As String) As Boolean

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fArchive FROM tbTerm WHERE fTermCode= ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", If(tcv, ""))
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim x_dt1 As DataTable
        x_dt1 = v11DataSet.Tables(0)
        If x_dt1.Rows.Count = 1 Then
            archive = Convert.ToString(x_dt1.Rows(0).Item(0))
        Else
            archive = ""
        End If
        If archive = "Open" Then
            Return False
        ElseIf archive = "" Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Lists every class code in tbClass with no filter, plus a blank entry. Errors are shown in a
    ''' message box, and the list stays cleared or partly filled.
    ''' </summary>
    Private Sub LOAD_CLASSCODE()
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode FROM tbClass"
            v11DataAdapter.Fill(v11DataSet)
            Dim x_dt1 As DataTable
            x_dt1 = v11DataSet.Tables(0)
            Dim noRows As Integer
            noRows = x_dt1.Rows.Count
            cmbClassCode.Items.Clear()
            For i = 0 To noRows - 1
                cmbClassCode.Items.Add(Convert.ToString(x_dt1.Rows(i).Item(0)))
            Next
            cmbClassCode.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Centres panel_all inside the form. The / operator gives a Double, and assigning it to
    ''' Integer rounds half to even. For example, a width of 1000 and a panel width of 601 give
    ''' 199.5, which becomes 200. A panel larger than the form gets a negative offset.
    ''' </summary>
    Private Sub ResizeForm()

        Dim xx0 As Integer
        Dim yy0 As Integer
        xx0 = (Me.Width - panel_all.Width) / 2
        yy0 = (Me.Height - panel_all.Height) / 2
        panel_all.Location = New Point(xx0, yy0)

    End Sub

    ''' <summary>
    ''' Marks "Assessment" as the opened form in tbUserMonitor for the current user. The form name
    ''' is part of the SQL text, and only the user ID is a parameter.
    ''' </summary>
    Private Sub LogUserFormInMonitor()
        'Log User Activities
        '====================================================================================
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fOpenedForms ='" & "Assessment" & "' WHERE fUserID = ?"
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@fUserID", If(fappuserid, ""))
        ' ExecuteNonQuery needs an open connection, unlike Fill, which opens one itself. The
        ' Finally closes it even when the update fails, and the exception still reaches the Load
        ' handler.
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
        v11DataAdapter.UpdateCommand.Parameters.Clear()

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Loads the enrolled students of the selected term. Their student numbers go into cmbStudent
    ''' and into myStudID in the same order, and the count is stored in noEStudents, n and xstud and
    ''' shown in txtNoStudents.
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
            Dim x_dt As DataTable
            x_dt = v11DataSet.Tables(0)
            noEStudents = x_dt.Rows.Count
            n = noEStudents
            Me.txtNoStudents.Text = noEStudents
            xstud = n
            ' With zero students this becomes ReDim myStudID(-1), which VB accepts as an empty
            ' array, so the loop below is skipped without error.
            ReDim myStudID(n - 1)
            If noEStudents > 0 Then
                For i = 0 To noEStudents - 1
                    cmbStudent.Items.Add(Convert.ToString(x_dt.Rows(i).Item(0)))
                    myStudID(i) = Convert.ToString(x_dt.Rows(i).Item(0))
                Next
            End If
        Catch ex As Exception
            ' Closes the shared connection if it was left open, so the next query on it does not
            ' fail.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Fetch Term Students")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the whole tbTerm row by column position. Index 10 is taken as the subject count and
    ''' indexes 23 to 34 as up to twelve subject names, so this code depends on the column order of
    ''' tbTerm.
    ''' </summary>
    Private Sub GetTermSubjects()
        Try
            Dim noSubj As Integer = 0
            Dim s1, s2, s3, s4, s5, _
            s6, s7, s8, s9, s10, s11, _
            s12 As String
            cmbSelectSubj.Items.Clear()
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT *  FROM tbterm WHERE ftermcode= ? "
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@ftermcode", Trim(cmbTermCode.Text))
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim fields_dt As DataTable
            fields_dt = v11DataSet.Tables(0)

            If fields_dt.Rows.Count = 1 Then
                ' A null or non-numeric count makes the conversion throw. That is caught below,
                ' and the subject list then stays cleared, without the blank entry.
                noSubj = Convert.ToInt16(fields_dt.Rows(0).Item(10))
                s1 = Convert.ToString(fields_dt.Rows(0).Item(23))
                s2 = Convert.ToString(fields_dt.Rows(0).Item(24))
                s3 = Convert.ToString(fields_dt.Rows(0).Item(25))
                s4 = Convert.ToString(fields_dt.Rows(0).Item(26))
                s5 = Convert.ToString(fields_dt.Rows(0).Item(27))
                s6 = Convert.ToString(fields_dt.Rows(0).Item(28))
                s7 = Convert.ToString(fields_dt.Rows(0).Item(29))
                s8 = Convert.ToString(fields_dt.Rows(0).Item(30))
                s9 = Convert.ToString(fields_dt.Rows(0).Item(31))
                s10 = Convert.ToString(fields_dt.Rows(0).Item(32))
                s11 = Convert.ToString(fields_dt.Rows(0).Item(33))
                s12 = Convert.ToString(fields_dt.Rows(0).Item(34))

                ' Adds the first noSubj names in order. For example, noSubj 3 adds s1, s2 and s3,
                ' then the blank entry. A count of 0 or outside 1 to 12 adds no names.
                If noSubj = 0 Then
                    cmbSelectSubj.Items.Clear()
                ElseIf noSubj = 1 Then
                    cmbSelectSubj.Items.Add(s1)
                ElseIf noSubj = 2 Then
                    cmbSelectSubj.Items.Add(s1)
                    cmbSelectSubj.Items.Add(s2)
                ElseIf noSubj = 3 Then
                    cmbSelectSubj.Items.Add(s1)
                    cmbSelectSubj.Items.Add(s2)
                    cmbSelectSubj.Items.Add(s3)
                ElseIf noSubj = 4 Then
                    cmbSelectSubj.Items.Add(s1)
                    cmbSelectSubj.Items.Add(s2)
                    cmbSelectSubj.Items.Add(s3)
                    cmbSelectSubj.Items.Add(s4)
                ElseIf noSubj = 5 Then
                    cmbSelectSubj.Items.Add(s1)
                    cmbSelectSubj.Items.Add(s2)
                    cmbSelectSubj.Items.Add(s3)
                    cmbSelectSubj.Items.Add(s4)
                    cmbSelectSubj.Items.Add(s5)
                ElseIf noSubj = 6 Then
                    cmbSelectSubj.Items.Add(s1)
                    cmbSelectSubj.Items.Add(s2)
                    cmbSelectSubj.Items.Add(s3)
                    cmbSelectSubj.Items.Add(s4)
                    cmbSelectSubj.Items.Add(s5)
                    cmbSelectSubj.Items.Add(s6)
                ElseIf noSubj = 7 Then
                    cmbSelectSubj.Items.Add(s1)
                    cmbSelectSubj.Items.Add(s2)
                    cmbSelectSubj.Items.Add(s3)
                    cmbSelectSubj.Items.Add(s4)
                    cmbSelectSubj.Items.Add(s5)
                    cmbSelectSubj.Items.Add(s6)
                    cmbSelectSubj.Items.Add(s7)
                ElseIf noSubj = 8 Then
                    cmbSelectSubj.Items.Add(s1)
                    cmbSelectSubj.Items.Add(s2)
                    cmbSelectSubj.Items.Add(s3)
                    cmbSelectSubj.Items.Add(s4)
                    cmbSelectSubj.Items.Add(s5)
                    cmbSelectSubj.Items.Add(s6)
                    cmbSelectSubj.Items.Add(s7)
                    cmbSelectSubj.Items.Add(s8)
                ElseIf noSubj = 9 Then
                    cmbSelectSubj.Items.Add(s1)
                    cmbSelectSubj.Items.Add(s2)
                    cmbSelectSubj.Items.Add(s3)
                    cmbSelectSubj.Items.Add(s4)
                    cmbSelectSubj.Items.Add(s5)
                    cmbSelectSubj.Items.Add(s6)
                    cmbSelectSubj.Items.Add(s7)
                    cmbSelectSubj.Items.Add(s8)
                    cmbSelectSubj.Items.Add(s9)
                ElseIf noSubj = 10 Then
                    cmbSelectSubj.Items.Add(s1)
                    cmbSelectSubj.Items.Add(s2)
                    cmbSelectSubj.Items.Add(s3)
                    cmbSelectSubj.Items.Add(s4)
                    cmbSelectSubj.Items.Add(s5)
                    cmbSelectSubj.Items.Add(s6)
                    cmbSelectSubj.Items.Add(s7)
                    cmbSelectSubj.Items.Add(s8)
                    cmbSelectSubj.Items.Add(s9)
                    cmbSelectSubj.Items.Add(s10)

                ElseIf noSubj = 11 Then
                    cmbSelectSubj.Items.Add(s1)
                    cmbSelectSubj.Items.Add(s2)
                    cmbSelectSubj.Items.Add(s3)
                    cmbSelectSubj.Items.Add(s4)
                    cmbSelectSubj.Items.Add(s5)
                    cmbSelectSubj.Items.Add(s6)
                    cmbSelectSubj.Items.Add(s7)
                    cmbSelectSubj.Items.Add(s8)
                    cmbSelectSubj.Items.Add(s9)
                    cmbSelectSubj.Items.Add(s10)
                    cmbSelectSubj.Items.Add(s11)

                ElseIf noSubj = 12 Then
                    cmbSelectSubj.Items.Add(s1)
                    cmbSelectSubj.Items.Add(s2)
                    cmbSelectSubj.Items.Add(s3)
                    cmbSelectSubj.Items.Add(s4)
                    cmbSelectSubj.Items.Add(s5)
                    cmbSelectSubj.Items.Add(s6)
                    cmbSelectSubj.Items.Add(s7)
                    cmbSelectSubj.Items.Add(s8)
                    cmbSelectSubj.Items.Add(s9)
                    cmbSelectSubj.Items.Add(s10)
                    cmbSelectSubj.Items.Add(s11)
                    cmbSelectSubj.Items.Add(s12)
                End If
            Else
                cmbSelectSubj.Items.Clear()
            End If
            ' Added in every non-failing case, including when there is no matching term row, so
            ' the list always ends with a blank choice.
            cmbSelectSubj.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Term Subjects")
        End Try

    End Sub

    ''' <summary>
    ''' Both connections use appServer before any query runs. The current year and term are read
    ''' before the term list that depends on them, and the form is centred last.
    ''' </summary>
    Private Sub frmStudentScores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Dock = DockStyle.Fill
        v11Connection.ConnectionString = appServer
        LovConnection.ConnectionString = appServer
        GetCurrentAYnTerm()
        LOAD_TERMCODE()
        LOAD_CLASSCODE()
        LogUserFormInMonitor()
        ' Only users whose f_manage_stud_info is exactly "Yes" can type in the enrolled number
        ' box.
        If f_manage_stud_info = "Yes" Then
            Me.txtEnrolledNo.ReadOnly = False
        End If
        ResizeForm()
    End Sub

    ''' <summary>
    ''' Requires the view-assessment privilege, then opens me_LOV, configured through the shared
    ''' lov_add, lov_type and lov_Table fields. On OK, the chosen lov_ID is added to the list if it
    ''' is missing and set as the combo text. When that text matches a list item, this selects it,
    ''' which normally raises cmbTermCode_SelectedIndexChanged to load the term.
    ''' </summary>
    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click
        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim m_LOV As New me_LOV
        If m_LOV.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbTermCode.Items.Contains(lov_ID) Then
            'Do nothing
        Else
            cmbTermCode.Items.Add(lov_ID)
        End If
        cmbTermCode.Text = lov_ID
    End Sub

    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged

        ' These resets happen before the archive check, so they also apply when the chosen term
        ' turns out to be closed.
        locks = 0
        [lock] = False
        fsubjno = 0
        ' A closed term disables Save and Delete and stops here, so the student, class and subject
        ' fields keep the previous term's data.
        If isArchive(cmbTermCode.Text) = True Then
            MsgBox("This Class Term has been closed for operations. Contact the administrator for any help.", MsgBoxStyle.Exclamation, "Term closed")
            cmdSave.Enabled = False
            cmdDelete.Enabled = False
            Exit Sub
        Else
            cmdSave.Enabled = True
            cmdDelete.Enabled = True
        End If
        sponsorStud_ID = ""
        cmdBack.Visible = False
        cmdNext.Visible = False
        ' _recNo 0 and _n_checker -1 clear any search position. With _recNo at 0,
        ' DISPLAY_STUDENT_DETAILS shows the plain caption instead of the "x of y" search caption.
        _recNo = 0
        _n_checker = -1

        'Check User Privilege
        '==============================================================================
        If f_view_assess <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If

        Try
            stu_name_cmd = ""
            Me.cmdStudentName.Text = "Observation Details"
            FETCH_TERM_STUDENTS()

            'Populate Class details from Term Code Select
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = _
                "SELECT fClassCode,fNoDays,fPromotionClass,fDemotionClass,fNextTermDate,fTerm FROM tbTerm WHERE fTermCode=?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim termFields_dt As DataTable
            termFields_dt = v11DataSet.Tables(0)
            Dim nofields As Integer
            nofields = termFields_dt.Rows.Count
            ' Exactly one term row is required. Otherwise the term fields are cleared and the
            ' handler returns before the class and subject loads, leaving the student list from
            ' FETCH_TERM_STUDENTS in place.
            If nofields = 1 Then
                Me.cmbClassCode.Text = Convert.ToString(termFields_dt.Rows(0).Item(0))
                ' The Int16 value is turned back into text for the box. refreshed_term_days then
                ' copies that text, so both hold the same day count.
                Me.txtExpectedAttendance.Text = Convert.ToInt16(termFields_dt.Rows(0).Item(1))
                refreshed_term_days = Me.txtExpectedAttendance.Text
                Me.txtPromotionClass.Text = Convert.ToString(termFields_dt.Rows(0).Item(2))
                Me.txtDemotionClass.Text = Convert.ToString(termFields_dt.Rows(0).Item(3))
                ' A null fNextTermDate makes Convert.ToDateTime throw. The Catch reports it as an
                ' invalid term code, and the class and subject loads are skipped.
                Me.dateNextTerm.Value = Convert.ToDateTime(termFields_dt.Rows(0).Item(4))
                Me.txtTerm.Text = Convert.ToString(termFields_dt.Rows(0).Item(5))
            Else
                Me.cmbClassCode.Text = ""
                Me.txtExpectedAttendance.Text = ""
                Me.txtPromotionClass.Text = ""
                Me.txtDemotionClass.Text = ""
                Me.dateNextTerm.Value = Now
                txtClass.Clear()
                txtTerm.Clear()
                Exit Sub
            End If

            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = _
                "SELECT fClass,fAcademicYear,fClassMaster,fClassMasterID FROM tbClass WHERE fClassCode=?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fClassCode", cmbClassCode.Text)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim classFields_dt As DataTable
            classFields_dt = v11DataSet.Tables(0)
            Dim nofields_cl As Integer
            nofields_cl = classFields_dt.Rows.Count
            ' When the class code does not give exactly one row, the class fields and
            ' ex_AcademicYear keep their previous values, and that older year is what
            ' GET_MARKS_EXCHANGE receives.
            If nofields_cl = 1 Then
                Me.txtClass.Text = Convert.ToString(classFields_dt.Rows(0).Item(0))
                ex_AcademicYear = Convert.ToString(classFields_dt.Rows(0).Item(1))
                Me.cmbAY.Text = ex_AcademicYear
                Me.txtClassTeacher.Text = Convert.ToString(classFields_dt.Rows(0).Item(2))
                classTeacherLogin = Convert.ToString(classFields_dt.Rows(0).Item(3))
            End If

            GET_GRADE_SCHEME_TYPE(cmbTermCode.Text)
            GET_MARKS_EXCHANGE(ex_AcademicYear)
            picStudent.Image = My.Resources.passpoint
            GetUserPriv()
            GetTermSubjects()
            GetNoSubjects()
            ' Selects the first student. With no enrolled students, Items.Item(0) throws, and the
            ' Catch shows it under "Invalid Term Code".
            Me.cmbStudent.Text = cmbStudent.Items.Item(0)
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Invalid Term Code")
        End Try
    End Sub

    ''' <summary>
    ''' Shows fNoSubjects for the trimmed term code. The box is left unchanged unless exactly one
    ''' row matches, and errors reach the caller's Catch because there is no Try here.
    ''' </summary>
    Private Sub GetNoSubjects()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fNoSubjects FROM tbTerm WHERE fTermCode = ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fTermCode", Trim(cmbTermCode.Text))
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim fieldCheck_dt As DataTable
        fieldCheck_dt = v11DataSet.Tables(0)
        Dim nofields As Integer
        nofields = fieldCheck_dt.Rows.Count

        If nofields = 1 Then
            Me.txtNoSubjects.Text = Convert.ToString(fieldCheck_dt.Rows(0).Item(0))
        End If
    End Sub

    ''' <summary>
    ''' Looks up the student's full name and sets the caption, then loads the picture whether or not
    ''' the student was found. The function returns "Good" in every case, including errors, so
    ''' callers cannot use the result to detect failure.
    ''' </summary>
    Public Function DISPLAY_STUDENT_DETAILS(ByVal s As String) As String
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fFullName FROM tbStudent WHERE fStudentNo= ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fStudentNo", If(s, ""))
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim st_name_dt As DataTable
            st_name_dt = v11DataSet.Tables(0)

            If st_name_dt.Rows.Count = 1 Then
                stu_name_cmd = Convert.ToString(st_name_dt.Rows(0).Item(0))
                If _recNo <> 0 Then
                    ' The + is evaluated before &, so the position is numeric. For example,
                    ' _n_checker 0 and _recNo 5 give "[ 1 of 5 ]".
                    Me.cmdStudentName.Text = stu_name_cmd & " :: Searched for : [" & _studTitle & "] [ " & _n_checker + 1 & " of " & _recNo & " ]"
                Else
                    Me.cmdStudentName.Text = "Subject Details :: " & stu_name_cmd
                End If
            Else
                ' A missing or duplicated student number gives this message, and stu_name_cmd and
                ' the caption keep their earlier values.
                MsgBox("Student does not exist.", MsgBoxStyle.Exclamation, "Student Name")
            End If
            FindStudentPicture(s)
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            MsgBox(ex.Message)
        End Try
        Return "Good"
    End Function

    ''' <summary>
    ''' Uses its own OleDbConnection rather than the shared adapter, so it does not reset v11DataSet
    ''' while a caller may still be reading it.
    ''' </summary>
    Private Sub FindStudentPicture(ByVal stud_id As String)
        Dim cns As New OleDbConnection
        Try
            Dim dap As OleDbDataAdapter
            Dim dt As DataTable
            Dim ms As System.IO.MemoryStream
            Dim buf As Byte()
            Dim bt As Byte

            cns.ConnectionString = appServer
            cns.Open()
            ms = New System.IO.MemoryStream
            dap = New OleDbDataAdapter("SELECT fpicturepath FROM tbstudent " & " WHERE fstudentno=?", cns)
            dap.SelectCommand.Parameters.AddWithValue("@fstudentno", If(stud_id, ""))
            dt = New DataTable
            dap.Fill(dt)

            If dt.Rows.Count > 0 Then
                ' The placeholder is set first, so a student with no stored picture does not keep
                ' showing the previous student's photo.
                picStudent.Image = My.Resources.passpoint
                If Not IsDBNull(dt.Rows(0)("fpicturepath")) Then
                    ' fpicturepath is cast to a byte array here, so this code expects the image
                    ' bytes themselves in that column and not a file path.
                    buf = CType(dt.Rows(0)("fpicturepath"), Byte())
                    For Each bt In buf
                        ms.WriteByte(bt)
                    Next
                    ' The memory stream is not disposed, because a GDI+ image built from a stream
                    ' needs that stream to stay open for the image's lifetime.
                    picStudent.Image = System.Drawing.Image.FromStream(ms)
                End If
            End If
            cns.Close()
        Catch ex As Exception
            ' Any failure, including bytes that are not a valid image, closes the connection and
            ' falls back to the placeholder picture before showing the message.
            cns.Close()
            picStudent.Image = My.Resources.passpoint
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
