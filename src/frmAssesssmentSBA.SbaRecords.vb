' Stores, loads and deletes a student's SBA score row in tbSBAScore for the term, student and
' subject picked on the form, and recalculates weighted marks as the score boxes change. SaveSBA,
' UpdateSBA, DeleteSBA, GetSBAScore and SaveAfterQuery share the form's v11Connection and
' v11Command. Each opens the connection just before its command and closes it afterwards or, when
' the command fails, in a Catch. SaveSBA and UpdateSBA read the same form controls and write the
' same columns. CheckTR_Set adds zero rows through SaveAfterQuery when a term and subject has none
' yet, and the import button copies the form's SBA settings into the sba_* variables before
' opening frmImportScoresSBA.
Imports System.Data.OleDb

Partial Public Class frmAssesssmentSBA
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Inserts one new tbSBAScore row from the current form values: fsubjno is the subject key, and
    ''' the term and student come from the combo boxes. Errors are shown in a message box rather
    ''' than raised, so callers cannot tell whether the insert happened.
    ''' </summary>
    Private Sub SaveSBA(ByVal fsubjno As Integer)

        Try
            v11Connection.Open()

            Dim strSQL As String = "INSERT INTO  tbSBAScore(fTermCode,fStudentNo,fSubjNo ,fSBA_1 , fSBA_2,fSBA_3 ,fSBA_4 , " & _
                                            " fTest_1 , fTest_2,fTest_3 ,fTest_4,  fAchieved_1 , fAchieved_2,fAchieved_3 ,fAchieved_4,  fRawExamsScore,fSetExamTotal,fFinalES, fSBA_Total,fStudentName  , fUserID ,fCreatedDate , fCreatedTime) " & _
                                             " VALUES( @fTermCode, @fStudentNo, @fSubjNo, @fSBA_1 , @fSBA_2, @fSBA_3, @fSBA_4, " & _
                                             " @fTest_1 , @fTest_2, @fTest_3, @fTest_4, " & _
                                             " @fAchieved_1 , @fAchieved_2, @fAchieved_3, @fAchieved_4, " & _
                                             " @fRawExamsScore , @fSetExamTotal, @fFinalES , " & _
                                             "   @fSBA_Total, @fStudentName, @fUserID, @fCreatedDate, @fCreatedTime  )"
            ' OleDb binds these placeholders by position, not by name, so the AddWithValue calls
            ' below must stay in the same order as the columns in the VALUES list.
            v11Command = New OleDbCommand(strSQL, v11Connection)

            v11Command.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
            v11Command.Parameters.AddWithValue("@fStudentNo", cmbStudent.Text)
            v11Command.Parameters.AddWithValue("@fSubjNo", fsubjno)
            ' Val turns the box text into a Double, reading leading digits and giving 0 for empty
            ' or non-numeric text, so a blank mark is stored as 0 rather than failing.
            v11Command.Parameters.AddWithValue("@fSBA_1", Val(cmbMarks1.Text))
            v11Command.Parameters.AddWithValue("@fSBA_2", Val(cmbMarks2.Text))
            v11Command.Parameters.AddWithValue("@fSBA_3", Val(cmbMarks3.Text))
            v11Command.Parameters.AddWithValue("@fSBA_4", Val(cmbMarks4.Text))
            v11Command.Parameters.AddWithValue("@fTest_1", Val(cmbTestTotal_1.Text))
            v11Command.Parameters.AddWithValue("@fTest_2", Val(cmbTestTotal_2.Text))
            v11Command.Parameters.AddWithValue("@fTest_3", Val(cmbTestTotal_3.Text))
            v11Command.Parameters.AddWithValue("@fTest_4", Val(cmbTestTotal_4.Text))
            v11Command.Parameters.AddWithValue("@fAchieved_1", Val(cmbAchieved_1.Text))
            v11Command.Parameters.AddWithValue("@fAchieved_2", Val(cmbAchieved_2.Text))
            v11Command.Parameters.AddWithValue("@fAchieved_3", Val(cmbAchieved_3.Text))
            v11Command.Parameters.AddWithValue("@fAchieved_4", Val(cmbAchieved_4.Text))
            v11Command.Parameters.AddWithValue("@fRawExamsScore", Val(cmbAchievedRawES.Text))
            v11Command.Parameters.AddWithValue("@fSetExamTotal", Val(cmbTotal_ES.Text))
            v11Command.Parameters.AddWithValue("@fFinalES", Val(txtExamScore.Text))
            v11Command.Parameters.AddWithValue("@fSBA_Total", Val(txtClassScore.Text))
            v11Command.Parameters.AddWithValue("@fStudentName", stu_name_cmd)
            v11Command.Parameters.AddWithValue("@fUserID", fappuserid)
            ' Date and time go into two columns: the date part of Now, and the time since midnight
            ' as a TimeSpan.
            v11Command.Parameters.AddWithValue("@fCreatedDate", Now.Date)
            v11Command.Parameters.AddWithValue("@fCreatedTime", Now.TimeOfDay)
            v11Command.ExecuteNonQuery()
            v11Connection.Close()

        Catch ex As Exception
            ' Closing here leaves the shared connection closed, so the next method's Open call
            ' does not fail on an already-open connection.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save SBA Score")
        End Try

    End Sub

    ''' <summary>
    ''' Overwrites the existing row for this student, term and subject with the current form values,
    ''' including the user and the created date and time. If no row matches, the statement changes
    ''' nothing and no message is shown.
    ''' </summary>
    Private Sub UpdateSBA(ByVal fsubjno As Integer)

        Try
            v11Connection.Open()

            Dim strSQL As String = "update  tbSBAScore set  fSBA_1 = @fSBA_1 ,fSBA_2 = @fSBA_2, fSBA_3 = @fSBA_3, fSBA_4 = @fSBA_4,  " & _
                            " fTest_1 = @fTest_1 ,fTest_2 = @fTest_2, fTest_3 = @fTest_3, fTest_4 = @fTest_4,  " & _
                            " fAchieved_1 = @fAchieved_1 ,fAchieved_2 = @fAchieved_2, fAchieved_3 = @fAchieved_3, fAchieved_4 = @fAchieved_4,  " & _
                            " fRawExamsScore= @fRawExamsScore ,fSetExamTotal= @fSetExamTotal ,fFinalES = @fFinalES , fSBA_Total = @fSBA_Total , " & _
                            " fStudentName = @fStudentName ,fUserID = @fUserID, fCreatedDate = @fCreatedDate, fCreatedTime = @fCreatedTime  " & _
                            " where fStudentNo= @fStudentNo and fTermCode= @TermCode and fSubjNo = @fSubjNo "

            ' Parameters are bound by position, so the SET values are added first and the three
            ' WHERE values last. They follow the order fStudentNo, term code, fSubjNo as they
            ' appear in the statement; the names themselves are not matched.
            v11Command = New OleDbCommand(strSQL, v11Connection)
            v11Command.Parameters.AddWithValue("@fSBA_1", Val(cmbMarks1.Text))
            v11Command.Parameters.AddWithValue("@fSBA_2", Val(cmbMarks2.Text))
            v11Command.Parameters.AddWithValue("@fSBA_3", Val(cmbMarks3.Text))
            v11Command.Parameters.AddWithValue("@fSBA_4", Val(cmbMarks4.Text))
            v11Command.Parameters.AddWithValue("@fTest_1", Val(cmbTestTotal_1.Text))
            v11Command.Parameters.AddWithValue("@fTest_2", Val(cmbTestTotal_2.Text))
            v11Command.Parameters.AddWithValue("@fTest_3", Val(cmbTestTotal_3.Text))
            v11Command.Parameters.AddWithValue("@fTest_4", Val(cmbTestTotal_4.Text))
            v11Command.Parameters.AddWithValue("@fAchieved_1", Val(cmbAchieved_1.Text))
            v11Command.Parameters.AddWithValue("@fAchieved_2", Val(cmbAchieved_2.Text))
            v11Command.Parameters.AddWithValue("@fAchieved_3", Val(cmbAchieved_3.Text))
            v11Command.Parameters.AddWithValue("@fAchieved_4", Val(cmbAchieved_4.Text))
            v11Command.Parameters.AddWithValue("@fRawExamsScore", Val(cmbAchievedRawES.Text))
            v11Command.Parameters.AddWithValue("@fSetExamTotal", Val(cmbTotal_ES.Text))
            v11Command.Parameters.AddWithValue("@fFinalES", Val(txtExamScore.Text))
            v11Command.Parameters.AddWithValue("@fSBA_Total", Val(txtClassScore.Text))
            v11Command.Parameters.AddWithValue("@fStudentName", stu_name_cmd)
            v11Command.Parameters.AddWithValue("@fUserID", fappuserid)
            v11Command.Parameters.AddWithValue("@fCreatedDate", Now.Date)
            v11Command.Parameters.AddWithValue("@fCreatedTime", Now.TimeOfDay)
            v11Command.Parameters.AddWithValue("@fStudentNo", cmbStudent.Text)
            v11Command.Parameters.AddWithValue("@fTermCode", cmbTermCode.Text)
            v11Command.Parameters.AddWithValue("@fSubjNo", fsubjno)
            v11Command.ExecuteNonQuery()
            v11Connection.Close()

        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Update SBA Score")
        End Try

    End Sub

    ''' <summary>
    ''' Removes the row for the given term, student and subject. It has no Try block, so a failure
    ''' propagates to the caller, and cmdDelete_Click catches it and closes the connection.
    ''' </summary>
    Private Sub DeleteSBA(ByVal term_code As String, ByVal stud_id As String, ByVal subj_no As Integer)
        v11Connection.Open()
        Dim strSQL As String
        strSQL = "Delete  FROM tbSBAScore WHERE fTermCode = @fTermCode  and fStudentNo = @fStudentNo and fSubjNo = @fSubjNo "
        v11Command = New OleDbCommand(strSQL, v11Connection)


        v11Command.Parameters.AddWithValue("@fTermCode", term_code)
        v11Command.Parameters.AddWithValue("@fStudentNo", stud_id)
        v11Command.Parameters.AddWithValue("@fSubjNo", subj_no)

        v11Command.ExecuteNonQuery()
        v11Connection.Close()

    End Sub

    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        Try
            ' The confirmation is offered only when isSBASaved reports True for the current term,
            ' student and subject; otherwise the user is told nothing exists to delete.
            If Me.isSBASaved(cmbTermCode.Text, cmbStudent.Text, fsubjno) = True Then
                If MsgBox("Do you want to delete this SBA Scores?", MsgBoxStyle.YesNo, "Delete SBA Scores") = MsgBoxResult.Yes Then

                    Me.DeleteSBA(cmbTermCode.Text, cmbStudent.Text, fsubjno)
                    MsgBox("SBA Score deleted successfully.", MsgBoxStyle.Exclamation, "Delete SBA Score")

                Else
                    MsgBox("No changes has been made.", MsgBoxStyle.Exclamation, "Canceled")
                End If
            Else
                MsgBox("SBA Score does not exist.", MsgBoxStyle.Exclamation, "SBA Score")
            End If


        Catch ex As Exception
            ' DeleteSBA may have left the connection open if its command failed, so it is closed
            ' here.
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Delete SBA Score")

        End Try


    End Sub

    ''' <summary>
    ''' Checks that a subject is selected, the SBA panel is visible and SBA is enabled, then stores
    ''' the form's totals, limits, labels and keys in the sba_* variables and opens
    ''' frmImportScoresSBA modally. Each check returns early, and the hidden-panel case returns
    ''' without any message.
    ''' </summary>
    Private Sub cmdImportSBA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportSBA.Click

        If MsgBox("Are you sure the Total Marks for the SBA Groups are correct?" & vbNewLine & vbNewLine & _
                  "Total Marks for each set questions for the SBA Groupings must be set correctly before exportation into excel.", MsgBoxStyle.YesNo, "Check Total Marks") = MsgBoxResult.Yes Then


            If cmbSelectSubj.Text = "" Then
                MsgBox("No Subject has been selected. Select Subject to continue.", MsgBoxStyle.Exclamation, "SBA Scores Import")
                Return
            End If

            If Not panel_SBA.Visible Then Return

            If Not (chkIsSBA.Checked) Then
                MsgBox("SBA is not enabled for this subject.", MsgBoxStyle.Exclamation, "SBA Scores Import")
                Return
            End If
            ' These variables are filled before ShowDialog, so they are already set when the
            ' import dialog runs.
            sba_1_total = Val(cmbTestTotal_1.Text)
            sba_2_total = Val(cmbTestTotal_2.Text)
            sba_3_total = Val(cmbTestTotal_3.Text)
            sba_4_total = Val(cmbTestTotal_4.Text)
            sba_1_limit = Val(cmbL1.Text)
            sba_2_limit = Val(cmbL2.Text)
            sba_3_limit = Val(cmbL3.Text)
            sba_4_limit = Val(cmbL4.Text)

            sba_1_label = txt_sba_label_1.Text
            sba_2_label = txt_sba_label_2.Text
            sba_3_label = txt_sba_label_3.Text
            sba_4_label = txt_sba_label_4.Text
            sba_raw_es_label = txt_sba_label_raw_es.Text

            ' The exam share is what remains of 100 after the class score rate; for example, a
            ' rate of 30 gives an exam limit of 70.
            sba_es_limit = 100.0 - Val(Me.cmbClassScoreRate.Text)

            sba_es_total = Val(cmbTotal_ES.Text)
            sba_xtermcode = cmbTermCode.Text
            sba_xsubjcode = lblSubjectCode.Text
            sba_total_limit = Val(txtTotalLimit.Text)
            sba_score_rate = Val(cmbClassScoreRate.Text)
            sba_subjNo = Me.fsubjno

            Dim f As New frmImportScoresSBA
            f.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Loads the saved row for the term, student and subject into the form controls. When no row
    ''' exists, it clears them and sets the date and time pickers to now. Any read error, including
    ''' a column whose value cannot be read as the requested type, is shown in full with
    ''' ex.ToString.
    ''' </summary>
    Private Sub GetSBAScore(ByVal term_code As String, ByVal stud_id As String, ByVal subj_no As Integer)


        Try

            Dim fSQL As String = "SELECT fSBA_1,fSBA_2,fSBA_3,fSBA_4,fTest_1,fTest_2,fTest_3,fTest_4,fAchieved_1,fAchieved_2,fAchieved_3,fAchieved_4, " & _
                                 "fUserID , fCreatedDate ,fCreatedTime,fSBA_Total, fRawExamsScore,fSetExamTotal,fFinalES " & _
                                 " FROM tbSBAScore WHERE fTermCode = @fTermCode  and fStudentNo = @fStudentNo and fSubjNo = @fSubjNo "
            ' The command is built before the connection is opened; the connection only needs to
            ' be open at ExecuteReader.
            v11Command = New OleDbCommand(fSQL, v11Connection)

            v11Command.Parameters.AddWithValue("@fTermCode", term_code)
            v11Command.Parameters.AddWithValue("@fStudentNo", stud_id)
            v11Command.Parameters.AddWithValue("@fSubjNo", subj_no)

            v11Connection.Open()
            Dim v11Reader As OleDbDataReader = v11Command.ExecuteReader

            If v11Reader.HasRows = True Then

                ' The WHERE clause names the full key, so one row is expected; if there were more,
                ' the controls would end up holding the last one read.
                While v11Reader.Read = True

                    ' Each Double is converted implicitly to its string form when assigned to
                    ' Text.
                    cmbMarks1.Text = v11Reader.GetDouble(0)
                    cmbMarks2.Text = v11Reader.GetDouble(1)
                    cmbMarks3.Text = v11Reader.GetDouble(2)
                    cmbMarks4.Text = v11Reader.GetDouble(3)

                    cmbTestTotal_1.Text = v11Reader.GetDouble(4)
                    cmbTestTotal_2.Text = v11Reader.GetDouble(5)
                    cmbTestTotal_3.Text = v11Reader.GetDouble(6)
                    cmbTestTotal_4.Text = v11Reader.GetDouble(7)


                    cmbAchieved_1.Text = v11Reader.GetDouble(8)
                    cmbAchieved_2.Text = v11Reader.GetDouble(9)
                    cmbAchieved_3.Text = v11Reader.GetDouble(10)
                    cmbAchieved_4.Text = v11Reader.GetDouble(11)


                    txtUserID.Text = v11Reader.GetString(12)
                    dateCreated.Value = v11Reader.GetDateTime(13)
                    timeCreated.Value = v11Reader.GetDateTime(14)
                    txtClassScore.Text = v11Reader.GetDouble(15)


                    ' Column indexes follow the SELECT list, where 16 is fRawExamsScore, 17 is
                    ' fSetExamTotal and 18 is fFinalES. These assignments are out of line order
                    ' but still match their columns.
                    cmbTotal_ES.Text = v11Reader.GetDouble(17)
                    cmbAchievedRawES.Text = v11Reader.GetDouble(16)
                    txtExamScore.Text = v11Reader.GetDouble(18)

                End While
            Else
                cmbMarks1.Text = ""
                cmbMarks2.Text = ""
                cmbMarks3.Text = ""
                cmbMarks4.Text = ""

                cmbTestTotal_1.Text = ""
                cmbTestTotal_2.Text = ""
                cmbTestTotal_3.Text = ""
                cmbTestTotal_4.Text = ""


                cmbAchieved_1.Text = ""
                cmbAchieved_2.Text = ""
                cmbAchieved_3.Text = ""
                cmbAchieved_4.Text = ""


                txtClassScore.Text = ""

                txtUserID.Text = ""
                dateCreated.Value = Now
                timeCreated.Value = Now
                cmbTotal_ES.Text = ""
                cmbAchievedRawES.Text = ""
                txtExamScore.Text = ""

            End If

            ' The reader is closed before the connection; both steps are skipped if an exception
            ' occurs, leaving the Catch to close the connection.
            v11Reader.Close()
            v11Connection.Close()

        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()

            MsgBox(ex.ToString, MsgBoxStyle.Exclamation, "Find SBA Score")
        End Try


    End Sub

    ''' <summary>
    ''' Makes sure the current subject has rows for the given term. If any tbSBAScore row already
    ''' exists for the term and fsubjno it does nothing; otherwise it inserts a zero row for each
    ''' student enrolled in that term.
    ''' </summary>
    Private Sub CheckTR_Set(ByVal tc As String)

        Try

            ' A Nothing term code becomes an empty string, and each single quote is doubled so the
            ' value stays inside the quoted SQL literal built below.
            Dim safeTc As String = If(tc, "").Replace("'", "''")
            ' Reset clears the shared DataSet so that Tables(0) holds the result of this query
            ' alone.
            v11DataSet.Reset()
            v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo FROM tbSBAScore WHERE fTermCode='" & safeTc & "' and fSubjNo=" & fsubjno
            v11DataAdapter.Fill(v11DataSet)
            Dim v11Table As DataTable = v11DataSet.Tables(0)
            Dim v11count As Integer = v11Table.Rows.Count
            If v11count > 0 Then
                Exit Sub
            Else

                Dim v11DataSet1 As New DataSet
                v11DataAdapter.SelectCommand.CommandText = "SELECT fStudentNo,fStudentEnrolledNo,fStudentName FROM tbEnrolledStudent WHERE fTermCode='" & safeTc & "'"
                v11DataAdapter.Fill(v11DataSet1)
                Dim v11Table1 As DataTable = v11DataSet1.Tables(0)
                Dim v11count1 As Integer = v11Table1.Rows.Count

                ' With no enrolled students the count is 0, so these arrays get an upper bound of
                ' -1 and are empty; both loops then run zero times and nothing is inserted.
                Dim v11studid(v11count1 - 1) As String
                Dim v11studenrolneum(v11count1 - 1) As String
                Dim v11studname(v11count1 - 1) As String
                For I As Integer = 0 To v11count1 - 1
                    v11studid(I) = Convert.ToString(v11Table1.Rows(I).Item(0))
                    v11studenrolneum(I) = Convert.ToString(v11Table1.Rows(I).Item(1))
                    v11studname(I) = Convert.ToString(v11Table1.Rows(I).Item(2))
                Next

                ' Each SaveAfterQuery call opens and closes the connection itself and shows its
                ' own message on failure, so one failed insert does not stop the rest of the loop.
                For I As Integer = 0 To v11count1 - 1
                    Me.SaveAfterQuery(v11studid(I), tc, v11studenrolneum(I), v11studname(I))
                Next

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Check Term Code Set SBA Scores to Zero")
        End Try


    End Sub

    ''' <summary>
    ''' Inserts a row for one student with all four SBA marks and the SBA total set to zero; only
    ''' the listed columns are supplied by this insert. It does nothing when the SBA check box is
    ''' cleared, so CheckTR_Set adds no rows in that state.
    ''' </summary>
    Private Sub SaveAfterQuery(ByVal _studID As String, ByVal tc As String, ByVal en As String, ByVal nom As String)

        Try

            If Not (chkIsSBA.Checked) Then Exit Sub

            v11Connection.Open()

            Dim strSQL As String = "INSERT INTO  tbSBAScore(fTermCode,fStudentNo,fSubjNo ,fSBA_1 , fSBA_2,fSBA_3 ,fSBA_4 ,fSBA_Total,fStudentName  , fUserID ,fCreatedDate , fCreatedTime) " & _
                                             " VALUES( @fTermCode, @fStudentNo, @fSubjNo, @fSBA_1 , @fSBA_2, @fSBA_3, @fSBA_4, @fSBA_Total, @fStudentName, @fUserID, @fCreatedDate, @fCreatedTime  )"
            v11Command = New OleDbCommand(strSQL, v11Connection)
            ' The Double variable gives each zero parameter a floating-point type.
            Dim zero As Double = 0.0

            v11Command.Parameters.AddWithValue("@fTermCode", tc)
            v11Command.Parameters.AddWithValue("@fStudentNo", _studID)
            v11Command.Parameters.AddWithValue("@fSubjNo", fsubjno)
            v11Command.Parameters.AddWithValue("@fSBA_1", zero)
            v11Command.Parameters.AddWithValue("@fSBA_2", zero)
            v11Command.Parameters.AddWithValue("@fSBA_3", zero)
            v11Command.Parameters.AddWithValue("@fSBA_4", zero)
            v11Command.Parameters.AddWithValue("@fSBA_Total", zero)
            v11Command.Parameters.AddWithValue("@fStudentName", nom)
            v11Command.Parameters.AddWithValue("@fUserID", fappuserid)
            v11Command.Parameters.AddWithValue("@fCreatedDate", Now.Date)
            v11Command.Parameters.AddWithValue("@fCreatedTime", Now.TimeOfDay)
            v11Command.ExecuteNonQuery()
            v11Connection.Close()


        Catch ex As Exception
            If v11Connection.State = ConnectionState.Open Then v11Connection.Close()

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save SBA Score")
        End Try

    End Sub

    Private Sub cmbAchieved_1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAchieved_1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Scales the achieved mark to its weighted mark: achieved divided by the test total, times the
    ''' limit in cmbL1, rounded to two decimals. For example, 15 out of 20 with a limit of 10 gives
    ''' 7.50. A zero or blank test total yields 0.00, because dividing Doubles by zero would give
    ''' Infinity or NaN text. The running total of all four achieved boxes is refreshed on every
    ''' change.
    ''' </summary>
    Private Sub cmbAchieved_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAchieved_1.TextChanged
        cmbMarks1.Text = FormatNumber(If(Val(cmbTestTotal_1.Text) = 0, 0.0, Val(cmbAchieved_1.Text) / Val(cmbTestTotal_1.Text) * Val(cmbL1.Text)), 2)
        txtTotalTestAchieved.Text = Val(cmbAchieved_1.Text) + Val(cmbAchieved_2.Text) + Val(cmbAchieved_3.Text) + Val(cmbAchieved_4.Text)
    End Sub

    ''' <summary>
    ''' Same weighted-mark calculation for the second group, using cmbTestTotal_2 and cmbL2, plus
    ''' the same refresh of the achieved total.
    ''' </summary>
    Private Sub cmbAchieved_2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAchieved_2.TextChanged
        cmbMarks2.Text = FormatNumber(If(Val(cmbTestTotal_2.Text) = 0, 0.0, Val(cmbAchieved_2.Text) / Val(cmbTestTotal_2.Text) * Val(cmbL2.Text)), 2)
        txtTotalTestAchieved.Text = Val(cmbAchieved_1.Text) + Val(cmbAchieved_2.Text) + Val(cmbAchieved_3.Text) + Val(cmbAchieved_4.Text)
    End Sub

    ''' <summary>
    ''' Same weighted-mark calculation for the third group, using cmbTestTotal_3 and cmbL3.
    ''' </summary>
    Private Sub cmbAchieved_3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAchieved_3.TextChanged
        cmbMarks3.Text = FormatNumber(If(Val(cmbTestTotal_3.Text) = 0, 0.0, Val(cmbAchieved_3.Text) / Val(cmbTestTotal_3.Text) * Val(cmbL3.Text)), 2)
        txtTotalTestAchieved.Text = Val(cmbAchieved_1.Text) + Val(cmbAchieved_2.Text) + Val(cmbAchieved_3.Text) + Val(cmbAchieved_4.Text)
    End Sub

    ''' <summary>
    ''' Same weighted-mark calculation for the fourth group, using cmbTestTotal_4 and cmbL4.
    ''' </summary>
    Private Sub cmbAchieved_4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAchieved_4.TextChanged
        cmbMarks4.Text = FormatNumber(If(Val(cmbTestTotal_4.Text) = 0, 0.0, Val(cmbAchieved_4.Text) / Val(cmbTestTotal_4.Text) * Val(cmbL4.Text)), 2)
        txtTotalTestAchieved.Text = Val(cmbAchieved_1.Text) + Val(cmbAchieved_2.Text) + Val(cmbAchieved_3.Text) + Val(cmbAchieved_4.Text)
    End Sub

    ''' <summary>
    ''' Recomputes the first weighted mark with the new test total and updates the sum of all four
    ''' test totals. It also rewrites the first group's label so its bracketed part shows the new
    ''' total.
    ''' </summary>
    Private Sub cmbTestTotal_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTestTotal_1.TextChanged
        cmbMarks1.Text = FormatNumber(If(Val(cmbTestTotal_1.Text) = 0, 0.0, Val(cmbAchieved_1.Text) / Val(cmbTestTotal_1.Text) * Val(cmbL1.Text)), 2)
        Me.txtTotalTest.Text = Val(Me.cmbTestTotal_1.Text) + Val(Me.cmbTestTotal_2.Text) + Val(Me.cmbTestTotal_3.Text) + Val(Me.cmbTestTotal_4.Text)
        Dim txt As String
        Dim l As Integer = Me.txt_sba_label_1.Text.Length
        txt = txt_sba_label_1.Text
        ' Only the text before the first "(" is kept, trimmed, and the total is appended, so
        ' "Class Test (20%)" with a total of 30 becomes "Class Test (30%)". Exit For stops after
        ' that first piece, and an empty label is left unchanged.
        If l > 0 Then
            For Each word As String In txt.Split("("c)
                Me.txt_sba_label_1.Text = Trim(word) & " (" & cmbTestTotal_1.Text & "%)"
                Exit For
            Next
        End If
    End Sub


End Class
