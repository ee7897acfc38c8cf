' Drives SBA mark entry on the assessment form. It reads per-term and school-wide settings to
' decide whether SBA entry is shown. It also loads the four component labels and mark limits for
' the academic year. Entered marks are held within those limits, and the totals and weighted class
' score are recomputed as they change. All queries share the form's v11DataAdapter and v11DataSet,
' so each method sets its own command text and clears parameters around every fill. DetSubjectSBA
' can defer to CheckSchoolSBASettings, the mark handlers feed txtTotalMarks, and cmdSave_Click
' asks isSBASaved whether to update or insert.
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports System.Data.OleDb

Partial Public Class frmAssesssmentSBA
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decrypts a cipher string with Simple3DES. Any exception during decryption is swallowed and
    ''' an empty string is returned, so a caller cannot tell a failed decryption from an empty
    ''' plaintext.
    ''' </summary>
    Private Function Decode_Password(ByVal myPass_cipher As String) As String
        Dim myPass As String
        myPass = myPass_cipher
        Dim mySimple3DES As New Simple3DES("PLACEHOLDER_KEY")
        Try
            Dim plainText As String = mySimple3DES.DecryptData(myPass)
            Return plainText
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Reads the SBA flag for one subject slot of the selected term and sets chkIsSBA, panel_SBA
    ''' and goDisplay from it.
    ''' </summary>
    Private Sub DetSubjectSBA(ByVal parSubjNo As Integer)
        Dim dSet As New DataSet
        ' The column name is built from the subject number, so parSubjNo 3 reads fSubject_3_SBA.
        ' Only the term code is a bound parameter.
        v11DataAdapter.SelectCommand.CommandText = String.Concat("SELECT fSubject_", parSubjNo, "_SBA " & " FROM tbterm WHERE ftermcode= ?")
        ' OleDb binds ? placeholders by position, and the shared adapter may still carry
        ' parameters from an earlier query. The parameters are therefore cleared before adding and
        ' again after the fill.
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@ftermcode", cmbTermCode.Text)

        v11DataAdapter.Fill(dSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim dTable As DataTable = dSet.Tables(0)

        Dim allow_SBA As String = ""
        ' Anything other than exactly one term row leaves the checkbox, panel and goDisplay as
        ' they were.
        If dTable.Rows.Count = 1 Then
            allow_SBA = Convert.ToString(dTable.Rows(0).Item(0))
            If allow_SBA = "Yes" Then
                chkIsSBA.Checked = True
                panel_SBA.Visible = True
                goDisplay = True
            ElseIf allow_SBA = "No" Then
                chkIsSBA.Checked = False
                panel_SBA.Visible = False
                goDisplay = False
            ElseIf allow_SBA = "SYS" Then
                CheckSchoolSBASettings()
            Else
                goDisplay = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Finds whether the subject slot for the term has its own teacher, read from fSubject_N_CS. If
    ''' it does, the teacher's name, employee ID and login are loaded into the form fields.
    ''' </summary>
    Private Sub DetSubjectTeacher(ByVal parSubjNo As Integer)
        Dim dSet As New DataSet
        v11DataAdapter.SelectCommand.CommandText = String.Concat("SELECT fSubject_", parSubjNo, "_CS " & " FROM tbterm WHERE ftermcode= ?")
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@ftermcode", cmbTermCode.Text)

        v11DataAdapter.Fill(dSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim dTable As DataTable = dSet.Tables(0)

        Dim classSubjTeacher As String = ""
        ' If the term row is missing, classSubjTeacher stays empty. Neither the checkbox nor the
        ' teacher text box is touched, and the lookups below are skipped.
        If dTable.Rows.Count = 1 Then
            classSubjTeacher = Convert.ToString(dTable.Rows(0).Item(0))
            If classSubjTeacher = "Yes" Then
                chkSubjTeacher.Checked = True
            Else
                chkSubjTeacher.Checked = False
                txtSubjectTeacher.Text = "- class teacher -"
            End If
        End If
        Dim rCount As Integer

        ' Two lookups run in order. tbsubjectteacher gives the name and employee ID, and that ID
        ' then keys the tbEmployee query for the login.
        If classSubjTeacher = "Yes" Then '------ has subject teacher
            Dim dSet2 As New DataSet
            v11DataAdapter.SelectCommand.CommandText = "SELECT fEmpName,fEmpID FROM tbsubjectteacher WHERE ftermcode= ? and fSubjectCode= ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@ftermcode", cmbTermCode.Text)
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fSubjectCode", lblSubjectCode.Text)
            v11DataAdapter.Fill(dSet2)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim dTable2 As DataTable = dSet2.Tables(0)
            rCount = dTable2.Rows.Count
            ' Only the first matching row is used when several teachers are recorded for the same
            ' term and subject.
            If rCount > 0 Then  '----------- subject teacher is set
                txtSubjectTeacher.Text = Convert.ToString(dTable2.Rows(0).Item(0))
                classSubjectTeacherEmpID = Convert.ToString(dTable2.Rows(0).Item(1))
            Else  '----------------- no subject teacher is set
                txtSubjectTeacher.Text = "- subject teacher not set -"
                classSubjectTeacherEmpID = ""
            End If


            Dim dSet4 As New DataSet
            v11DataAdapter.SelectCommand.CommandText = "SELECT fLoginID FROM tbEmployee WHERE fEmpID= ?"
            v11DataAdapter.SelectCommand.Parameters.Clear()
            ' If substitutes an empty string for Nothing so a parameter value is always supplied.
            ' When no teacher was found, the query runs with the empty ID set just above.
            v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fEmpID", If(classSubjectTeacherEmpID, ""))
            v11DataAdapter.Fill(dSet4)
            v11DataAdapter.SelectCommand.Parameters.Clear()
            Dim dTable4 As DataTable = dSet4.Tables(0)
            Dim rCount4 As Integer = dTable4.Rows.Count
            ' When no employee matches, classSubjectTeacherLogin is cleared.
            If rCount4 > 0 Then
                classSubjectTeacherLogin = Convert.ToString(dTable4.Rows(0).Item(0))
            Else
                classSubjectTeacherLogin = ""
            End If
        End If

    End Sub
    Private Sub GetTermSubjectSBA(ByVal subjCode As String)

    End Sub
    ''' <summary>
    ''' Applies the school-wide SBA switch from tbSBA, which must hold exactly one row. Otherwise
    ''' the user is warned and the current SBA state is kept.
    ''' </summary>
    Private Sub CheckSchoolSBASettings()
        Try
            ' Reset clears tables left in the shared v11DataSet by earlier fills, so Tables(0) is
            ' this query's result.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fEnableSBA FROM tbSBA"
            v11DataAdapter.Fill(v11DataSet)
            Dim v11DataTable_SBA As DataTable = v11DataSet.Tables(0)
            Dim r_count As Integer = v11DataTable_SBA.Rows.Count
            If r_count = 1 Then
                If Convert.ToString(v11DataTable_SBA.Rows(0).Item(0)) = "Yes" Then
                    chkIsSBA.Checked = True
                    panel_SBA.Visible = True
                    goDisplay = True
                Else
                    chkIsSBA.Checked = False
                    panel_SBA.Visible = False
                    goDisplay = False
                End If
            Else
                MsgBox("There is problem with SBA settings. Contact the administrator for help.", MsgBoxStyle.Exclamation, "SBA Settings")
            End If
        Catch ex As Exception
            ' Database errors are shown rather than rethrown, so the caller continues with
            ' whatever SBA state was set before.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Check School SBA Settings")
        End Try
    End Sub
    ''' <summary>
    ''' Rejects a mark above its component limit cmbL1 or below zero by resetting it to 0, then
    ''' refreshes the total of all four components. For example, with cmbL1 at 20, entering 25
    ''' resets the box to 0 and shows the limit message.
    ''' </summary>
    Private Sub cmbMarks1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMarks1.SelectedIndexChanged
        If Val(cmbMarks1.Text) > Val(cmbL1.Text) Then
            cmbMarks1.Text = 0
            MsgBox("Marks cannot be greater than " & Val(cmbL1.Text) & "%.", MsgBoxStyle.Exclamation, "Marks Exceeded")
        End If

        If Val(cmbMarks1.Text) < 0 Then
            cmbMarks1.Text = 0
            MsgBox("Marks cannot be less than 0%.", MsgBoxStyle.Exclamation, "Invalid Marks")
        End If

        ' Val reads the leading number of each box, so text such as "12abc" counts as 12.
        ' Assigning the total fires txtTotalMarks_TextChanged, which recomputes the class score.
        txtTotalMarks.Text = Val(cmbMarks1.Text) + Val(cmbMarks2.Text) + Val(cmbMarks3.Text) + Val(cmbMarks4.Text)
    End Sub

    Private Sub cmbMarks2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMarks2.SelectedIndexChanged
        If Val(cmbMarks2.Text) > Val(cmbL2.Text) Then
            cmbMarks2.Text = 0
            MsgBox("Marks cannot be greater than " & Val(cmbL2.Text) & "%.", MsgBoxStyle.Exclamation, "Marks Exceeded")
        End If

        If Val(cmbMarks2.Text) < 0 Then
            cmbMarks2.Text = 0
            MsgBox("Marks cannot be less than 0%.", MsgBoxStyle.Exclamation, "Invalid Marks")
        End If

        txtTotalMarks.Text = Val(cmbMarks1.Text) + Val(cmbMarks2.Text) + Val(cmbMarks3.Text) + Val(cmbMarks4.Text)
    End Sub

    Private Sub cmbMarks3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMarks3.SelectedIndexChanged
        If Val(cmbMarks3.Text) > Val(cmbL3.Text) Then
            cmbMarks3.Text = 0
            MsgBox("Marks cannot be greater than " & Val(cmbL3.Text) & "%.", MsgBoxStyle.Exclamation, "Marks Exceeded")
        End If

        If Val(cmbMarks3.Text) < 0 Then
            cmbMarks3.Text = 0
            MsgBox("Marks cannot be less than 0%.", MsgBoxStyle.Exclamation, "Invalid Marks")
        End If

        txtTotalMarks.Text = Val(cmbMarks1.Text) + Val(cmbMarks2.Text) + Val(cmbMarks3.Text) + Val(cmbMarks4.Text)
    End Sub

    Private Sub cmbMarks4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMarks4.SelectedIndexChanged
        If Val(cmbMarks4.Text) > Val(cmbL4.Text) Then
            cmbMarks4.Text = 0
            MsgBox("Marks cannot be greater than " & Val(cmbL4.Text) & "%.", MsgBoxStyle.Exclamation, "Marks Exceeded")
        End If

        If Val(cmbMarks4.Text) < 0 Then
            cmbMarks4.Text = 0
            MsgBox("Marks cannot be less than 0%.", MsgBoxStyle.Exclamation, "Invalid Marks")
        End If

        txtTotalMarks.Text = Val(cmbMarks1.Text) + Val(cmbMarks2.Text) + Val(cmbMarks3.Text) + Val(cmbMarks4.Text)
    End Sub

    ''' <summary>
    ''' The same check runs on TextChanged, so typed values are caught and not only picked ones.
    ''' Setting Text to 0 here raises TextChanged again, and that second pass finds 0 within range
    ''' whenever the limit is not negative.
    ''' </summary>
    Private Sub cmbMarks1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMarks1.TextChanged
        If Val(cmbMarks1.Text) > Val(cmbL1.Text) Then
            cmbMarks1.Text = 0
            MsgBox("Marks cannot be greater than " & Val(cmbL1.Text) & "%.", MsgBoxStyle.Exclamation, "Marks Exceeded")
        End If

        If Val(cmbMarks1.Text) < 0 Then
            cmbMarks1.Text = 0
            MsgBox("Marks cannot be less than 0%.", MsgBoxStyle.Exclamation, "Invalid Marks")
        End If

        txtTotalMarks.Text = Val(cmbMarks1.Text) + Val(cmbMarks2.Text) + Val(cmbMarks3.Text) + Val(cmbMarks4.Text)
    End Sub

    Private Sub cmbMarks2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMarks2.TextChanged
        If Val(cmbMarks2.Text) > Val(cmbL2.Text) Then
            cmbMarks2.Text = 0
            MsgBox("Marks cannot be greater than " & Val(cmbL2.Text) & "%.", MsgBoxStyle.Exclamation, "Marks Exceeded")
        End If

        If Val(cmbMarks2.Text) < 0 Then
            cmbMarks2.Text = 0
            MsgBox("Marks cannot be less than 0%.", MsgBoxStyle.Exclamation, "Invalid Marks")
        End If

        txtTotalMarks.Text = Val(cmbMarks1.Text) + Val(cmbMarks2.Text) + Val(cmbMarks3.Text) + Val(cmbMarks4.Text)
    End Sub

    Private Sub cmbMarks3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMarks3.TextChanged
        If Val(cmbMarks3.Text) > Val(cmbL3.Text) Then
            cmbMarks3.Text = 0
            MsgBox("Marks cannot be greater than " & Val(cmbL3.Text) & "%.", MsgBoxStyle.Exclamation, "Marks Exceeded")
        End If

        If Val(cmbMarks3.Text) < 0 Then
            cmbMarks3.Text = 0
            MsgBox("Marks cannot be less than 0%.", MsgBoxStyle.Exclamation, "Invalid Marks")
        End If

        txtTotalMarks.Text = Val(cmbMarks1.Text) + Val(cmbMarks2.Text) + Val(cmbMarks3.Text) + Val(cmbMarks4.Text)
    End Sub

    Private Sub cmbMarks4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMarks4.TextChanged
        If Val(cmbMarks4.Text) > Val(cmbL4.Text) Then
            cmbMarks4.Text = 0
            MsgBox("Marks cannot be greater than " & Val(cmbL4.Text) & "%.", MsgBoxStyle.Exclamation, "Marks Exceeded")
        End If

        If Val(cmbMarks4.Text) < 0 Then
            cmbMarks4.Text = 0
            MsgBox("Marks cannot be less than 0%.", MsgBoxStyle.Exclamation, "Invalid Marks")
        End If

        txtTotalMarks.Text = Val(cmbMarks1.Text) + Val(cmbMarks2.Text) + Val(cmbMarks3.Text) + Val(cmbMarks4.Text)
    End Sub

    ''' <summary>
    ''' Recomputes the limit total, then scales the mark total to a percentage and weights it by
    ''' cmbClassScoreRate. For example, marks of 30 out of limits 10+10+20+20=60 at a rate of 50
    ''' give 30/60*100*50/100 = 25.00.
    ''' </summary>
    Private Sub txtTotalMarks_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTotalMarks.TextChanged
        txtTotalLimit.Text = Val(cmbL1.Text) + Val(cmbL2.Text) + Val(cmbL3.Text) + Val(cmbL4.Text)
        ' FormatNumber rounds the class score to two decimal places for display.
        txtClassScore.Text = FormatNumber(Val(txtTotalMarks.Text) / Val(txtTotalLimit.Text) * 100 * Val(cmbClassScoreRate.Text) / 100, 2)
    End Sub
    ''' <summary>
    ''' Loads a set of values from tbMarksExchange for the academic year and the form's
    ''' term_grade_type. They are the class-score rate, the four component labels and limits, and
    ''' the raw-exam label.
    ''' </summary>
    Private Sub GET_MARKS_EXCHANGE(ByVal term_AcademicYear As String)
        v11DataSet.Reset()
        v11DataAdapter.SelectCommand.CommandText = "SELECT fClassScoreRate, " & _
                                                   " fSBA_Label_1,fSBA_Label_2,fSBA_Label_3,fSBA_Label_4, " & _
                                                   " fSBA_Limit_1,fSBA_Limit_2,fSBA_Limit_3,fSBA_Limit_4, fRaw_ExamsLabel FROM tbMarksExchange WHERE fAcademicYear= ? and ftype= ?"
        v11DataAdapter.SelectCommand.Parameters.Clear()
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@fAcademicYear", If(term_AcademicYear, ""))
        v11DataAdapter.SelectCommand.Parameters.AddWithValue("@ftype", If(term_grade_type, ""))
        v11DataAdapter.Fill(v11DataSet)
        v11DataAdapter.SelectCommand.Parameters.Clear()
        Dim v11DataTable_SBAME As DataTable = v11DataSet.Tables(0)
        ' Only the first row is read. Columns are taken by position in the order of the SELECT
        ' list, so changing that list means renumbering the Item indexes.
        If v11DataTable_SBAME.Rows.Count > 0 Then
            ex_A = Convert.ToDouble(v11DataTable_SBAME.Rows(0).Item(0))
            txt_sba_label_1.Text = Convert.ToString(v11DataTable_SBAME.Rows(0).Item(1))
            txt_sba_label_2.Text = Convert.ToString(v11DataTable_SBAME.Rows(0).Item(2))
            txt_sba_label_3.Text = Convert.ToString(v11DataTable_SBAME.Rows(0).Item(3))
            txt_sba_label_4.Text = Convert.ToString(v11DataTable_SBAME.Rows(0).Item(4))
            txt_sba_label_raw_es.Text = Convert.ToString(v11DataTable_SBAME.Rows(0).Item(9))


            cmbL1.Text = Convert.ToString(v11DataTable_SBAME.Rows(0).Item(5))
            cmbL2.Text = Convert.ToString(v11DataTable_SBAME.Rows(0).Item(6))
            cmbL3.Text = Convert.ToString(v11DataTable_SBAME.Rows(0).Item(7))
            cmbL4.Text = Convert.ToString(v11DataTable_SBAME.Rows(0).Item(8))
            ' The limit total is set here as well as in txtTotalMarks_TextChanged, because loading
            ' new limits alone does not change txtTotalMarks.
            txtTotalLimit.Text = Val(cmbL1.Text) + Val(cmbL2.Text) + Val(cmbL3.Text) + Val(cmbL4.Text)

            ' The test-total boxes start at the same values as the component limits.
            cmbTestTotal_1.Text = cmbL1.Text
            cmbTestTotal_2.Text = cmbL2.Text
            cmbTestTotal_3.Text = cmbL3.Text
            cmbTestTotal_4.Text = cmbL4.Text
        Else
            ' With no row for the year and type, the rate falls back to 0.5, and the labels and
            ' limits keep their previous values.
            ex_A = 0.5
        End If
        ' ex_A is a fraction shown as a percentage, so 0.5 becomes 50.
        cmbClassScoreRate.Text = ex_A * 100
    End Sub
    ''' <summary>
    ''' Returns True when tbSBAScore already holds a row for the term, student and subject number.
    ''' cmdSave_Click uses this to choose an update over an insert.
    ''' </summary>
    Public Function isSBASaved(ByVal term_code As String, ByVal stud_id As String, ByVal subj_no As Integer) As Boolean
        Try
            Dim stmt As String

            stmt = "SELECT fSBA_Total FROM tbSBAScore WHERE fTermCode = @fTermCode " & _
                                                        " and fStudentNo = @fStudentNo" & _
                                                        " and fSubjNo = @fSubjNo "

            ' Opens and closes v11Connection itself, so the connection must be closed on entry,
            ' since Open on an already open OleDbConnection throws.
            v11Command = New OleDbCommand(stmt, v11Connection)

            ' Parameters are added in the same order the placeholders appear, since OleDb binds
            ' them by position.
            v11Command.Parameters.AddWithValue("@fTermCode", term_code)
            v11Command.Parameters.AddWithValue("@fStudentNo", stud_id)
            v11Command.Parameters.AddWithValue("@fSubjNo", subj_no)
            v11Connection.Open()
            ' Only the presence of a row is checked; the fSBA_Total value itself is never read.
            Dim v11Reader As OleDbDataReader = v11Command.ExecuteReader
            If v11Reader.HasRows = True Then
                v11Reader.Close()
                v11Connection.Close()
                Return True
            Else
                v11Reader.Close()
                v11Connection.Close()
                Return False
            End If
        Catch ex As Exception
            ' The connection is closed before rethrowing, so the caller's own handler starts from
            ' a closed connection.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If
            Throw
        End Try
    End Function
    ''' <summary>
    ''' Checks run in order: privileges, a confirmation when the class score is 0, SBA enabled, and
    ''' subject chosen. The score is then updated if a row exists, or inserted otherwise.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Try
            ' GetUserPriv is called on every click, before f_manage_assess is tested.
            GetUserPriv()
            locks = 0
            [lock] = False
            If f_manage_assess <> "Yes" Then
                MsgBox("You have no privilege to do this task. Contact the administrator for help.", MsgBoxStyle.Exclamation, "Manage Assessement")
                Exit Sub
            End If

            ' The zero-score prompt comes before the SBA and subject checks, so a user may confirm
            ' a zero score and still be refused below.
            If Val(txtClassScore.Text) = 0 Then
                If MsgBox("Are you sure this student could not even get a single mark for the class score?", MsgBoxStyle.YesNo, "Warning") = MsgBoxResult.No Then
                    Exit Sub
                End If
            End If
            If chkIsSBA.Checked = False Then
                MsgBox("Not allowed. SBA is disabled for this subject.", MsgBoxStyle.Exclamation, "SBA Disabled")
                Exit Sub
            End If
            If cmbSelectSubj.Text = "" Then
                MsgBox("Subject cannot be empty.", MsgBoxStyle.Information, "Select Subject")
                Exit Sub
            End If
            ' The existence check uses the term code and student text shown in the combo boxes,
            ' together with the form's fsubjno.
            If isSBASaved(cmbTermCode.Text, cmbStudent.Text, fsubjno) Then
                UpdateSBA(fsubjno)
                MsgBox("SBA scores updated successfully.", MsgBoxStyle.Information, "SBA Scores Update")
            Else
                SaveSBA(fsubjno)
                MsgBox("SBA scores saved successfully.", MsgBoxStyle.Information, "SBA Scores Save")
            End If
        Catch ex As Exception
            ' Any error in the checks or the save path is reported in a message box, with
            ' v11Connection closed first if it was left open.
            If v11Connection.State = ConnectionState.Open Then
                v11Connection.Close()
            End If

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Student's SBA")
        End Try
    End Sub

End Class
