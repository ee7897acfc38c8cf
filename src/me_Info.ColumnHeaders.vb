' Partial form code that closes the form, moves focus from the search box to the find button on
' Enter, fills the shared ColumnHeader array and dgviewerColumns count with one of two header
' layouts, and records the current user's activity in tbUserMonitor. Both header methods overwrite
' the same pair of fields, so whichever ran last decides the layout. Each one sets the count and
' the array size together, which keeps them equal.
Imports System.Data.OleDb

Partial Public Class me_Info
    Inherits System.Windows.Forms.Form

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub txtSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyDown

        ' Enter only moves focus to cmdFind and does not run its click handler, so no search
        ' starts from this key press.
        If e.KeyCode = Keys.Return Then Me.cmdFind.Focus()
    End Sub

    ''' <summary>
    ''' Builds the 69-column results layout: seven leading record columns, then twelve subjects of
    ''' five columns each (Subject, Score, Grade, Remarks, Position), then User ID and Date. Subject
    ''' n starts at index 7 + 5*(n-1), so the 12th starts at 62 and ends at 66, which leaves 67 and
    ''' 68 for the last two columns.
    ''' </summary>
    Private Sub AllocateFieldsinExcel()
        dgviewerColumns = 69
        ' ReDim takes the upper bound, so 69 - 1 = 68 gives slots 0 to 68, and without Preserve
        ' any earlier headers are discarded.
        ReDim ColumnHeader(dgviewerColumns - 1)
        ColumnHeader(0) = "Student No"
        ColumnHeader(1) = "Enrollment No"
        ColumnHeader(2) = "Full Name"
        ColumnHeader(3) = "Term Code"
        ColumnHeader(4) = "Aggregate"
        ColumnHeader(5) = "Position"
        ColumnHeader(6) = "Promoted"
        ColumnHeader(7) = "Subject 1st"
        ColumnHeader(8) = "Score 1st"
        ColumnHeader(9) = "Grade 1st"
        ColumnHeader(10) = "Remarks 1st"
        ColumnHeader(11) = "Position 1st"
        ColumnHeader(12) = "Subject 2nd"
        ColumnHeader(13) = "Score 2nd"
        ColumnHeader(14) = "Grade 2nd"
        ColumnHeader(15) = "Remarks 2nd"
        ColumnHeader(16) = "Position 2nd"
        ColumnHeader(17) = "Subject 3rd"
        ColumnHeader(18) = "Score 3rd"
        ColumnHeader(19) = "Grade 3rd"
        ColumnHeader(20) = "Remarks 3rd"
        ColumnHeader(21) = "Position 3rd"
        ColumnHeader(22) = "Subject 4th"
        ColumnHeader(23) = "Score 4th"
        ColumnHeader(24) = "Grade 4th"
        ColumnHeader(25) = "Remarks 4th"
        ColumnHeader(26) = "Position 4th"
        ColumnHeader(27) = "Subject 5th"
        ColumnHeader(28) = "Score 5th"
        ColumnHeader(29) = "Grade 5th"
        ColumnHeader(30) = "Remarks 5th"
        ColumnHeader(31) = "Position 5th"
        ColumnHeader(32) = "Subject 6th"
        ColumnHeader(33) = "Score 6th"
        ColumnHeader(34) = "Grade 6th"
        ColumnHeader(35) = "Remarks 6th"
        ColumnHeader(36) = "Position 6th"
        ColumnHeader(37) = "Subject 7th"
        ColumnHeader(38) = "Score 7th"
        ColumnHeader(39) = "Grade 7th"
        ColumnHeader(40) = "Remarks 7th"
        ColumnHeader(41) = "Position 7th"
        ColumnHeader(42) = "Subject 8th"
        ColumnHeader(43) = "Score 8th"
        ColumnHeader(44) = "Grade 8th"
        ColumnHeader(45) = "Remarks 8th"
        ColumnHeader(46) = "Position 8th"
        ColumnHeader(47) = "Subject 9th"
        ColumnHeader(48) = "Score 9th"
        ColumnHeader(49) = "Grade 9th"
        ColumnHeader(50) = "Remarks 9th"
        ColumnHeader(51) = "Position 9th"
        ColumnHeader(52) = "Subject 10th"
        ColumnHeader(53) = "Score 10th"
        ColumnHeader(54) = "Grade 10th"
        ColumnHeader(55) = "Remarks 10th"
        ColumnHeader(56) = "Position 10th"
        ColumnHeader(57) = "Subject 11th"
        ColumnHeader(58) = "Score 11th"
        ColumnHeader(59) = "Grade 11th"
        ColumnHeader(60) = "Remarks 11th"
        ColumnHeader(61) = "Position 11th"
        ColumnHeader(62) = "Subject 12th"
        ColumnHeader(63) = "Score 12th"
        ColumnHeader(64) = "Grade 12th"
        ColumnHeader(65) = "Remarks 12th"
        ColumnHeader(66) = "Position 12th"
        ColumnHeader(67) = "User ID"
        ColumnHeader(68) = "Date"
    End Sub

    ''' <summary>
    ''' Builds the 24-column user group layout: four descriptive columns (name, note, user, date)
    ''' followed by twenty privilege columns at indexes 4 to 23.
    ''' </summary>
    Private Sub AllocateUserGroupHeader()
        dgviewerColumns = 24
        ReDim ColumnHeader(dgviewerColumns - 1)
        ColumnHeader(0) = "Group Name"
        ColumnHeader(1) = "Note"
        ColumnHeader(2) = "User ID"
        ColumnHeader(3) = "Date"
        ColumnHeader(4) = "View Student Priv"
        ColumnHeader(5) = "Manage Student Priv"
        ColumnHeader(6) = "View Student History Priv"
        ColumnHeader(7) = "View Enroll Priv"
        ColumnHeader(8) = "Enroll Priv"
        ColumnHeader(9) = "Disenroll Priv"
        ColumnHeader(10) = "View Assessment Priv"
        ColumnHeader(11) = "Manage Assessment Priv"
        ColumnHeader(12) = "Cipher Result Priv"
        ColumnHeader(13) = "Report Priv"
        ColumnHeader(14) = "Manage School Priv"
        ColumnHeader(15) = "Select School Priv"
        ColumnHeader(16) = "Class Priv"
        ColumnHeader(17) = "Term Priv"
        ColumnHeader(18) = "General Option Priv"
        ColumnHeader(19) = "Aggregate Priv"
        ColumnHeader(20) = "Grading Priv"
        ColumnHeader(21) = "Subject Priv"
        ColumnHeader(22) = "User Priv"
        ColumnHeader(23) = "User Group Priv"
    End Sub

    Private Sub LogUserActivityInMonitor(ByVal activity As String)
        ' OleDb binds ? placeholders by position, not by name, so the activity parameter must be
        ' added before the user ID parameter to match the SET and WHERE order.
        Dim monitorCommand As New OleDbCommand("UPDATE tbUserMonitor SET fCurrentActivity = ? WHERE fUserID = ?", v11Connection)
        ' A Nothing argument is sent as an empty string so the parameter still carries a value.
        ' When no row matches fappuserid, the update changes nothing and returns zero rows.
        monitorCommand.Parameters.AddWithValue("@activity", If(activity, String.Empty))
        monitorCommand.Parameters.AddWithValue("@userid", If(fappuserid, String.Empty))
        ' The shared connection must be closed on entry, because opening an already open
        ' connection throws. The Finally block closes it again even if the update fails.
        v11Connection.Open()
        Try
            monitorCommand.ExecuteNonQuery()
        Finally
            v11Connection.Close()
        End Try
    End Sub

End Class
