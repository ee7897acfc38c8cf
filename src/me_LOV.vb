''' <summary>
''' The list of values. It lists the rows of lov_Table that fit lov_type, narrows them as the user
''' types in the search box, and on OK (or a double-click) hands the chosen row back through
''' lov_ID and lov_Name and the values some types carry. Cancel or closing changes no global.
''' </summary>
Public Class me_LOV

    ' The rows read for this lookup, and those that match the search. Column 0 is the key and
    ' column 1 the name.
    Private lovRows As New DataTable
    Private lovShown As New DataTable

    ' The lookups whose callers page through the matched rows with Back and Next, and the column
    ' they page by (frmSubjTeacher pages teachers by name).
    Private Shared ReadOnly pagedBy As New Dictionary(Of String, Integer) From {
        {"Term", 0}, {"Enrolled Student for selected Term", 0}, {"Employees", 0}, {"Active Employees", 1}, {"Duty Roster", 0}}

    ''' <summary>
    ''' The SELECT for each lov_type, key first and name second, binding its ? markers. Any other
    ''' type is an option table (fNo, fName) named by lov_Table.
    ''' </summary>
    Private Function LovQuery(ByVal command As OleDb.OleDbCommand) As String
        Select Case lov_type
            Case "Term"
                Return "SELECT fTermCode, fTermName, fClassCode, fTerm FROM tbTerm ORDER BY fTermCode"
            Case "Student"
                Return "SELECT fStudentNo, fFullName, fGender, fStatus FROM tbStudent ORDER BY fFullName"
            Case "Enrolled Student for selected Term"
                command.Parameters.AddWithValue("@fTermCode", Convert.ToString(lov_TermCode))
                Return "SELECT fStudentNo, fStudentName, fStudentEnrolledNo FROM tbEnrolledStudent WHERE fTermCode = ? ORDER BY fStudentName"
            Case "Student Class Terms"
                command.Parameters.AddWithValue("@fStudentNo", Convert.ToString(lov_Stu_ID))
                Return "SELECT fTermCode, fClass, fTerm, fAcademicYear FROM tbEnrolledStudent WHERE fStudentNo = ? ORDER BY fTermCode"
            Case "Employees"
                Return "SELECT fEmpID, fName, fEmpType FROM tbEmployee ORDER BY fName"
            Case "Active Employees"
                Return "SELECT fEmpID, fName, fEmpType FROM tbEmployee WHERE fLocked = 'No' ORDER BY fName"
            Case "Application Users"
                Return "SELECT fappuserid, fappusername, fappusergroup FROM tbApplicationUsers ORDER BY fappusername"
            Case "School"
                Return "SELECT fSchoolNumber, fSchoolName, fLocation FROM tbSchool ORDER BY fSchoolName"
            Case "Accounts"
                Return "SELECT fAccountID, fAccountName FROM tbAccount ORDER BY fAccountName"
            Case "Salary Item"
                Return "SELECT fName AS fItem, fName, fEffect, fValue FROM tbSalaryItem ORDER BY fName"
            Case "Class"
                Return "SELECT fClassCode, fClassName, fClass, fAcademicYear FROM tbClass ORDER BY fClassCode"
            Case "Term Dates"
                Return "SELECT fNo, fAcademicYear, fTerm, fTermStart, fTermEnd FROM tbTermDates ORDER BY fNo"
            Case "Duty Roster"
                Return "SELECT fID, fTeachersOnDuty, fLevel, fSession, fWeekNumber, fTermID FROM tbDutyRoster ORDER BY fID"
            Case "Pupil Subject's Observations"
                command.Parameters.AddWithValue("@fTermCode", Convert.ToString(obsTC))
                command.Parameters.AddWithValue("@fStudentEnrolledNo", Convert.ToString(obsEN))
                command.Parameters.AddWithValue("@fSubjectCode", Convert.ToString(obsSC))
                Return "SELECT fSubjectObsItem, fGrade FROM tbTermObsResults WHERE fTermCode = ? AND fStudentEnrolledNo = ? AND fSubjectCode = ?"
            Case Else
                Return "SELECT fNo, fName FROM " & lov_Table & " ORDER BY fName"
        End Select
    End Function

    Private Sub me_LOV_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = lov_type
        panelAdd.Visible = lov_add
        LoadRows()
    End Sub

    Private Sub LoadRows()
        Try
            Using conn As New OleDb.OleDbConnection(appServer)
                Dim adapter As New OleDb.OleDbDataAdapter("", conn)
                adapter.SelectCommand.CommandText = LovQuery(adapter.SelectCommand)
                lovRows = New DataTable
                adapter.Fill(lovRows)
            End Using
            ShowMatches()
            If lov_add Then txtNewNo.Text = NextNo()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, lov_type)
        End Try
    End Sub

    ''' <summary>Shows the rows whose key or name contains the search text, in any case.</summary>
    Private Sub ShowMatches()
        lovShown = lovRows.Clone()
        For Each row As DataRow In lovRows.Rows
            If InStr(Convert.ToString(row(0)) & " " & Convert.ToString(row(1)), Trim(txtSearch.Text), CompareMethod.Text) > 0 Then
                lovShown.ImportRow(row)
            End If
        Next
        dgLov.DataSource = lovShown
        lblCount.Text = lovShown.Rows.Count & " of " & lovRows.Rows.Count & " record(s)"
    End Sub

    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearch.TextChanged
        ShowMatches()
    End Sub

    Private Sub dgLov_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgLov.CellDoubleClick
        If e.RowIndex >= 0 Then cmdOk_Click(sender, e)
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If dgLov.CurrentRow Is Nothing Then
            MsgBox("Select an item from the list or cancel.", MsgBoxStyle.Exclamation, lov_type)
            Exit Sub
        End If
        Dim row As DataRow = CType(dgLov.CurrentRow.DataBoundItem, DataRowView).Row
        lov_ID = Convert.ToString(row(0))
        lov_Name = Convert.ToString(row(1))
        If lov_type = "Student" Then
            lov_TCM = LatestTermCode(lov_ID)
        ElseIf lov_type = "Duty Roster" Then
            lov_teacheronduty = Convert.ToString(row(1))
            lov_level = Convert.ToString(row(2))
            lov_session = Convert.ToString(row(3))
            lov_week = Convert.ToString(row(4))
            lov_termID = Convert.ToString(row(5))
        End If

        ' The matched rows, in the order shown, for the caller's Back and Next.
        If pagedBy.ContainsKey(lov_type) Then
            _recNo = dgLov.Rows.Count
            ReDim _studCache(_recNo - 1)
            For i As Integer = 0 To _recNo - 1
                _studCache(i) = Convert.ToString(CType(dgLov.Rows(i).DataBoundItem, DataRowView).Row(pagedBy(lov_type)))
            Next
            _studTitle = Trim(txtSearch.Text)
        End If
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>The term the student was last enrolled in, or "" when there is none.</summary>
    Private Function LatestTermCode(ByVal studentNo As String) As String
        Using conn As New OleDb.OleDbConnection(appServer)
            Dim adapter As New OleDb.OleDbDataAdapter("SELECT fTermCode FROM tbEnrolledStudent WHERE fStudentNo = ? ORDER BY fCreatedDate DESC", conn)
            adapter.SelectCommand.Parameters.AddWithValue("@fStudentNo", studentNo)
            Dim terms As New DataTable
            adapter.Fill(terms)
            If terms.Rows.Count = 0 Then Return ""
            Return Convert.ToString(terms.Rows(0)(0))
        End Using
    End Function

    ''' <summary>The first number from 1 up that no entry uses as its ID#.</summary>
    Private Function NextNo() As String
        Dim used As New List(Of String)
        For Each row As DataRow In lovRows.Rows
            used.Add(Convert.ToString(row(0)))
        Next
        Dim i As Integer = 1
        While used.Contains(CStr(i))
            i += 1
        End While
        Return CStr(i)
    End Function

    ''' <summary>
    ''' Adds a new fNo/fName entry to lov_Table and shows it selected; OK then returns it.
    ''' </summary>
    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        If Trim(txtNewNo.Text) = "" Or Trim(txtNewName.Text) = "" Then
            MsgBox("Please enter the ID# and the name of the new " & lov_type & ".", MsgBoxStyle.Exclamation, "Add " & lov_type)
            Exit Sub
        End If
        For Each row As DataRow In lovRows.Rows
            If String.Compare(Convert.ToString(row(0)), Trim(txtNewNo.Text), True) = 0 Or String.Compare(Convert.ToString(row(1)), Trim(txtNewName.Text), True) = 0 Then
                MsgBox("This " & lov_type & " has been created already.", MsgBoxStyle.Exclamation, lov_type & " Exists")
                Exit Sub
            End If
        Next
        Try
            Using conn As New OleDb.OleDbConnection(appServer)
                Dim command As New OleDb.OleDbCommand("INSERT INTO " & lov_Table & "(fNo, fName, fUserID, fCreatedDate, fCreatedTime) VALUES(?, ?, ?, ?, ?)", conn)
                command.Parameters.AddWithValue("@fNo", Trim(txtNewNo.Text))
                command.Parameters.AddWithValue("@fName", Trim(txtNewName.Text))
                command.Parameters.AddWithValue("@fUserID", fappuserid)
                command.Parameters.AddWithValue("@fCreatedDate", GetCurrentServerDateTime().Value)
                command.Parameters.AddWithValue("@fCreatedTime", GetCurrentServerDateTime().Value)
                conn.Open()
                command.ExecuteNonQuery()
            End Using
            Dim added As String = Trim(txtNewName.Text)
            txtNewName.Clear()
            LoadRows()
            txtSearch.Text = added
            For Each gridRow As DataGridViewRow In dgLov.Rows
                If Convert.ToString(CType(gridRow.DataBoundItem, DataRowView).Row(1)) = added Then dgLov.CurrentCell = gridRow.Cells(0)
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Add " & lov_type)
        End Try
    End Sub

End Class
