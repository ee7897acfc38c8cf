Imports System.Data
Imports System.Data.OleDb

Partial Public Class frmEnrollStudent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both values are read from the first tbOFFICE row by LOAD_TERMCODE and are used only there,
    ''' to choose which term codes fill cmbTermCode.
    ''' </summary>
    Private curAY As String
    Private curTerm As String
    ' The students already enrolled in the chosen term, as read from tbEnrolledStudent.
    Private es_Enrolled As New List(Of String)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The connection strings are set before anything else because every later step in this handler
    ''' runs queries. LOAD_TERMCODE fills the term list before FETCH_STUDENTS fills the available
    ''' lists.
    ''' </summary>
    Private Sub frmEnrollStudent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        v11Connection.ConnectionString = appServer
        LovConnection.ConnectionString = appServer
        GetUserPriv()
        LOAD_TERMCODE()
        FETCH_STUDENTS()
    End Sub

    ''' <summary>
    ''' Two queries run on the shared v11DataAdapter. The first reads the current term and academic
    ''' year. The second lists the tbTerm codes for that term whose name ends with the academic
    ''' year. Errors are shown and the combo keeps whatever it held.
    ''' </summary>
    Private Sub LOAD_TERMCODE()
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT f_current_AY,f_current_Term FROM tbOFFICE"
            v11DataAdapter.Fill(v11DataSet)
            ' An empty tbOFFICE makes Rows(0) throw here, before the combo is cleared, so the
            ' earlier term list stays on screen.
            curAY = Convert.ToString(v11DataSet.Tables(0).Rows(0).Item(0))
            curTerm = Convert.ToString(v11DataSet.Tables(0).Rows(0).Item(1))

            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbTerm where fTerm=? and fTermName like ?"
            ' OleDb binds by position, so curTerm must be added before the name pattern, in the
            ' order of the two ? marks.
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", curTerm)
            ' With no trailing %, the pattern matches names that end with curAY. If curAY is
            ' "AY1", "Form 1 AY1" matches but "AY1 Form 1" does not.
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", "%" & curAY)
            v11DataAdapter.Fill(v11DataSet)
            ' The SelectCommand is shared by every query on this form, so the two parameters are
            ' removed before another query can inherit them.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim term_table As DataTable = v11DataSet.Tables(0)
            cmbTermCode.Items.Clear()
            For i As Integer = 0 To term_table.Rows.Count - 1
                cmbTermCode.Items.Add(Convert.ToString(term_table.Rows(i).Item(0)))
            Next
            ' A blank entry goes last. Choosing it runs the term handler with empty text, so no
            ' term row is found and the class fields are reset.
            cmbTermCode.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the students that the radio buttons choose, leaving out those already in the
    ''' enrolled list.
    ''' </summary>
    Private Sub FETCH_STUDENTS()
        Try
            v11DataSet.Reset()
            ' The all-students branch adds no parameter, so a leftover one from an earlier query
            ' must be removed first.
            v11DataAdapter.SelectCommand.Parameters.Clear()
            If rdAllStudents.Checked Then
                v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo, fFullName FROM tbStudent order by fFullName"
            Else
                ' Whenever rdAllStudents is unchecked, rdLeftSchool picks "Quit School". Anything
                ' else, rdRegistered or no choice at all, picks "Registered".
                v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo, fFullName FROM tbStudent WHERE fStatus = ? order by fFullName"
                v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", If(rdLeftSchool.Checked, "Quit School", "Registered"))
            End If
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            ' The filter in LIST_STUDENTS reads listboxES_ID, so the enrolled list has to be
            ' loaded before this call gives the right result.
            LIST_STUDENTS(v11DataSet.Tables(0))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Students")
        End Try
    End Sub

    ''' <summary>Lists the students enrolled in the previous term chosen in the import area.</summary>
    Private Sub cmbTermCodeImport_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCodeImport.SelectedIndexChanged
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo, fStudentName FROM tbEnrolledStudent WHERE fTermCode = ? order by fStudentName"
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", cmbTermCodeImport.Text)
            v11DataAdapter.Fill(v11DataSet)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            LIST_STUDENTS(v11DataSet.Tables(0))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Import from previous Term")
        End Try
    End Sub

    ''' <summary>
    ''' The two available lists are rebuilt in step, so index i in listboxID and listboxName is the
    ''' same student. IDs already in listboxES_ID are skipped, and that includes unsaved additions.
    ''' With rows S1, S2, S3 and S2 on the right, the lists show S1 and S3.
    ''' </summary>
    Private Sub LIST_STUDENTS(ByVal std_Table As DataTable)
        listboxID.Items.Clear()
        listboxName.Items.Clear()
        For i As Integer = 0 To std_Table.Rows.Count - 1
            Dim studID As String = Convert.ToString(std_Table.Rows(i).Item(0))
            If listboxES_ID.Items.Contains(studID) = False Then
                listboxID.Items.Add(studID)
                listboxName.Items.Add(Convert.ToString(std_Table.Rows(i).Item(1)))
            End If
        Next
    End Sub

    ''' <summary>
    ''' The enrolled lists and es_Enrolled are rebuilt from tbEnrolledStudent for the chosen term.
    ''' Students added on screen but not yet saved are dropped. es_Enrolled becomes the saved set
    ''' that cmdSave checks against.
    ''' </summary>
    Private Sub FETCH_TERM_STUDENTS()
        Try
            LovDataSet.Reset()
            LovDataAdapter.SelectCommand.Parameters.Clear()
            LovDataAdapter.SelectCommand.CommandText = "SELECT fStudentNo, fStudentName FROM tbEnrolledStudent WHERE fTermCode = ? order by fStudentName"
            LovDataAdapter.SelectCommand.Parameters.AddWithValue("?", cmbTermCode.Text)
            LovDataAdapter.Fill(LovDataSet)
            LovDataAdapter.SelectCommand.Parameters.Clear()
            Dim std_Table As DataTable = LovDataSet.Tables(0)
            ' es_Enrolled is cleared together with the lists, so it always matches the last
            ' successful read.
            es_Enrolled.Clear()
            listboxES_ID.Items.Clear()
            listboxES_Name.Items.Clear()
            For i As Integer = 0 To std_Table.Rows.Count - 1
                es_Enrolled.Add(Convert.ToString(std_Table.Rows(i).Item(0)))
                listboxES_ID.Items.Add(Convert.ToString(std_Table.Rows(i).Item(0)))
                listboxES_Name.Items.Add(Convert.ToString(std_Table.Rows(i).Item(1)))
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Enrolled Students")
        End Try
    End Sub

    ''' <summary>
    ''' Two chained lookups: the term row gives the class code, start date and term, and the class
    ''' code then gives the class, coordinator and academic year. This method has no Try of its own,
    ''' so its errors reach the caller.
    ''' </summary>
    Private Sub GetClassTermCordinator()
        Dim class_code As String = ""
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode,fStartDate,fTerm FROM tbTerm WHERE fTermCode=?"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", cmbTermCode.Text)
        v11DataAdapter.Fill(v11DataSet)
        Dim table As DataTable = v11DataSet.Tables(0)
        ' If the term code does not match exactly one row, class_code stays empty and that empty
        ' value is still used in the class query below.
        If table.Rows.Count = 1 Then
            class_code = Convert.ToString(table.Rows(0).Item(0))
            ' A NULL start date leaves the picker on its previous value. Only the no-row case
            ' resets it to Now.
            If Not IsDBNull(table.Rows(0).Item(1)) Then dateStartTerm.Value = Convert.ToDateTime(table.Rows(0).Item(1))
            cmbTerm.Text = Convert.ToString(table.Rows(0).Item(2))
        Else
            dateStartTerm.Value = Now
            cmbTerm.Text = ""
        End If

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClass,fClassMaster,fAcademicYear FROM tbClass WHERE fClassCode=?"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("?", class_code)
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim classtable As DataTable = v11DataSet.Tables(0)
        If classtable.Rows.Count = 1 Then
            cmbClass.Text = Convert.ToString(classtable.Rows(0).Item(0))
            cmdStudentCordinator.Text = Convert.ToString(classtable.Rows(0).Item(1))
            cmbAcademicYear.Text = Convert.ToString(classtable.Rows(0).Item(2))
        Else
            cmbClass.Text = ""
            ' With no single class row, the button goes back to its fixed caption.
            cmdStudentCordinator.Text = "Class Coordinator"
            cmbAcademicYear.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' f_view_enroll is checked as last loaded, not reloaded here. The radio button handlers run
    ''' through this check too.
    ''' </summary>
    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged
        If f_view_enroll <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try
            GetClassTermCordinator()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Term Code")
        End Try
        ' The enrolled lists must be rebuilt before FETCH_STUDENTS, because LIST_STUDENTS filters
        ' against them.
        FETCH_TERM_STUDENTS()
        FETCH_STUDENTS()
    End Sub

    ''' <summary>
    ''' Each filter choice reloads the whole register through the term handler.
    ''' </summary>
    Private Sub rdAllStudents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdAllStudents.Click
        cmbTermCode_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub rdLeftSchool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdLeftSchool.Click
        cmbTermCode_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub rdRegistered_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdRegistered.Click
        cmbTermCode_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub cmdLookupTermCodeImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTermCodeImport.Click

        ' A target term is required first. Picking an import term then lists that term's students
        ' through the import combo's change handler.
        If Trim(cmbTermCode.Text) = "" Then
            MsgBox("Please select the term you want to enrol students in.", MsgBoxStyle.Critical, "Term")
        Else
            lov_add = False
            lov_type = "Term"
            lov_Table = "tbTerm"
            Dim lov_Look As New me_LOV
            If lov_Look.ShowDialog() <> DialogResult.OK Then Exit Sub
            ' The ID is added only when it is missing, so repeated lookups of the same term do not
            ' duplicate it.
            If cmbTermCodeImport.Items.Contains(lov_ID) = False Then cmbTermCodeImport.Items.Add(lov_ID)
            cmbTermCodeImport.Text = lov_ID
        End If
    End Sub

    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click
        If f_view_enroll <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim mLov As New me_LOV
        If mLov.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The looked-up code is added only when it is missing and then shown. It may be a code
        ' outside the current-term list that LOAD_TERMCODE built.
        If cmbTermCode.Items.Contains(lov_ID) = False Then cmbTermCode.Items.Add(lov_ID)
        cmbTermCode.Text = lov_ID
    End Sub

    ''' <summary>The ID and name lists run in parallel: a choice in one is copied to the other.</summary>
    Private Sub listboxName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxName.SelectedIndexChanged, listboxID.SelectedIndexChanged
        Dim list As ListBox = CType(sender, ListBox)
        Dim other As ListBox = If(list Is listboxName, listboxID, listboxName)
        ' The check stops the loop. Setting the other list's index raises its own event, which
        ' finds the indexes equal and stops there.
        If other.SelectedIndex <> list.SelectedIndex Then other.SelectedIndex = list.SelectedIndex
    End Sub

    Private Sub listboxES_Name_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listboxES_Name.SelectedIndexChanged, listboxES_ID.SelectedIndexChanged
        Dim list As ListBox = CType(sender, ListBox)
        Dim other As ListBox = If(list Is listboxES_Name, listboxES_ID, listboxES_Name)
        If other.SelectedIndex <> list.SelectedIndex Then other.SelectedIndex = list.SelectedIndex
    End Sub

    ''' <summary>
    ''' This moves only what is on screen. Nothing is written until cmdSave. The ID list's index is
    ''' used for both lists because they are kept parallel.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        Dim i As Integer = listboxID.SelectedIndex
        If i < 0 Then Exit Sub
        listboxES_ID.Items.Add(listboxID.Items(i))
        listboxES_Name.Items.Add(listboxName.Items(i))
        listboxID.Items.RemoveAt(i)
        listboxName.Items.RemoveAt(i)
    End Sub

    ''' <summary>
    ''' The item goes back to the end of the available lists, not in name order. A student who is
    ''' already saved stays in tbEnrolledStudent, because only cmdDelete removes the row.
    ''' </summary>
    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        Dim i As Integer = listboxES_ID.SelectedIndex
        If i < 0 Then Exit Sub
        listboxID.Items.Add(listboxES_ID.Items(i))
        listboxName.Items.Add(listboxES_Name.Items(i))
        listboxES_ID.Items.RemoveAt(i)
        listboxES_Name.Items.RemoveAt(i)
    End Sub

    Private Sub cmdSearchStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearchStudent.Click
        FindStudent(listboxID)
    End Sub

    Private Sub cmdLookup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookup.Click
        FindStudent(listboxES_ID)
    End Sub

    ''' <summary>
    ''' The same message covers a cancelled dialog and a student who is not in the given list.
    ''' Setting SelectedItem changes the selection, and the sync handlers then select the matching
    ''' name.
    ''' </summary>
    Private Sub FindStudent(ByVal list As ListBox)
        lov_type = "Student"
        lov_Table = "tbStudent"
        lov_add = False
        Dim lov_Look As New me_LOV
        If lov_Look.ShowDialog() = DialogResult.OK AndAlso list.Items.Contains(lov_ID) Then
            list.SelectedItem = lov_ID
        Else
            MsgBox("Student not found or request has been cancelled", MsgBoxStyle.Exclamation, "Not found")
        End If
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' Privileges are reloaded right before f_enroll is checked, so a group change takes effect
        ' without reopening the form.
        GetUserPriv()
        If f_enroll <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        If Trim(cmbTermCode.Text) = "" Then
            MsgBox("Please select the term you want to enrol students in.", MsgBoxStyle.Critical, "Term")
            Exit Sub
        End If
        LogUserActivityInMonitor("Enroll Students")
        Dim enrolled As Integer = 0
        Try
            v11Connection.Open()
            ' Only right-hand IDs that are missing from es_Enrolled are inserted, so saving twice
            ' does not duplicate rows for students saved already.
            For i As Integer = 0 To listboxES_ID.Items.Count - 1
                Dim studID As String = Convert.ToString(listboxES_ID.Items(i))
                If es_Enrolled.Contains(studID) = False Then
                    ' One connection stays open for the whole loop. If one insert fails, the rows
                    ' inserted before it remain and the count message is skipped.
                    v11Command = New OleDbCommand("INSERT INTO tbEnrolledStudent(fStudentEnrolledNo,fStudentNo,fStudentName,fTermCode,fAcademicYear,fTerm,fClass,fUserID,fCreatedDate,fCreatedTime)" & _
                        " VALUES(?,?,?,?,?,?,?,?,?,?)", v11Connection)
                    ' The enrolled number joins the term code and student ID. Term "T1" and
                    ' student "S7" give "T1-S7".
                    v11Command.Parameters.AddWithValue("?", cmbTermCode.Text & "-" & studID)
                    v11Command.Parameters.AddWithValue("?", studID)
                    v11Command.Parameters.AddWithValue("?", Convert.ToString(listboxES_Name.Items(i)))
                    v11Command.Parameters.AddWithValue("?", cmbTermCode.Text)
                    v11Command.Parameters.AddWithValue("?", cmbAcademicYear.Text)
                    v11Command.Parameters.AddWithValue("?", cmbTerm.Text)
                    v11Command.Parameters.AddWithValue("?", cmbClass.Text)
                    v11Command.Parameters.AddWithValue("?", fappuserid)
                    ' The server date-time is fetched once for each of the two columns, the date
                    ' and the time.
                    v11Command.Parameters.AddWithValue("?", GetCurrentServerDateTime().Value)
                    v11Command.Parameters.AddWithValue("?", GetCurrentServerDateTime().Value)
                    v11Command.ExecuteNonQuery()
                    enrolled += 1
                End If
            Next
            v11Connection.Close()
            MsgBox(enrolled & " student(s) successfully enrolled in " & cmbTermCode.Text & ".", MsgBoxStyle.Information, "Enroll")
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Enroll")
        End Try
        ' The lists are reloaded after success or failure, so es_Enrolled matches what is actually
        ' in the table.
        FETCH_TERM_STUDENTS()
    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        ' As with saving, privileges are reloaded before f_disenroll is checked.
        GetUserPriv()
        If f_disenroll <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        If listboxES_ID.SelectedIndex < 0 Then
            MsgBox("Please select the student you want to disenroll.", MsgBoxStyle.Exclamation, "Disenroll")
            Exit Sub
        End If
        LogUserActivityInMonitor("Disenroll Students")
        Try
            ' Only the selected student's row for this term is deleted. Enrolments in other terms
            ' are left alone.
            v11Command = New OleDbCommand("DELETE FROM tbEnrolledStudent WHERE fStudentNo = ? AND fTermCode = ?", v11Connection)
            v11Command.Parameters.AddWithValue("?", Convert.ToString(listboxES_ID.SelectedItem))
            v11Command.Parameters.AddWithValue("?", cmbTermCode.Text)
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()
            ' The name is read from the selection before the lists are reloaded below.
            MsgBox(listboxES_Name.SelectedItem & " successfully disenrolled from " & cmbTermCode.Text & ".", MsgBoxStyle.Information, "Disenroll")
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Disenroll")
        End Try
        ' The enrolled lists are reloaded first, so FETCH_STUDENTS can list the removed student as
        ' available again if they match the filter. Unsaved additions on the right are lost.
        FETCH_TERM_STUDENTS()
        FETCH_STUDENTS()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' The shared locks and lock values are reset before the form closes.
        locks = 0
        [lock] = False
        Me.Close()
    End Sub
End Class
