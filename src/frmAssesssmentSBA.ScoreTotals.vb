' Handlers on a school-based assessment form that keep weighted marks, totals and heading labels
' in step as the user edits test totals and exam scores. Each test-total change rescales its own
' mark from achieved over total times a weight, re-sums all four test totals and rewrites that
' test's heading with the new percentage. The exam-total and achieved-exam handlers share one
' formula, which weights the exam by 100 minus the class score rate. All arithmetic reads control
' text through Val, so blank or non-numeric text counts as 0.
Partial Public Class frmAssesssmentSBA
    Inherits System.Windows.Forms.Form

    Private Sub cmbTestTotal_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTestTotal_2.TextChanged
        ' The zero check keeps a blank total from dividing by zero. Example: achieved 15, total
        ' 20, weight 30 gives 15/20*30 = 22.50.
        cmbMarks2.Text = If(Val(cmbTestTotal_2.Text) = 0, FormatNumber(0, 2), FormatNumber((Val(cmbAchieved_2.Text) / Val(cmbTestTotal_2.Text)) * Val(cmbL2.Text), 2))
        ' All four totals are re-summed on every change, so editing any one keeps this sum
        ' current.
        txtTotalTest.Text = Val(cmbTestTotal_1.Text) + Val(cmbTestTotal_2.Text) + Val(cmbTestTotal_3.Text) + Val(cmbTestTotal_4.Text)

        ' An empty heading is left unchanged, so a heading appears only once the label has text.
        Dim LabelLength = txt_sba_label_2.Text.Length
        Dim str As String = txt_sba_label_2.Text
        If LabelLength > 0 Then
            ' Only the first piece of the split is used: the text before the first "(". Example:
            ' "Test 2 (20%)" with total 25 becomes "Test 2 (25%)".
            For Each label As String In str.Split("(")
                txt_sba_label_2.Text = Trim(label) & " (" & cmbTestTotal_2.Text & "%)"
                Exit For
            Next
        End If

    End Sub

    Private Sub cmbTestTotal_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTestTotal_3.TextChanged
        ' Same rule as test 2, using this test's achieved score and weight.
        cmbMarks3.Text = If(Val(cmbTestTotal_3.Text) = 0, FormatNumber(0, 2), FormatNumber((Val(cmbAchieved_3.Text) / Val(cmbTestTotal_3.Text)) * Val(cmbL3.Text), 2))
        txtTotalTest.Text = Val(cmbTestTotal_1.Text) + Val(cmbTestTotal_2.Text) + Val(cmbTestTotal_3.Text) + Val(cmbTestTotal_4.Text)

        Dim LabelLength = txt_sba_label_3.Text.Length
        Dim str As String = txt_sba_label_3.Text
        If LabelLength > 0 Then
            For Each label As String In str.Split("(")
                txt_sba_label_3.Text = Trim(label) & " (" & cmbTestTotal_3.Text & "%)"
                Exit For
            Next
        End If

    End Sub

    Private Sub cmbTestTotal_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTestTotal_4.TextChanged
        ' Same rule as test 2, using this test's achieved score and weight.
        cmbMarks4.Text = If(Val(cmbTestTotal_4.Text) = 0, FormatNumber(0, 2), FormatNumber((Val(cmbAchieved_4.Text) / Val(cmbTestTotal_4.Text)) * Val(cmbL4.Text), 2))
        txtTotalTest.Text = Val(cmbTestTotal_1.Text) + Val(cmbTestTotal_2.Text) + Val(cmbTestTotal_3.Text) + Val(cmbTestTotal_4.Text)

        Dim LabelLength = txt_sba_label_4.Text.Length
        Dim str As String = txt_sba_label_4.Text
        If LabelLength > 0 Then
            For Each label As String In str.Split("(")
                txt_sba_label_4.Text = Trim(label) & " (" & cmbTestTotal_4.Text & "%)"
                Exit For
            Next
        End If

    End Sub

    Private Sub cmbTestTotal_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTestTotal_1.SelectedIndexChanged

    End Sub

    Private Sub txt_sba_label_raw_es_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_sba_label_raw_es.TextChanged

    End Sub

    Private Sub cmbTestTotal_2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTestTotal_2.SelectedIndexChanged

    End Sub

    Private Sub cmbRawESTotal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTotal_ES.SelectedIndexChanged

    End Sub

    Private Sub cmbRawESTotal_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTotal_ES.TextChanged
        ' The heading is rewritten before the score check, so it follows the total even when the
        ' exam score is reset.
        Dim LabelLength = txt_sba_label_raw_es.Text.Length
        Dim str As String = txt_sba_label_raw_es.Text
        If LabelLength > 0 Then
            For Each label As String In str.Split("(")
                txt_sba_label_raw_es.Text = Trim(label) & " (" & cmbTotal_ES.Text & "%)"
                Exit For
            Next
        End If

        ' Compares with Val, so the check is numeric, not by text. A total typed digit by digit
        ' passes through smaller values, so the achieved score is kept here; the exam score waits
        ' for a total that holds it, and cmbAchievedRawES_TextChanged warns when the score is typed.
        If Val(cmbAchievedRawES.Text) > Val(cmbTotal_ES.Text) Then
            ' This reset happens without a message, unlike the one in
            ' cmbAchievedRawES_TextChanged.
            txtExamScore.Text = "0"
            Exit Sub
        End If

        ' Example: achieved 45 of 60 with class score rate 30 gives 45/60*70 = 52.50.
        txtExamScore.Text = If(Val(cmbTotal_ES.Text) = 0, FormatNumber(0, 2), FormatNumber(Val(cmbAchievedRawES.Text) / Val(cmbTotal_ES.Text) * (100 - Val(cmbClassScoreRate.Text)), 2))

    End Sub

    Private Sub cmbRawES_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAchievedRawES.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Repeats the check and formula from cmbRawESTotal_TextChanged. Only a typed score above the
    ''' total warns and resets the score.
    ''' </summary>
    Private Sub cmbAchievedRawES_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAchievedRawES.TextChanged

        If Val(cmbAchievedRawES.Text) > Val(cmbTotal_ES.Text) Then
            MsgBox("Achieved Score cannot be greater than the Total Expected Marks.", MsgBoxStyle.Exclamation, "Exam Score")
            ' Setting this text raises this handler again with a score of 0. The next line then
            ' leaves the exam score at "0".
            cmbAchievedRawES.Text = "0"
            txtExamScore.Text = "0"
            Exit Sub
        End If

        ' With a zero total the score shows 0.00 instead of dividing.
        txtExamScore.Text = If(Val(cmbTotal_ES.Text) = 0, FormatNumber(0, 2), FormatNumber(Val(cmbAchievedRawES.Text) / Val(cmbTotal_ES.Text) * (100 - Val(cmbClassScoreRate.Text)), 2))

    End Sub

End Class
