Imports CrystalDecisions.CrystalReports.Engine
''' <summary>
''' Records free-text observations per subject for a selected term and shows them in the grid.
''' Choosing a term code fills the class and term details and the subject list from tbTerm, then
''' lists that term's tbTermSubjectObs rows. Add, update and remove each reload the user's group
''' privileges first, write through a shared connection, refresh the grid, and add to tbLog when
''' floggingstatus is "Yes". A second term code (cmbTCD) is the target for copying every observation
''' row of the selected term under new IDs. All queries reuse the shared adapters v11DataAdapter and
''' myDataAdapter, so each one clears that command's parameters before it sets new SQL.
''' </summary>
Public Class frmTermSubjectObs
    ''' <summary>
    ''' Current academic year from tbOFFICE. Set on load and used as the suffix pattern in
    ''' LOAD_TERMCODE.
    ''' </summary>
    Dim curAY As String
    ''' <summary>
    ''' Current term from tbOFFICE. On load it limits the offered term codes to rows whose fTerm
    ''' equals it.
    ''' </summary>
    Dim curTerm As String
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Opens the shared me_LOV lookup for terms and puts the chosen ID into cmbTermCode. The lookup
    ''' is gated on the f_acct_view flag rather than on f_manage_term.
    ''' </summary>
    Private Sub cmdLookupTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupTerm.Click
        If f_acct_view <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        ' The lookup is configured through shared globals, which are assigned before the dialog
        ' opens. The selected value comes back in lov_ID.
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim f As New me_LOV
        If f.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The ID is added only when absent, so repeated lookups of the same term leave one entry
        ' in the list.
        If cmbTermCode.Items.Contains(lov_ID) = False Then
            cmbTermCode.Items.Add(lov_ID)
        End If
        cmbTermCode.Text = lov_ID
    End Sub
#Region " Class Form Manipulation "
    ''' <summary>
    ''' Two chained lookups: the term row gives the class code, and the class code gives the class
    ''' name, coordinator, academic year and alias. When the term is not found, mycode stays "" and
    ''' the class query runs with that empty code. Each block fills its controls only on exactly one
    ''' matching row, and clears or defaults them otherwise.
    ''' </summary>
    Private Sub GetClassTermCordinator()
        Dim mycode As String = ""
        Dim [myClass] As DataTable
        ' Reset drops the tables left by earlier queries on the shared dataset, so the "Term"
        ' table holds only this query's rows.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClassCode,fStartDate,fTerm FROM tbTerm WHERE fTermCode=@TermCode"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", cmbTermCode.Text)
        v11DataAdapter.Fill(v11DataSet, "Term")
        [myClass] = v11DataSet.Tables("Term")
        ' Exactly one row is required. Zero rows, or duplicates of the term code, reset the start
        ' date to the server's current time and clear the term name.
        If [myClass].Rows.Count = 1 Then
            mycode = Convert.ToString([myClass].Rows(0).Item(0))
            dateStartTerm.Value = Convert.ToDateTime([myClass].Rows(0).Item(1))
            cmbTerm.Text = Convert.ToString([myClass].Rows(0).Item(2))
        Else
            dateStartTerm.Value = GetCurrentServerDateTime().Value
            cmbTerm.Text = ""
        End If
        ' A second reset is needed because the shared dataset still holds the "Term" table from
        ' the query above.
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClass,fClassMaster,fAcademicYear,fAlias FROM tbClass WHERE fClassCode=@ClassCode"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@ClassCode", mycode)
        v11DataAdapter.Fill(v11DataSet, "Class")
        Dim myAYs As DataTable = v11DataSet.Tables("Class")
        Dim c As Integer = myAYs.Rows.Count
        ' As with the term, only a unique class match fills the fields. Any other count blanks all
        ' four class fields.
        If c = 1 Then
            cmbClass.Text = Convert.ToString(myAYs.Rows(0).Item(0))
            txtStudentCordinator.Text = Convert.ToString(myAYs.Rows(0).Item(1))
            cmbAcademicYear.Text = Convert.ToString(myAYs.Rows(0).Item(2))
            cmbAlias.Text = Convert.ToString(myAYs.Rows(0).Item(3))
        Else
            cmbClass.Text = ""
            cmbAcademicYear.Text = ""
            txtStudentCordinator.Text = ""
            cmbAlias.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Order matters: connection strings must be set before any query runs. GetCurrentAYnTerm must
    ''' run before LOAD_TERMCODE, because the term-code filter reads curAY and curTerm.
    ''' </summary>
    Private Sub frmTermFees_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        v11Connection.ConnectionString = appServer
        myConnection.ConnectionString = appServer
        GetCurrentAYnTerm()
        LOAD_TERMCODE()
        GET_CLASSNAME()
        GET_CLASSALIAS()
    End Sub
    ''' <summary>
    ''' Reads the first tbOFFICE row only. With no row, Rows(0) throws, and since there is no Try
    ''' here, the exception leaves the Load handler.
    ''' </summary>
    Private Sub GetCurrentAYnTerm()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT f_current_AY,f_current_Term FROM tbOFFICE"
        v11DataAdapter.Fill(v11DataSet, "OFFICE")
        Dim t As DataTable = v11DataSet.Tables("OFFICE")
        curAY = Convert.ToString(t.Rows(0).Item(0))
        curTerm = Convert.ToString(t.Rows(0).Item(1))
    End Sub
    Private Sub LOAD_TERMCODE()
        Dim t As DataTable
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            ' The pattern "%" & curAY matches term names that end with the academic year. For
            ' example, with curAY "AY1", "Term 1 AY1" matches but "AY1 Term 1" does not.
            v11DataAdapter.SelectCommand.CommandText = "SELECT fTermCode FROM tbTerm where fTerm=@Term and fTermName like @AY"
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@Term", curTerm)
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@AY", "%" & curAY)
            v11DataAdapter.Fill(v11DataSet, "Term")
            t = v11DataSet.Tables("Term")
            Dim c As Integer = t.Rows.Count
            Dim s As Integer
            ' Both combos are cleared and filled with the same codes: cmbTermCode picks the
            ' working term and cmbTCD picks the import target.
            cmbTermCode.Items.Clear()

            cmbTCD.Items.Clear()
            For s = 0 To c - 1
                cmbTermCode.Items.Add(Convert.ToString(t.Rows(s).Item(0)))
                cmbTCD.Items.Add(Convert.ToString(t.Rows(s).Item(0)))
            Next
            ' A trailing blank item lets the user choose an empty selection from the list.
            cmbTermCode.Items.Add("")
            cmbTCD.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the alias choices from tbClassAlias, ending with a blank entry. A failed query
    ''' shows its message and leaves the list as far as it got.
    ''' </summary>
    Private Sub GET_CLASSALIAS()
        Dim t As DataTable
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbClassAlias"
            v11DataAdapter.Fill(v11DataSet, "Class")
            t = v11DataSet.Tables("Class")
            Dim c As Integer = t.Rows.Count
            Dim s As Integer
            cmbAlias.Items.Clear()
            For s = 0 To c - 1
                cmbAlias.Items.Add(Convert.ToString(t.Rows(s).Item(0)))
            Next
            cmbAlias.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the class-name choices from tbClassName, ending with a blank entry. Errors are
    ''' reported but not rethrown.
    ''' </summary>
    Private Sub GET_CLASSNAME()
        Dim t As DataTable
        Try
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fName FROM tbClassName"
            v11DataAdapter.Fill(v11DataSet, "Class")
            t = v11DataSet.Tables("Class")
            Dim c As Integer = t.Rows.Count
            Dim s As Integer
            cmbClass.Items.Clear()
            For s = 0 To c - 1
                cmbClass.Items.Add(Convert.ToString(t.Rows(s).Item(0)))
            Next
            cmbClass.Items.Add("")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds the subject list from the term row. The value at ordinal 10 is the subject count n,
    ''' and ordinals 23 to 34 hold up to 12 subject names in order: S1, then A1 to A10, then C1. The
    ''' first n of these are added; for example, n = 4 adds S1, A1, A2 and A3. Counts outside 0 to
    ''' 12 add nothing, and a null or non-numeric count throws and is reported by the Catch.
    ''' </summary>
    Private Sub GetTermSubjects()
        Try
            cmbSelectSubj.Items.Clear()
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.Parameters.Clear()
            ' SELECT * means every ordinal read below depends on tbTerm's column order. Reordering
            ' the columns would shift which fields become the count and the subjects.
            v11DataAdapter.SelectCommand.CommandText = "SELECT *  FROM tbterm WHERE ftermcode= @TermCode "
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", Trim(cmbTermCode.Text))
            v11DataAdapter.Fill(v11DataSet, "term")
            Dim t As DataTable = v11DataSet.Tables("term")
            Dim cnt As Integer = 0
            ' Unless exactly one term row matches, the subject list stays empty.
            If t.Rows.Count = 1 Then
                cnt = Convert.ToInt16(t.Rows(0).Item(10))
                Dim A1, A2, A3, A4, A5, A6, A7, A8, A9, A10 As String
                Dim C1 As String
                Dim S1 As String
                S1 = Convert.ToString(t.Rows(0).Item(23))
                A1 = Convert.ToString(t.Rows(0).Item(24))
                A2 = Convert.ToString(t.Rows(0).Item(25))
                A3 = Convert.ToString(t.Rows(0).Item(26))
                A4 = Convert.ToString(t.Rows(0).Item(27))
                A5 = Convert.ToString(t.Rows(0).Item(28))
                A6 = Convert.ToString(t.Rows(0).Item(29))
                A7 = Convert.ToString(t.Rows(0).Item(30))
                A8 = Convert.ToString(t.Rows(0).Item(31))
                A9 = Convert.ToString(t.Rows(0).Item(32))
                A10 = Convert.ToString(t.Rows(0).Item(33))
                C1 = Convert.ToString(t.Rows(0).Item(34))
                ' Each branch adds the first cnt names in fixed order. Branch cnt = 0 leaves the
                ' list empty.
                If cnt = 0 Then
                    cmbSelectSubj.Items.Clear()
                    Exit Sub
                ElseIf cnt = 1 Then
                    cmbSelectSubj.Items.Add(S1)
                    Exit Sub
                ElseIf cnt = 2 Then
                    cmbSelectSubj.Items.Add(S1)
                    cmbSelectSubj.Items.Add(A1)
                ElseIf cnt = 3 Then
                    cmbSelectSubj.Items.Add(S1)
                    cmbSelectSubj.Items.Add(A1)
                    cmbSelectSubj.Items.Add(A2)
                    Exit Sub
                ElseIf cnt = 4 Then
                    cmbSelectSubj.Items.Add(S1)
                    cmbSelectSubj.Items.Add(A1)
                    cmbSelectSubj.Items.Add(A2)
                    cmbSelectSubj.Items.Add(A3)
                    Exit Sub
                ElseIf cnt = 5 Then
                    cmbSelectSubj.Items.Add(S1)
                    cmbSelectSubj.Items.Add(A1)
                    cmbSelectSubj.Items.Add(A2)
                    cmbSelectSubj.Items.Add(A3)
                    cmbSelectSubj.Items.Add(A4)
                    Exit Sub
                ElseIf cnt = 6 Then
                    cmbSelectSubj.Items.Add(S1)
                    cmbSelectSubj.Items.Add(A1)
                    cmbSelectSubj.Items.Add(A2)
                    cmbSelectSubj.Items.Add(A3)
                    cmbSelectSubj.Items.Add(A4)
                    cmbSelectSubj.Items.Add(A5)
                    Exit Sub
                ElseIf cnt = 7 Then
                    cmbSelectSubj.Items.Add(S1)
                    cmbSelectSubj.Items.Add(A1)
                    cmbSelectSubj.Items.Add(A2)
                    cmbSelectSubj.Items.Add(A3)
                    cmbSelectSubj.Items.Add(A4)
                    cmbSelectSubj.Items.Add(A5)
                    cmbSelectSubj.Items.Add(A6)
                    Exit Sub
                ElseIf cnt = 8 Then
                    cmbSelectSubj.Items.Add(S1)
                    cmbSelectSubj.Items.Add(A1)
                    cmbSelectSubj.Items.Add(A2)
                    cmbSelectSubj.Items.Add(A3)
                    cmbSelectSubj.Items.Add(A4)
                    cmbSelectSubj.Items.Add(A5)
                    cmbSelectSubj.Items.Add(A6)
                    cmbSelectSubj.Items.Add(A7)
                    Exit Sub
                ElseIf cnt = 9 Then
                    cmbSelectSubj.Items.Add(S1)
                    cmbSelectSubj.Items.Add(A1)
                    cmbSelectSubj.Items.Add(A2)
                    cmbSelectSubj.Items.Add(A3)
                    cmbSelectSubj.Items.Add(A4)
                    cmbSelectSubj.Items.Add(A5)
                    cmbSelectSubj.Items.Add(A6)
                    cmbSelectSubj.Items.Add(A7)
                    cmbSelectSubj.Items.Add(A8)
                    Exit Sub
                ElseIf cnt = 10 Then
                    cmbSelectSubj.Items.Add(S1)
                    cmbSelectSubj.Items.Add(A1)
                    cmbSelectSubj.Items.Add(A2)
                    cmbSelectSubj.Items.Add(A3)
                    cmbSelectSubj.Items.Add(A4)
                    cmbSelectSubj.Items.Add(A5)
                    cmbSelectSubj.Items.Add(A6)
                    cmbSelectSubj.Items.Add(A7)
                    cmbSelectSubj.Items.Add(A8)
                    cmbSelectSubj.Items.Add(A9)
                    Exit Sub
                ElseIf cnt = 11 Then
                    cmbSelectSubj.Items.Add(S1)
                    cmbSelectSubj.Items.Add(A1)
                    cmbSelectSubj.Items.Add(A2)
                    cmbSelectSubj.Items.Add(A3)
                    cmbSelectSubj.Items.Add(A4)
                    cmbSelectSubj.Items.Add(A5)
                    cmbSelectSubj.Items.Add(A6)
                    cmbSelectSubj.Items.Add(A7)
                    cmbSelectSubj.Items.Add(A8)
                    cmbSelectSubj.Items.Add(A9)
                    cmbSelectSubj.Items.Add(A10)
                    Exit Sub
                ElseIf cnt = 12 Then
                    cmbSelectSubj.Items.Add(S1)
                    cmbSelectSubj.Items.Add(A1)
                    cmbSelectSubj.Items.Add(A2)
                    cmbSelectSubj.Items.Add(A3)
                    cmbSelectSubj.Items.Add(A4)
                    cmbSelectSubj.Items.Add(A5)
                    cmbSelectSubj.Items.Add(A6)
                    cmbSelectSubj.Items.Add(A7)
                    cmbSelectSubj.Items.Add(A8)
                    cmbSelectSubj.Items.Add(A9)
                    cmbSelectSubj.Items.Add(A10)
                    cmbSelectSubj.Items.Add(C1)
                End If
            Else
                cmbSelectSubj.Items.Clear()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Term Subjects")
        End Try
    End Sub
    ''' <summary>
    ''' On a term change the subject list is emptied, then class and term details, subjects, and the
    ''' grid are reloaded in that order.
    ''' </summary>
    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged
        cmbSelectSubj.Items.Clear()
        GetClassTermCordinator()
        GetTermSubjects()
        GetTermSubjectObs()
    End Sub

    ''' <summary>
    ''' Reloads the user's group and its privilege flags from the database on each call, so a change
    ''' to a group takes effect at the next action without signing in again. When the user or group
    ''' row is not found exactly once, the matching global keeps its previous value.
    ''' </summary>
    Sub GetUserPriv()
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fappusergroup FROM tbApplicationUsers WHERE fappuserid = @UserID"
        ' If(fappuserid, "") passes an empty string instead of Nothing as the parameter value.
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
        v11DataAdapter.Fill(v11DataSet, "app")
        Dim t As DataTable = v11DataSet.Tables("app")
        If t.Rows.Count = 1 Then
            fusergroup = Convert.ToString(t.Rows(0).Item(0))
        End If

        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.Parameters.Clear()
        ' SELECT * makes every flag below depend on the column order of tbApplicationUserGroups.
        v11DataAdapter.SelectCommand.CommandText = "SELECT * FROM tbApplicationUserGroups WHERE fusergroup = @UserGroup"
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@UserGroup", If(fusergroup, ""))
        v11DataAdapter.Fill(v11DataSet, "app")
        Dim myrow As DataTable = v11DataSet.Tables("app")
        If myrow.Rows.Count = 1 Then
            ' Each flag is copied as text, and callers compare it against "Yes". Ordinals 22 to 24
            ' are not read.
            f_desc = Convert.ToString(myrow.Rows(0).Item(1))
            f_view_stud_info = Convert.ToString(myrow.Rows(0).Item(2))
            f_manage_stud_info = Convert.ToString(myrow.Rows(0).Item(3))
            f_view_stud_hist = Convert.ToString(myrow.Rows(0).Item(4))
            f_view_enroll = Convert.ToString(myrow.Rows(0).Item(5))
            f_enroll = Convert.ToString(myrow.Rows(0).Item(6))
            f_disenroll = Convert.ToString(myrow.Rows(0).Item(7))
            f_view_assess = Convert.ToString(myrow.Rows(0).Item(8))
            f_manage_assess = Convert.ToString(myrow.Rows(0).Item(9))
            f_cipher_assess = Convert.ToString(myrow.Rows(0).Item(10))
            f_report = Convert.ToString(myrow.Rows(0).Item(11))
            f_manage_school = Convert.ToString(myrow.Rows(0).Item(12))
            f_select_school = Convert.ToString(myrow.Rows(0).Item(13))
            f_manage_class = Convert.ToString(myrow.Rows(0).Item(14))
            f_manage_term = Convert.ToString(myrow.Rows(0).Item(15))
            f_gen_option = Convert.ToString(myrow.Rows(0).Item(16))
            f_aggregate = Convert.ToString(myrow.Rows(0).Item(17))
            f_grading = Convert.ToString(myrow.Rows(0).Item(18))
            f_subject = Convert.ToString(myrow.Rows(0).Item(19))
            f_users = Convert.ToString(myrow.Rows(0).Item(20))
            f_user_groups = Convert.ToString(myrow.Rows(0).Item(21))
            f_acct_view = Convert.ToString(myrow.Rows(0).Item(25))
            f_acct_manage = Convert.ToString(myrow.Rows(0).Item(26))
            f_acct_transactions = Convert.ToString(myrow.Rows(0).Item(27))
        End If
    End Sub
    ''' <summary>
    ''' Returns at once when no term code is entered. Otherwise it fills a new DataSet and binds its
    ''' table to dgviewer through BS, replacing what the grid showed.
    ''' </summary>
    Private Sub GetTermFeeDetails()
        Dim ds As DataSet
        Dim dt As DataTable
        Try
            If cmbTermCode.Text = "" Then
                Exit Sub
            Else
                ds = New DataSet
                myDataAdapter.SelectCommand.Parameters.Clear()
                myDataAdapter.SelectCommand.CommandText = "SELECT fTermFeeID as [Fee ID], fFeeName as [Fee Name], fAddToFees as [Part of Total Fees], fStudents as [Students],fUserID as [User ID],fAmount as [Fee Amount]  FROM tbTermFees WHERE fTermCode = @TermCode"
                myDataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", Trim(cmbTermCode.Text))
                v11DataAdapter.Fill(ds, "Term Fees Table")
                dt = ds.Tables("Term Fees Table")
                BS.DataSource = dt
                dgviewer.DataSource = BS
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Term Fee Details")
        End Try
    End Sub
    ''' <summary>
    ''' Validation order: term code, then subject, then observation text. Each missing value shows a
    ''' message titled with the missing field and stops.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        If cmbTermCode.Text = "" Then
            MsgBox("Insufficient information for observation entry.", MsgBoxStyle.Exclamation, "Term Code")
            Exit Sub
        ElseIf cmbSelectSubj.Text = "" Then
            MsgBox("Insufficient information for observation entry.", MsgBoxStyle.Exclamation, "Subject")
            Exit Sub
        ElseIf txtSubjectObservation.Text = "" Then
            MsgBox("Insufficient information for observation entry.", MsgBoxStyle.Exclamation, "Subject Observation")
            Exit Sub
        End If
        ' The monitor is updated before the privilege check, so even a refused attempt becomes the
        ' user's current activity. This call sits outside the Try, so a database error from it
        ' leaves the click handler unreported here.
        LogUserActivityInMonitor("Adding subject observation to a class term")
        GetUserPriv()
        If f_manage_term <> "Yes" Then
            MsgBox("You have no 'manage term' privilege to add subject observation details to class terms. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try
            ' The ID is generated before the insert by probing the table. If all 1000 candidates
            ' are taken it is "", and the insert is attempted with that value.
            Dim n As String = GenerateTermSubjectObsID()
            Dim sql As String = "INSERT INTO tbTermSubjectObs(fNo,fTermCode,fSubjectCode,fSubjectName,fObservation) VALUES(@No, @TermCode, @SubjCode, @SubjName, @SubjObs) "
            ' OleDb parameters are positional, so they are added in the same order as the VALUES
            ' list.
            v11Command = New OleDb.OleDbCommand(sql, v11Connection)
            v11Command.Parameters.AddWithValue("@No", n)
            v11Command.Parameters.AddWithValue("@TermCode", cmbTermCode.Text)
            ' The subject code comes from lblSubjectCode, which the subject combo's handler sets.
            ' It is "" when the name has no unique match in tbSubject.
            v11Command.Parameters.AddWithValue("@SubjCode", lblSubjectCode.Text)
            v11Command.Parameters.AddWithValue("@SubjName", cmbSelectSubj.Text)
            v11Command.Parameters.AddWithValue("@SubjObs", Trim(txtSubjectObservation.Text))
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()
            ' ftime and fdate both receive the full server date-time string, fetched twice.
            If floggingstatus = "Yes" Then
                Dim x As String = n & " added to list of subject obs for " & cmbTermCode.Text
                v11DataAdapter.InsertCommand.Parameters.Clear()
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@UserID, @RecordID, @Activity, @Time, @Date)"
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@RecordID", Trim(cmbTermCode.Text))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Activity", x)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Time", CStr(GetCurrentServerDateTime().Value))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Date", CStr(GetCurrentServerDateTime().Value))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If
            ' Reloads the grid to show the new row, then selects the text so the next observation
            ' can be typed over it.
            GetTermSubjectObs()
            txtSubjectObservation.SelectAll()
            txtSubjectObservation.Focus()
        Catch ex As Exception
            ' The connection is closed on failure, because a later Open on a connection that is
            ' still open would throw.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Add Term Subject Observation")
        End Try
    End Sub
    ''' <summary>
    ''' Lists observations for the current term, narrowed to one subject when lblSubjectCode holds a
    ''' code. With no code, LIKE '%' matches every non-null fSubjectCode, so all subjects of the
    ''' term are shown. For example, code "S5" gives WHERE fSubjectCode = ? and fTermCode = ?.
    ''' </summary>
    Private Sub GetTermSubjectObs()
        Dim ds As DataSet
        Dim dt As DataTable
        Dim myrangequery As String
        Try
            myrangequery = ""
            myDataAdapter.SelectCommand.Parameters.Clear()
            ' Without a selected subject, any stale code is cleared so the whole term is shown.
            If cmbSelectSubj.Text = "" Then lblSubjectCode.Text = ""
            If lblSubjectCode.Text = "" Then
                myrangequery = " like '%' "
            Else
                myrangequery = " = @SubjCode "
                ' The subject parameter is added before @TermCode because OleDb binds by position,
                ' and it appears first in the SQL text.
                myDataAdapter.SelectCommand.Parameters.AddWithValue("@SubjCode", lblSubjectCode.Text)
            End If
            ds = New DataSet

            myDataAdapter.SelectCommand.CommandText = "SELECT fNo as [ID], fTermCode as [Term Code], fSubjectName as [Subject], fObservation as [Observation]  FROM tbTermSubjectObs WHERE fSubjectCode " & myrangequery & " and fTermCode = @TermCode"
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", Trim(cmbTermCode.Text))
            myDataAdapter.Fill(ds, "Term Subject Observation Table")
            dt = ds.Tables("Term Subject Observation Table")
            ' Rebinding BS to the new table replaces whatever the grid showed before.
            BS.DataSource = dt
            dgviewer.DataSource = BS

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Term Subject Observation Details")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the first unused ID of the form term code followed by i, for i from 1 to 1000, using
    ''' one query per candidate. Since the probe checks fNo across all terms, an ID used by another
    ''' term is skipped: for term "T1", "T111" is skipped if term "T11" already owns it. Returns ""
    ''' when all 1000 are taken.
    ''' </summary>
    Function GenerateTermSubjectObsID() As String
        Dim mycntr As Integer = 1000
        Dim myid As String = ""
        For i As Integer = 1 To mycntr
            Dim ds As New DataSet
            myDataAdapter.SelectCommand.Parameters.Clear()
            myDataAdapter.SelectCommand.CommandText = "SELECT fNo FROM tbTermSubjectObs WHERE fNo = @No"
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@No", cmbTermCode.Text & CType(i, String))
            myDataAdapter.Fill(ds, "NO")
            Dim c As DataTable = ds.Tables("NO")
            If c.Rows.Count = 0 Then
                myid = cmbTermCode.Text & CType(i, String)
                Exit For
            End If
        Next
        Return myid
    End Function
    ''' <summary>
    ''' Like GenerateTermSubjectObsID, but also skips candidates already in taken, meaning IDs
    ''' handed out earlier in the same batch that are not yet inserted. The database is queried only
    ''' for candidates not in that array. Returns "" after 1000 tries.
    ''' </summary>
    Private Function NextFreeObsID(ByVal prefix As String, ByVal taken() As String) As String
        For i As Integer = 1 To 1000
            Dim cand As String = prefix & CType(i, String)
            If Array.IndexOf(taken, cand) < 0 Then
                Dim ds As New DataSet
                myDataAdapter.SelectCommand.Parameters.Clear()
                myDataAdapter.SelectCommand.CommandText = "SELECT fNo FROM tbTermSubjectObs WHERE fNo = @No"
                myDataAdapter.SelectCommand.Parameters.AddWithValue("@No", cand)
                myDataAdapter.Fill(ds, "NO")
                If ds.Tables("NO").Rows.Count = 0 Then Return cand
            End If
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Stores the given text as the user's current activity in tbUserMonitor. Open sits outside the
    ''' Try, so a failed Open has nothing to close. Finally closes the connection even when the
    ''' update throws, and the exception still reaches the caller.
    ''' </summary>
    Private Sub LogUserActivityInMonitor(ByVal activity As String)
        v11DataAdapter.UpdateCommand.Parameters.Clear()
        v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbUserMonitor SET fCurrentActivity = @Activity WHERE fUserID = @UserID"
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@Activity", activity)
        v11DataAdapter.UpdateCommand.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
        v11Connection.Open()
        Try
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the observation in the current grid row. Its ID is read from column 0, so the grid's
    ''' first column must stay the fNo alias [ID].
    ''' </summary>
    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        Dim id As String
        If dgviewer.CurrentCell Is Nothing Then Exit Sub
        Dim r As Integer = dgviewer.CurrentCell.RowIndex
        ' The cell value is converted to String implicitly. A row without a value in column 0
        ' becomes an empty or failed ID.
        id = dgviewer.Item(0, r).Value
        GetUserPriv()
        If f_manage_term <> "Yes" Then
            MsgBox("You have no 'manage term' privilege to delete subject observation entries. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try
            Dim ds As DataSet
            Dim dt As DataTable
            Dim rc As Integer
            ds = New DataSet
            Dim s As String
            myDataAdapter.SelectCommand.Parameters.Clear()
            myDataAdapter.SelectCommand.CommandText = "SELECT * FROM tbTermSubjectObs where fNo=@No"
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@No", id)
            myDataAdapter.Fill(ds, "Term Subject Obs")
            dt = ds.Tables("Term Subject Obs")
            rc = dt.Rows.Count
            ' The existence check gives a clear message for a stale grid row instead of a silent
            ' delete of nothing.
            If rc = 0 Then
                MsgBox("There is no subject obs entry with ID: " & id & ".", MsgBoxStyle.Exclamation, "Subject obs entry is Invalid")
                Exit Sub
            End If
            myDataAdapter.DeleteCommand.Parameters.Clear()
            myDataAdapter.DeleteCommand.CommandText = "DELETE * FROM tbTermSubjectObs where fNo=@No"
            myDataAdapter.DeleteCommand.Parameters.AddWithValue("@No", id)
            ' The delete runs on myConnection and the log insert on v11Connection, which is why
            ' the Catch closes both connections.
            myConnection.Open()
            myDataAdapter.DeleteCommand.ExecuteNonQuery()
            myConnection.Close()

            If floggingstatus = "Yes" Then
                s = id & " Subject Obs entry removed successfully"
                v11DataAdapter.InsertCommand.Parameters.Clear()
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@UserID, @RecordID, @Activity, @Time, @Date)"
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@RecordID", id)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Activity", s)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Time", CStr(GetCurrentServerDateTime().Value))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Date", CStr(GetCurrentServerDateTime().Value))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If
            GetTermSubjectObs()
        Catch ex As Exception
            If myConnection.State = ConnectionState.Open Then myConnection.Close()
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Delete subject obs entry")
        End Try
    End Sub
    ''' <summary>
    ''' Overwrites the observation text of the grid's current row with the trimmed text box
    ''' contents. Only fObservation changes, keyed by fNo. With no current cell the property access
    ''' throws, and the Catch reports it.
    ''' </summary>
    Private Sub cmdUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdate.Click
        Dim id As String
        GetUserPriv()
        If f_manage_term <> "Yes" Then
            MsgBox("You have no 'manage term' privilege to update subject observation entries. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try
            Dim c As Integer = dgviewer.CurrentCell.ColumnIndex
            Dim r As Integer = dgviewer.CurrentCell.RowIndex
            id = dgviewer.Item(0, r).Value
            Dim emsg As String = "UPDATE tbTermSubjectObs SET fObservation = @SubjObs where fno=@No"
            v11Command = New OleDb.OleDbCommand(emsg, v11Connection)
            ' The parameters follow their order in the SQL, observation first and ID second,
            ' because OleDb binds by position.
            v11Command.Parameters.AddWithValue("@SubjObs", Trim(txtSubjectObservation.Text))
            v11Command.Parameters.AddWithValue("@No", id)
            v11Connection.Open()
            v11Command.ExecuteNonQuery()
            v11Connection.Close()
            GetTermSubjectObs()
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Update Observation")
        End Try
    End Sub

    ''' <summary>
    ''' The import panel is shown only while the duplicate box is checked.
    ''' </summary>
    Private Sub chkDuplicate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDuplicate.CheckedChanged
        If chkDuplicate.Checked = True Then
            panel_DuplicateTerm.Visible = True
        Else
            panel_DuplicateTerm.Visible = False

        End If
    End Sub

    
    ''' <summary>
    ''' Same term lookup as cmdLookupTerm_Click, but the chosen ID goes into the import-target combo
    ''' cmbTCD.
    ''' </summary>
    Private Sub cmdDup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDup.Click
        If f_acct_view <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        lov_add = False
        lov_type = "Term"
        lov_Table = "tbTerm"
        Dim f As New me_LOV
        If f.ShowDialog() <> DialogResult.OK Then Exit Sub
        If cmbTCD.Items.Contains(lov_ID) = False Then
            cmbTCD.Items.Add(lov_ID)
        End If
        cmbTCD.Text = lov_ID
    End Sub

    ''' <summary>
    ''' Copies every observation row of mytermcode into the term in cmbTCD under new IDs. All IDs
    ''' are reserved first: each call to NextFreeObsID gets the IDs chosen so far, because none is
    ''' inserted yet and a database probe alone would return the same ID each time. For example, if
    ''' target "T2" already has "T21", three rows get "T22", "T23" and "T24".
    ''' </summary>
    Private Sub ImportObsStructure(ByVal mytermcode As String)
        Try
            Dim ds As New DataSet
            myDataAdapter.SelectCommand.Parameters.Clear()
            myDataAdapter.SelectCommand.CommandText = "SELECT *  FROM tbTermSubjectObs WHERE fTermCode = @TermCode"
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@TermCode", mytermcode)
            myDataAdapter.Fill(ds, "Term Subject Observation Table")
            Dim dt As DataTable
            dt = ds.Tables("Term Subject Observation Table")
            Dim cntr As Integer = dt.Rows.Count
            ' With no source rows, cntr - 1 is -1 and the arrays are empty. The loops then do
            ' nothing, and the connection only opens and closes.
            Dim myids(cntr - 1) As String
            For j As Integer = 0 To cntr - 1
                myids(j) = NextFreeObsID(cmbTCD.Text, myids)
            Next
            Dim mysubjcode(cntr - 1) As String
            Dim mysubjname(cntr - 1) As String
            Dim myobs(cntr - 1) As String
            For i As Integer = 0 To cntr - 1
                ' Ordinals 2 to 4 are read as subject code, name and observation. Under SELECT *
                ' they depend on the column order of tbTermSubjectObs.
                mysubjcode(i) = Convert.ToString(dt.Rows(i).Item(2))
                mysubjname(i) = Convert.ToString(dt.Rows(i).Item(3))
                myobs(i) = Convert.ToString(dt.Rows(i).Item(4))
            Next
            ' One connection stays open for all inserts, and there is no transaction, so rows
            ' inserted before a failure remain in the table.
            v11Connection.Open()
            For i As Integer = 0 To cntr - 1
                Dim sql As String = "INSERT INTO tbTermSubjectObs(fNo,fTermCode,fSubjectCode,fSubjectName,fObservation)VALUES(@No, @TermCode, @SubjCode, @SubjName, @SubjObs)"
                v11Command = New OleDb.OleDbCommand(sql, v11Connection)
                v11Command.Parameters.AddWithValue("@No", myids(i))
                v11Command.Parameters.AddWithValue("@TermCode", cmbTCD.Text)
                v11Command.Parameters.AddWithValue("@SubjCode", mysubjcode(i))
                v11Command.Parameters.AddWithValue("@SubjName", mysubjname(i))
                v11Command.Parameters.AddWithValue("@SubjObs", myobs(i))
                v11Command.ExecuteNonQuery()
            Next
            v11Connection.Close()
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            ' After the connection is closed, the exception is rethrown so the caller can report
            ' it and skip its success messages.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Imports into cmbTCD from the term in cmbTermCode; the source is the working term and the
    ''' target is the duplicate combo. The target must be non-empty and must differ from the source.
    ''' </summary>
    Private Sub cmdAddCurrentObs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddCurrentObs.Click
        If cmbTCD.Text = "" Then
            MsgBox("Insufficient information for observation import.", MsgBoxStyle.Exclamation, "Import Observation Structure")
            Exit Sub
        End If
        If cmbTCD.Text = cmbTermCode.Text Then
            MsgBox("It is not allowed to import observation structure from the same Term.", MsgBoxStyle.Exclamation, "Import Observation Structure")
            Exit Sub
        End If
        ' As in cmdAdd_Click, the monitor entry is written before the privilege check and outside
        ' the Try.
        LogUserActivityInMonitor("Importing observation structure from " & cmbTermCode.Text & " to " & cmbTCD.Text)
        GetUserPriv()
        If f_manage_term <> "Yes" Then
            MsgBox("You have no 'manage term' privilege to import observation structures. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try
            ImportObsStructure(cmbTermCode.Text)
            If floggingstatus = "Yes" Then
                Dim s As String = cmbTCD.Text & " imported observation structure from " & cmbTermCode.Text
                v11DataAdapter.InsertCommand.Parameters.Clear()
                v11DataAdapter.InsertCommand.CommandText = "INSERT INTO tbLog(fuserid, frecordid, factivity,ftime,  fdate)VALUES(@UserID, @RecordID, @Activity, @Time, @Date)"
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@UserID", If(fappuserid, ""))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@RecordID", cmbTCD.Text)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Activity", s)
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Time", CStr(GetCurrentServerDateTime().Value))
                v11DataAdapter.InsertCommand.Parameters.AddWithValue("@Date", CStr(GetCurrentServerDateTime().Value))
                v11Connection.Open()
                v11DataAdapter.InsertCommand.ExecuteNonQuery()
                v11Connection.Close()
            End If
            MsgBox("Observation Structure was successful imported.", MsgBoxStyle.Information, "Observation Structure")
            ' If the user accepts, the working term switches to the target and the import panel is
            ' hidden.
            If MsgBox("Do you want to open the newly imported Observation structure?", MsgBoxStyle.YesNo, "Imported Observation Structure") = MsgBoxResult.Yes Then
                cmbTermCode.Text = cmbTCD.Text
                chkDuplicate.Checked = False
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Import Observation Structure")
        End Try
    End Sub

    ''' <summary>
    ''' Loads one observation's text into the text box by its fNo. Zero or several matches clear the
    ''' box.
    ''' </summary>
    Private Sub GetCurrentSubjectObs(ByVal id As String)
        Dim dt As DataTable
        Try
            Dim ds As New DataSet
            myDataAdapter.SelectCommand.Parameters.Clear()
            myDataAdapter.SelectCommand.CommandText = "SELECT fObservation FROM tbTermSubjectObs WHERE fNo= @No"
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@No", id)
            myDataAdapter.Fill(ds, "TermSubjectObs")
            dt = ds.Tables("TermSubjectObs")
            If dt.Rows.Count = 1 Then
                txtSubjectObservation.Text = Convert.ToString(dt.Rows(0).Item(0))
            Else
                txtSubjectObservation.Text = ""
            End If
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Get Subject Obs Item")
        End Try
    End Sub

    Private Sub dgviewer_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs)

    End Sub

    ''' <summary>
    ''' Maps the chosen subject name to its fNo in tbSubject, which becomes the code used for adding
    ''' and filtering. Without exactly one match the code is cleared, and the grid then shows all
    ''' subjects of the term. The grid is refreshed after the text is selected for typing.
    ''' </summary>
    Private Sub cmbSelectSubj_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelectSubj.SelectedIndexChanged
        Try
            Dim dt As DataTable
            Dim ds As New DataSet
            myDataAdapter.SelectCommand.Parameters.Clear()
            myDataAdapter.SelectCommand.CommandText = "SELECT fNo FROM tbSubject WHERE fName= @Name"
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@Name", cmbSelectSubj.Text)
            myDataAdapter.Fill(ds, "codes")
            dt = ds.Tables("codes")
            If dt.Rows.Count = 1 Then
                lblSubjectCode.Text = Convert.ToString(dt.Rows(0).Item(0))
            Else
                lblSubjectCode.Text = ""
            End If
            txtSubjectObservation.SelectAll()
            txtSubjectObservation.Focus()
            GetTermSubjectObs()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Find Subject Code")
        End Try
    End Sub

    ''' <summary>
    ''' Clicking a cell's content loads that row's observation into the text box, where
    ''' cmdUpdate_Click can write it back. The row comes from CurrentCell, not from the event
    ''' arguments.
    ''' </summary>
    Private Sub dgviewer_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgviewer.CellContentClick
        Dim id As String
        Dim r As Integer = dgviewer.CurrentCell.RowIndex
        id = dgviewer.Item(0, r).Value
        Try
            GetCurrentSubjectObs(id)
        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Data Cell Change")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the term name that GetClassTermCordinator placed in cmbTerm.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        MsgBox(cmbTerm.Text, MsgBoxStyle.Information, "Term")
    End Sub

#End Region

End Class
