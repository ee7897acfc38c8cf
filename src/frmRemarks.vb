''' <summary>
''' Asks for a remark titled remarkTitle: the user picks one of the remarks options (tbRemarks) or
''' types one. OK hands it back in remarkMessage; Cancel or closing leaves remarkMessage as it was.
''' </summary>
Public Class frmRemarks

    Private Sub frmRemarks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTitle.Text = remarkTitle
        Me.Text = remarkTitle
        txtRemark.Text = remarkMessage
        Try
            Using conn As New OleDb.OleDbConnection(appServer)
                Dim adapter As New OleDb.OleDbDataAdapter("SELECT fName FROM tbRemarks ORDER BY fName", conn)
                Dim remarks As New DataTable
                adapter.Fill(remarks)
                For Each row As DataRow In remarks.Rows
                    listRemarks.Items.Add(Convert.ToString(row(0)))
                Next
            End Using
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Remarks")
        End Try
    End Sub

    Private Sub listRemarks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listRemarks.SelectedIndexChanged
        If listRemarks.SelectedIndex >= 0 Then txtRemark.Text = Convert.ToString(listRemarks.SelectedItem)
    End Sub

    Private Sub listRemarks_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listRemarks.DoubleClick
        If listRemarks.SelectedIndex >= 0 Then cmdOk_Click(sender, e)
    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        remarkMessage = Trim(txtRemark.Text)
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
