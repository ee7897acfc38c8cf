''' <summary>
''' Students' performances: the terms of the student chosen through me_LOV, from tbTermResults, with
''' the attendance, the class position and the aggregate of each.
''' </summary>
Public Class frmStudentInfo

    ''' <summary>
    ''' Resets locks and [lock] before anything else, so they are cleared even when the user is
    ''' refused. It then checks the history privilege again, lets the user pick a student, and fills
    ''' dgHistory with one row per term of that student from tbTermResults, in term-code order.
    ''' </summary>
    Private Sub cmdLookupStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupStudent.Click
        locks = 0
        [lock] = False
        GetUserPriv()
        If f_view_stud_hist <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        lov_type = "Student"
        lov_Table = "tbStudent"
        lov_add = False
        Dim lov_Look As New me_LOV
        ' Cancelling the picker leaves the shown student and grid as they were; on OK, lov_ID and
        ' lov_Name hold the chosen student.
        If lov_Look.ShowDialog() <> DialogResult.OK Then Exit Sub
        txtStudentNo.Text = lov_ID
        lblStudentName.Text = lov_Name
        Try
            LogUserActivityInMonitor("View Student History")
            Using conn As New OleDb.OleDbConnection(appServer)
                Dim adapter As New OleDb.OleDbDataAdapter("SELECT fTermCode AS [Term Code], fAttendance AS [Attendance], fExpectedAttendance AS [Out Of], fPosition AS [Position], fAggregate AS [Aggregate]" & _
                    " FROM tbTermResults WHERE fStudentNo = ? ORDER BY fTermCode", conn)
                ' OLE DB binds parameters by position, so the single ? takes this value whatever
                ' name is given here.
                adapter.SelectCommand.Parameters.AddWithValue("?", lov_ID)
                Dim terms As New DataTable
                adapter.Fill(terms)
                dgHistory.DataSource = terms
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Student History")
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        locks = 0
        [lock] = False
        Me.Close()
    End Sub

End Class
