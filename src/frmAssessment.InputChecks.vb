' Checks entries on the assessment form and hands work to other screens. Raw score handlers
' discard values outside 0 to 100 and write the raw value times ex_B into the paired score box.
' The attendance check rejects counts above the expected term days.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Partial Public Class frmAssessment
    Inherits System.Windows.Forms.Form

    Private Sub txtS11_RawScoreB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Val turns non-numeric text into 0, so such text passes the range check. A cleared box
        ' also reads as 0, so the next line then writes 0.
        If Val(txtS11_RawScoreB.Text) > 100 Or Val(txtS11_RawScoreB.Text) < 0 Then txtS11_RawScoreB.Clear() : txtS11_RawScoreB.Focus()
        ' For example, a raw 80 with ex_B at 0.5 shows 40.
        txtS11_ScoreB.Text = Val(txtS11_RawScoreB.Text) * ex_B
    End Sub

    Private Sub txtS12_RawScoreB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Val(txtS12_RawScoreB.Text) > 100 Or Val(txtS12_RawScoreB.Text) < 0 Then txtS12_RawScoreB.Clear() : txtS12_RawScoreB.Focus()
        txtS12_ScoreB.Text = Val(txtS12_RawScoreB.Text) * ex_B
    End Sub

    Private Sub picStudent_Resize(ByVal sender As Object, _
      ByVal e As System.EventArgs)
    End Sub

    Private Sub lblStudentInfo_Click(ByVal sender As Object, _
      ByVal e As System.EventArgs)
    End Sub
    Private Sub cmdStudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStudent.Click
        locks = 0 : lock = False
        If cmbStudent.Text <> "" Then
            ' sponsorStud_ID passes the typed student to frmStudents, and ShowDialog blocks until
            ' that form closes.
            sponsorStud_ID = cmbStudent.Text
            Dim frm As New frmStudents
            frm.ShowDialog()
        End If
    End Sub


    Private Sub cmdTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTerm.Click
        ' Reuses the term selection handler, so the button reruns whatever that handler does for
        ' the current term code.
        cmbTermCode_SelectedIndexChanged(sender, e)
    End Sub

    Private Sub txtAttendance_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles txtAttendance.SelectedIndexChanged
        ' The compare is numeric. An empty expected box reads as 0, so any positive attendance is
        ' then rejected.
        If Val(txtAttendance.Text) > Val(txtExpectedAttendance.Text) Then
            MsgBox("Student's attendance cannot be more than total term days of " & Val(txtExpectedAttendance.Text) & ".", MsgBoxStyle.Exclamation, "Attendance") : txtAttendance.Text = ""
        End If
    End Sub
End Class
