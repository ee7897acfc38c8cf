' Provides small handlers for the timetable form: lookup buttons that copy values between combo
' boxes, a day-change rule for the order box, a database update of one row's order, and a label
' that shows the term. The cmbDay handlers share the change_value_order_to_1 flag, which the
' mouse-click handler sets and the selection handler reads. Option Strict Off lets grid cell
' values convert to String and Integer without explicit casts.
Option Strict Off
Option Explicit On
Partial Public Class frmTermTimeTable
    Inherits System.Windows.Forms.Form

    Private Sub dgviewer_Navigate(ByVal sender As System.Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles dgviewer.Navigate

    End Sub

    Private Sub cmdLookupS1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS1.Click
        ' Each lookup button copies its own cmbSn text into cmbS_1; for example, cmdLookupS5
        ' copies cmbS5.
        cmbS_1.Text = cmbS1.Text
    End Sub

    Private Sub cmdLookupS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS2.Click
        cmbS_1.Text = cmbS2.Text
    End Sub

    Private Sub cmdLookupS3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS3.Click
        cmbS_1.Text = cmbS3.Text
    End Sub

    Private Sub cmdLookupS4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS4.Click
        cmbS_1.Text = cmbS4.Text
    End Sub

    Private Sub cmdLookupS5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS5.Click
        cmbS_1.Text = cmbS5.Text
    End Sub

    Private Sub cmdLookupS6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS6.Click
        cmbS_1.Text = cmbS6.Text
    End Sub

    Private Sub cmdLookupS7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS7.Click
        cmbS_1.Text = cmbS7.Text
    End Sub

    Private Sub cmdLookupS8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS8.Click
        cmbS_1.Text = cmbS8.Text
    End Sub

    Private Sub cmdLookupS9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS9.Click
        cmbS_1.Text = cmbS9.Text
    End Sub

    Private Sub cmdLookupS10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS10.Click
        cmbS_1.Text = cmbS10.Text
    End Sub

    Private Sub cmdLookupS11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS11.Click
        cmbS_1.Text = cmbS11.Text
    End Sub

    Private Sub cmdLookupS12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLookupS12.Click
        cmbS_1.Text = cmbS12.Text
    End Sub

    Private Sub cmbDay_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cmbDay.MouseClick
        ' Nothing in this file clears the flag. After one mouse click, every later selection
        ' change resets the order, including changes made by keyboard or code.
        change_value_order_to_1 = True
    End Sub

    Private Sub cmbDay_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDay.SelectedIndexChanged
        ' Selection changes made before any mouse click on cmbDay leave cmbOrder unchanged.
        If change_value_order_to_1 = True Then
            cmbOrder.Text = "1"

        End If
    End Sub

    Private Sub cmdUpdateOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUpdateOrder.Click
        GetUserPriv()
        ' The update goes ahead only when f_manage_term holds exactly "Yes" after GetUserPriv
        ' runs.
        If f_manage_term <> "Yes" Then
            MsgBox("You have no privilege to update time table entries. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Not allowed")
            Exit Sub
        End If
        Try

            Dim c As Integer
            Dim an As String
            Dim o As Integer
            c = dgviewer.CurrentRowIndex
            ' Column 0 of the current row supplies the fno key, and column 2 supplies the new
            ' order. A non-numeric order cell throws here and ends up in the Catch.
            an = dgviewer.Item(c, 0)
            o = dgviewer.Item(c, 2)
            ' Apostrophes in the key are doubled so it stays inside the SQL literal; for example,
            ' O'Neil becomes 'O''Neil'. The Integer order is concatenated directly.
            v11DataAdapter.UpdateCommand.CommandText = "UPDATE tbClassTermTimeTable SET fOrder=" & o & " where fno='" & Replace(an, "'", "''") & "'"
            v11Connection.Open()
            v11DataAdapter.UpdateCommand.ExecuteNonQuery()
            v11Connection.Close()
            ' The success message appears whenever the statement runs without an exception, even
            ' if no fno row matched.
            MsgBox("Time table item's order updated successfully.", MsgBoxStyle.Information, "Time Table Order")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Update Order")
        Finally
            ' The Finally block closes the connection again, so a failed execute doesn't leave it
            ' open.
            v11Connection.Close()
        End Try
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        ' Shows the current cmbTerm text in a message box.
        MsgBox(cmbTerm.Text, MsgBoxStyle.Information, "Term")
    End Sub
End Class
