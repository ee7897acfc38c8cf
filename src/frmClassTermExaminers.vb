Imports System.Data.OleDb

''' <summary>
''' The examiners of a class term: users (tbApplicationUsers) who may enter its assessment besides
''' its class and subject teachers (tbClassTermAssessmentTeachers, read by frmAssesssmentSBA).
''' </summary>
Public Class frmClassTermExaminers

    ''' <summary>
    ''' Both lists are filled from their tables in sorted order, and Convert.ToString turns a null
    ''' field into an empty string. If either query fails, its message is shown and any items
    ''' already added stay in the list.
    ''' </summary>
    Private Sub frmClassTermExaminers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            For Each row As DataRow In GetTable("SELECT fTermCode FROM tbTerm ORDER BY fTermCode").Rows
                cmbTermCode.Items.Add(Convert.ToString(row(0)))
            Next
            For Each row As DataRow In GetTable("SELECT fappuserid FROM tbApplicationUsers ORDER BY fappuserid").Rows
                cmbUser.Items.Add(Convert.ToString(row(0)))
            Next
            ' The term of the assessment screen that opened this one.
            If cmbTermCode.Items.Contains(lov_teacherTC) Then cmbTermCode.Text = lov_teacherTC
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Class Term Examiners")
        End Try
    End Sub

    ''' <summary>
    ''' The list is cleared before the query, so a failed query leaves no examiners on screen rather
    ''' than those of the previous term. ChangeExaminers also calls this to refresh after every
    ''' insert or delete.
    ''' </summary>
    Private Sub cmbTermCode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTermCode.SelectedIndexChanged
        lbExaminers.Items.Clear()
        Try
            ' The term text is the only value, bound to the single ? placeholder.
            For Each row As DataRow In GetTable("SELECT fappuserid FROM tbClassTermAssessmentTeachers WHERE fTermCode = ? ORDER BY fappuserid", cmbTermCode.Text).Rows
                lbExaminers.Items.Add(Convert.ToString(row(0)))
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Class Term Examiners")
        End Try
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        If f_manage_term <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        If cmbTermCode.Text = "" Or cmbUser.Text = "" Then
            MsgBox("Please select the term and the user.", MsgBoxStyle.Exclamation, "Class Term Examiners")
            Exit Sub
        End If
        ' The list box holds the chosen term's rows from tbClassTermAssessmentTeachers, so a user
        ' already listed is skipped without a second INSERT.
        If lbExaminers.Items.Contains(cmbUser.Text) Then Exit Sub
        ChangeExaminers("INSERT INTO tbClassTermAssessmentTeachers(fappuserid, fTermCode) VALUES(?, ?)", cmbUser.Text)
    End Sub

    Private Sub cmdRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemove.Click
        If f_manage_term <> "Yes" Then
            MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        If lbExaminers.SelectedItem Is Nothing Then
            MsgBox("Please select the examiner to remove.", MsgBoxStyle.Exclamation, "Class Term Examiners")
            Exit Sub
        End If
        ChangeExaminers("DELETE FROM tbClassTermAssessmentTeachers WHERE fappuserid = ? AND fTermCode = ?", lbExaminers.SelectedItem)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    ''' <summary>Runs sql with the user and the chosen term as its two values, then lists the term's examiners again.</summary>
    Private Sub ChangeExaminers(ByVal sql As String, ByVal userID As String)
        Try
            Using conn As New OleDbConnection(appServer)
                ' Both statements passed in put the user placeholder before the term placeholder.
                ' OleDb binds by position, so any new sql given here must keep that order.
                Dim command As New OleDbCommand(sql, conn)
                command.Parameters.AddWithValue("@fappuserid", userID)
                command.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
                conn.Open()
                command.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Class Term Examiners")
        End Try
        ' The refresh runs after the Try, so the list is reread from the table whether or not the
        ' change went through.
        cmbTermCode_SelectedIndexChanged(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Returns the rows of sql with values bound in order to its ? placeholders. For example, the
    ''' examiners query passes one value and the term and user lists pass none. Fill opens and
    ''' closes the connection itself, and Using disposes it afterwards.
    ''' </summary>
    Private Function GetTable(ByVal sql As String, ByVal ParamArray values() As String) As DataTable
        Dim table As New DataTable
        Using conn As New OleDbConnection(appServer)
            Dim adapter As New OleDbDataAdapter(sql, conn)
            For Each value As String In values
                adapter.SelectCommand.Parameters.AddWithValue("?", value)
            Next
            adapter.Fill(table)
        End Using
        Return table
    End Function

End Class
